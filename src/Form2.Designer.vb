<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.bw1 = New System.ComponentModel.BackgroundWorker
        Me.Button1 = New System.Windows.Forms.Button
        Me.rdSeq1 = New System.Windows.Forms.RadioButton
        Me.rdSeq2 = New System.Windows.Forms.RadioButton
        Me.rdSeq3 = New System.Windows.Forms.RadioButton
        Me.XpPanel2_GenPara = New UIComponents.XPPanel(103)
        Me.txt_emissAnalog = New System.Windows.Forms.NumericUpDown
        Me.rdAnalogEM = New System.Windows.Forms.RadioButton
        Me.rdSWEmis = New System.Windows.Forms.RadioButton
        Me.Label46 = New System.Windows.Forms.Label
        Me.listCoke = New System.Windows.Forms.ListView
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader
        Me.listMachin = New System.Windows.Forms.ListView
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader13 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader14 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader15 = New System.Windows.Forms.ColumnHeader
        Me.listRamp = New System.Windows.Forms.ListView
        Me.ColumnHeader16 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader18 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader19 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader20 = New System.Windows.Forms.ColumnHeader
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.lblCokeAvg = New System.Windows.Forms.Label
        Me.lblCokeMin = New System.Windows.Forms.Label
        Me.lblCokeMax = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.lblMcAvg = New System.Windows.Forms.Label
        Me.lblMcMin = New System.Windows.Forms.Label
        Me.lblMcMax = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.lblRampAvg = New System.Windows.Forms.Label
        Me.lblRampMin = New System.Windows.Forms.Label
        Me.lblRampMax = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.rdSeq4 = New System.Windows.Forms.RadioButton
        Me.rdSeq5 = New System.Windows.Forms.RadioButton
        Me.rdSeq6 = New System.Windows.Forms.RadioButton
        Me.rdSeq7 = New System.Windows.Forms.RadioButton
        Me.rdSeq8 = New System.Windows.Forms.RadioButton
        Me.rdSeq9 = New System.Windows.Forms.RadioButton
        Me.rdSeq10 = New System.Windows.Forms.RadioButton
        Me.zg1 = New ZedGraph.ZedGraphControl
        Me.XpPanel2_GenPara.SuspendLayout()
        CType(Me.txt_emissAnalog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListView1
        '
        Me.ListView1.BackColor = System.Drawing.SystemColors.HighlightText
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.Location = New System.Drawing.Point(1, -2)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(375, 610)
        Me.ListView1.TabIndex = 566
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "S/No."
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Temp"
        Me.ColumnHeader3.Width = 100
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Date"
        Me.ColumnHeader4.Width = 100
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Time"
        Me.ColumnHeader5.Width = 117
        '
        'bw1
        '
        Me.bw1.WorkerReportsProgress = True
        Me.bw1.WorkerSupportsCancellation = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(1159, 32)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(79, 31)
        Me.Button1.TabIndex = 546
        Me.Button1.Text = "Ok"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'rdSeq1
        '
        Me.rdSeq1.AutoSize = True
        Me.rdSeq1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdSeq1.Location = New System.Drawing.Point(13, 38)
        Me.rdSeq1.Name = "rdSeq1"
        Me.rdSeq1.Size = New System.Drawing.Size(99, 18)
        Me.rdSeq1.TabIndex = 569
        Me.rdSeq1.TabStop = True
        Me.rdSeq1.Text = "Sequence 1"
        Me.rdSeq1.UseVisualStyleBackColor = True
        '
        'rdSeq2
        '
        Me.rdSeq2.AutoSize = True
        Me.rdSeq2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdSeq2.Location = New System.Drawing.Point(128, 38)
        Me.rdSeq2.Name = "rdSeq2"
        Me.rdSeq2.Size = New System.Drawing.Size(99, 18)
        Me.rdSeq2.TabIndex = 570
        Me.rdSeq2.TabStop = True
        Me.rdSeq2.Text = "Sequence 2"
        Me.rdSeq2.UseVisualStyleBackColor = True
        '
        'rdSeq3
        '
        Me.rdSeq3.AutoSize = True
        Me.rdSeq3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdSeq3.Location = New System.Drawing.Point(243, 38)
        Me.rdSeq3.Name = "rdSeq3"
        Me.rdSeq3.Size = New System.Drawing.Size(99, 18)
        Me.rdSeq3.TabIndex = 571
        Me.rdSeq3.TabStop = True
        Me.rdSeq3.Text = "Sequence 3"
        Me.rdSeq3.UseVisualStyleBackColor = True
        '
        'XpPanel2_GenPara
        '
        Me.XpPanel2_GenPara.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpPanel2_GenPara.AnimationRate = 2
        Me.XpPanel2_GenPara.AutoScrollMargin = New System.Drawing.Size(5, 0)
        Me.XpPanel2_GenPara.BackColor = System.Drawing.Color.Transparent
        Me.XpPanel2_GenPara.Caption = "."
        Me.XpPanel2_GenPara.CaptionCornerType = UIComponents.CornerType.AngleCut
        Me.XpPanel2_GenPara.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpPanel2_GenPara.CaptionGradient.Start = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.XpPanel2_GenPara.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpPanel2_GenPara.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpPanel2_GenPara.Controls.Add(Me.rdSeq10)
        Me.XpPanel2_GenPara.Controls.Add(Me.Label4)
        Me.XpPanel2_GenPara.Controls.Add(Me.rdSeq9)
        Me.XpPanel2_GenPara.Controls.Add(Me.rdSeq8)
        Me.XpPanel2_GenPara.Controls.Add(Me.rdSeq7)
        Me.XpPanel2_GenPara.Controls.Add(Me.rdSeq6)
        Me.XpPanel2_GenPara.Controls.Add(Me.rdSeq5)
        Me.XpPanel2_GenPara.Controls.Add(Me.rdSeq4)
        Me.XpPanel2_GenPara.Controls.Add(Me.txt_emissAnalog)
        Me.XpPanel2_GenPara.Controls.Add(Me.Button1)
        Me.XpPanel2_GenPara.Controls.Add(Me.rdSeq3)
        Me.XpPanel2_GenPara.Controls.Add(Me.rdAnalogEM)
        Me.XpPanel2_GenPara.Controls.Add(Me.rdSeq2)
        Me.XpPanel2_GenPara.Controls.Add(Me.rdSWEmis)
        Me.XpPanel2_GenPara.Controls.Add(Me.rdSeq1)
        Me.XpPanel2_GenPara.Controls.Add(Me.Label46)
        Me.XpPanel2_GenPara.Font = CType(New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold), System.Drawing.Font)
        Me.XpPanel2_GenPara.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpPanel2_GenPara.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpPanel2_GenPara.ImageItems.ImageSet = Nothing
        Me.XpPanel2_GenPara.IsFixedHeight = True
        Me.XpPanel2_GenPara.Location = New System.Drawing.Point(1, 614)
        Me.XpPanel2_GenPara.Name = "XpPanel2_GenPara"
        Me.XpPanel2_GenPara.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.XpPanel2_GenPara.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.XpPanel2_GenPara.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpPanel2_GenPara.Size = New System.Drawing.Size(1371, 103)
        Me.XpPanel2_GenPara.TabIndex = 572
        Me.XpPanel2_GenPara.TextColors.Foreground = System.Drawing.Color.White
        Me.XpPanel2_GenPara.TextHighlightColors.Foreground = System.Drawing.Color.White
        Me.XpPanel2_GenPara.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'txt_emissAnalog
        '
        Me.txt_emissAnalog.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txt_emissAnalog.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_emissAnalog.DecimalPlaces = 2
        Me.txt_emissAnalog.Font = New System.Drawing.Font("Tahoma", 8.5!)
        Me.txt_emissAnalog.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.txt_emissAnalog.Location = New System.Drawing.Point(8, 325)
        Me.txt_emissAnalog.Name = "txt_emissAnalog"
        Me.txt_emissAnalog.Size = New System.Drawing.Size(86, 17)
        Me.txt_emissAnalog.TabIndex = 300
        Me.txt_emissAnalog.Visible = False
        '
        'rdAnalogEM
        '
        Me.rdAnalogEM.AutoSize = True
        Me.rdAnalogEM.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdAnalogEM.Location = New System.Drawing.Point(134, 321)
        Me.rdAnalogEM.Name = "rdAnalogEM"
        Me.rdAnalogEM.Size = New System.Drawing.Size(62, 18)
        Me.rdAnalogEM.TabIndex = 299
        Me.rdAnalogEM.TabStop = True
        Me.rdAnalogEM.Text = "Analog"
        Me.rdAnalogEM.UseVisualStyleBackColor = True
        '
        'rdSWEmis
        '
        Me.rdSWEmis.AutoSize = True
        Me.rdSWEmis.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdSWEmis.Location = New System.Drawing.Point(134, 299)
        Me.rdSWEmis.Name = "rdSWEmis"
        Me.rdSWEmis.Size = New System.Drawing.Size(75, 18)
        Me.rdSWEmis.TabIndex = 298
        Me.rdSWEmis.TabStop = True
        Me.rdSWEmis.Text = "Software"
        Me.rdSWEmis.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(4, 299)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(115, 23)
        Me.Label46.TabIndex = 298
        Me.Label46.Text = "Set Emissivity Mode"
        '
        'listCoke
        '
        Me.listCoke.BackColor = System.Drawing.SystemColors.HighlightText
        Me.listCoke.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader6, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10})
        Me.listCoke.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listCoke.FullRowSelect = True
        Me.listCoke.GridLines = True
        Me.listCoke.Location = New System.Drawing.Point(9, 14)
        Me.listCoke.Name = "listCoke"
        Me.listCoke.Size = New System.Drawing.Size(277, 259)
        Me.listCoke.TabIndex = 573
        Me.listCoke.UseCompatibleStateImageBehavior = False
        Me.listCoke.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "S/No."
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Temp"
        Me.ColumnHeader8.Width = 62
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Date"
        Me.ColumnHeader9.Width = 72
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Time"
        Me.ColumnHeader10.Width = 104
        '
        'listMachin
        '
        Me.listMachin.BackColor = System.Drawing.SystemColors.HighlightText
        Me.listMachin.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader11, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15})
        Me.listMachin.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listMachin.FullRowSelect = True
        Me.listMachin.GridLines = True
        Me.listMachin.Location = New System.Drawing.Point(3, 15)
        Me.listMachin.Name = "listMachin"
        Me.listMachin.Size = New System.Drawing.Size(284, 259)
        Me.listMachin.TabIndex = 574
        Me.listMachin.UseCompatibleStateImageBehavior = False
        Me.listMachin.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "S/No."
        Me.ColumnHeader11.Width = 47
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "Temp"
        Me.ColumnHeader13.Width = 64
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "Date"
        Me.ColumnHeader14.Width = 72
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "Time"
        Me.ColumnHeader15.Width = 117
        '
        'listRamp
        '
        Me.listRamp.BackColor = System.Drawing.SystemColors.HighlightText
        Me.listRamp.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader16, Me.ColumnHeader18, Me.ColumnHeader19, Me.ColumnHeader20})
        Me.listRamp.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listRamp.FullRowSelect = True
        Me.listRamp.GridLines = True
        Me.listRamp.Location = New System.Drawing.Point(3, 15)
        Me.listRamp.Name = "listRamp"
        Me.listRamp.Size = New System.Drawing.Size(284, 259)
        Me.listRamp.TabIndex = 575
        Me.listRamp.UseCompatibleStateImageBehavior = False
        Me.listRamp.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "S/No."
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "Temp"
        Me.ColumnHeader18.Width = 61
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "Date"
        Me.ColumnHeader19.Width = 100
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "Time"
        Me.ColumnHeader20.Width = 117
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.lblCokeAvg)
        Me.Panel3.Controls.Add(Me.lblCokeMin)
        Me.Panel3.Controls.Add(Me.lblCokeMax)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.listCoke)
        Me.Panel3.Location = New System.Drawing.Point(399, 9)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(307, 313)
        Me.Panel3.TabIndex = 576
        '
        'lblCokeAvg
        '
        Me.lblCokeAvg.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblCokeAvg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCokeAvg.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCokeAvg.Location = New System.Drawing.Point(238, 276)
        Me.lblCokeAvg.Name = "lblCokeAvg"
        Me.lblCokeAvg.Size = New System.Drawing.Size(48, 25)
        Me.lblCokeAvg.TabIndex = 580
        '
        'lblCokeMin
        '
        Me.lblCokeMin.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblCokeMin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCokeMin.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCokeMin.Location = New System.Drawing.Point(145, 276)
        Me.lblCokeMin.Name = "lblCokeMin"
        Me.lblCokeMin.Size = New System.Drawing.Size(48, 25)
        Me.lblCokeMin.TabIndex = 579
        '
        'lblCokeMax
        '
        Me.lblCokeMax.BackColor = System.Drawing.Color.White
        Me.lblCokeMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCokeMax.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCokeMax.Location = New System.Drawing.Point(50, 276)
        Me.lblCokeMax.Name = "lblCokeMax"
        Me.lblCokeMax.Size = New System.Drawing.Size(48, 25)
        Me.lblCokeMax.TabIndex = 578
        Me.lblCokeMax.Text = "."
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(199, 276)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 25)
        Me.Label9.TabIndex = 577
        Me.Label9.Text = "Avg:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(104, 276)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 25)
        Me.Label8.TabIndex = 576
        Me.Label8.Text = "Min :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(9, 276)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 25)
        Me.Label7.TabIndex = 575
        Me.Label7.Text = "Max :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(406, 2)
        Me.Label1.Margin = New System.Windows.Forms.Padding(10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 16)
        Me.Label1.TabIndex = 574
        Me.Label1.Text = "Coke Side"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.lblMcAvg)
        Me.Panel4.Controls.Add(Me.lblMcMin)
        Me.Panel4.Controls.Add(Me.lblMcMax)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.listMachin)
        Me.Panel4.Location = New System.Drawing.Point(728, 9)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(304, 313)
        Me.Panel4.TabIndex = 577
        '
        'lblMcAvg
        '
        Me.lblMcAvg.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblMcAvg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMcAvg.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMcAvg.Location = New System.Drawing.Point(239, 277)
        Me.lblMcAvg.Name = "lblMcAvg"
        Me.lblMcAvg.Size = New System.Drawing.Size(48, 27)
        Me.lblMcAvg.TabIndex = 583
        '
        'lblMcMin
        '
        Me.lblMcMin.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblMcMin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMcMin.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMcMin.Location = New System.Drawing.Point(148, 274)
        Me.lblMcMin.Name = "lblMcMin"
        Me.lblMcMin.Size = New System.Drawing.Size(48, 27)
        Me.lblMcMin.TabIndex = 582
        '
        'lblMcMax
        '
        Me.lblMcMax.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblMcMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMcMax.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMcMax.Location = New System.Drawing.Point(46, 276)
        Me.lblMcMax.Name = "lblMcMax"
        Me.lblMcMax.Size = New System.Drawing.Size(48, 27)
        Me.lblMcMax.TabIndex = 581
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(202, 276)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 27)
        Me.Label10.TabIndex = 580
        Me.Label10.Text = "Avg:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(100, 274)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 27)
        Me.Label11.TabIndex = 579
        Me.Label11.Text = "Min :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(3, 277)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 27)
        Me.Label12.TabIndex = 578
        Me.Label12.Text = "Max :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, -4)
        Me.Label2.Margin = New System.Windows.Forms.Padding(10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 16)
        Me.Label2.TabIndex = 575
        Me.Label2.Text = "Machin Side"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.lblRampAvg)
        Me.Panel5.Controls.Add(Me.lblRampMin)
        Me.Panel5.Controls.Add(Me.lblRampMax)
        Me.Panel5.Controls.Add(Me.Label13)
        Me.Panel5.Controls.Add(Me.Label3)
        Me.Panel5.Controls.Add(Me.Label14)
        Me.Panel5.Controls.Add(Me.listRamp)
        Me.Panel5.Controls.Add(Me.Label15)
        Me.Panel5.Location = New System.Drawing.Point(1047, 7)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(311, 315)
        Me.Panel5.TabIndex = 578
        '
        'lblRampAvg
        '
        Me.lblRampAvg.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblRampAvg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRampAvg.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRampAvg.Location = New System.Drawing.Point(239, 275)
        Me.lblRampAvg.Name = "lblRampAvg"
        Me.lblRampAvg.Size = New System.Drawing.Size(48, 27)
        Me.lblRampAvg.TabIndex = 583
        '
        'lblRampMin
        '
        Me.lblRampMin.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblRampMin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRampMin.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRampMin.Location = New System.Drawing.Point(142, 277)
        Me.lblRampMin.Name = "lblRampMin"
        Me.lblRampMin.Size = New System.Drawing.Size(48, 27)
        Me.lblRampMin.TabIndex = 582
        '
        'lblRampMax
        '
        Me.lblRampMax.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblRampMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRampMax.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRampMax.Location = New System.Drawing.Point(47, 278)
        Me.lblRampMax.Name = "lblRampMax"
        Me.lblRampMax.Size = New System.Drawing.Size(48, 27)
        Me.lblRampMax.TabIndex = 581
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(196, 275)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 27)
        Me.Label13.TabIndex = 580
        Me.Label13.Text = "Avg:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(0, -3)
        Me.Label3.Margin = New System.Windows.Forms.Padding(10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 16)
        Me.Label3.TabIndex = 576
        Me.Label3.Text = "Ramp Side"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(101, 277)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 27)
        Me.Label14.TabIndex = 579
        Me.Label14.Text = "Min :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(3, 276)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(48, 27)
        Me.Label15.TabIndex = 578
        Me.Label15.Text = "Max :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(5, 76)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(1051, 23)
        Me.Label4.TabIndex = 579
        Me.Label4.Text = "Label4"
        '
        'rdSeq4
        '
        Me.rdSeq4.AutoSize = True
        Me.rdSeq4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdSeq4.Location = New System.Drawing.Point(358, 38)
        Me.rdSeq4.Name = "rdSeq4"
        Me.rdSeq4.Size = New System.Drawing.Size(99, 18)
        Me.rdSeq4.TabIndex = 572
        Me.rdSeq4.TabStop = True
        Me.rdSeq4.Text = "Sequence 4"
        Me.rdSeq4.UseVisualStyleBackColor = True
        '
        'rdSeq5
        '
        Me.rdSeq5.AutoSize = True
        Me.rdSeq5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdSeq5.Location = New System.Drawing.Point(473, 38)
        Me.rdSeq5.Name = "rdSeq5"
        Me.rdSeq5.Size = New System.Drawing.Size(103, 18)
        Me.rdSeq5.TabIndex = 573
        Me.rdSeq5.TabStop = True
        Me.rdSeq5.Text = "Sequence  5"
        Me.rdSeq5.UseVisualStyleBackColor = True
        '
        'rdSeq6
        '
        Me.rdSeq6.AutoSize = True
        Me.rdSeq6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdSeq6.Location = New System.Drawing.Point(592, 38)
        Me.rdSeq6.Name = "rdSeq6"
        Me.rdSeq6.Size = New System.Drawing.Size(103, 18)
        Me.rdSeq6.TabIndex = 574
        Me.rdSeq6.TabStop = True
        Me.rdSeq6.Text = "Sequence  6"
        Me.rdSeq6.UseVisualStyleBackColor = True
        '
        'rdSeq7
        '
        Me.rdSeq7.AutoSize = True
        Me.rdSeq7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdSeq7.Location = New System.Drawing.Point(711, 38)
        Me.rdSeq7.Name = "rdSeq7"
        Me.rdSeq7.Size = New System.Drawing.Size(99, 18)
        Me.rdSeq7.TabIndex = 575
        Me.rdSeq7.TabStop = True
        Me.rdSeq7.Text = "Sequence 7"
        Me.rdSeq7.UseVisualStyleBackColor = True
        '
        'rdSeq8
        '
        Me.rdSeq8.AutoSize = True
        Me.rdSeq8.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdSeq8.Location = New System.Drawing.Point(826, 38)
        Me.rdSeq8.Name = "rdSeq8"
        Me.rdSeq8.Size = New System.Drawing.Size(99, 18)
        Me.rdSeq8.TabIndex = 576
        Me.rdSeq8.TabStop = True
        Me.rdSeq8.Text = "Sequence 8"
        Me.rdSeq8.UseVisualStyleBackColor = True
        '
        'rdSeq9
        '
        Me.rdSeq9.AutoSize = True
        Me.rdSeq9.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdSeq9.Location = New System.Drawing.Point(941, 38)
        Me.rdSeq9.Name = "rdSeq9"
        Me.rdSeq9.Size = New System.Drawing.Size(99, 18)
        Me.rdSeq9.TabIndex = 577
        Me.rdSeq9.TabStop = True
        Me.rdSeq9.Text = "Sequence 9"
        Me.rdSeq9.UseVisualStyleBackColor = True
        '
        'rdSeq10
        '
        Me.rdSeq10.AutoSize = True
        Me.rdSeq10.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdSeq10.Location = New System.Drawing.Point(1046, 37)
        Me.rdSeq10.Name = "rdSeq10"
        Me.rdSeq10.Size = New System.Drawing.Size(107, 18)
        Me.rdSeq10.TabIndex = 578
        Me.rdSeq10.TabStop = True
        Me.rdSeq10.Text = "Sequence 10"
        Me.rdSeq10.UseVisualStyleBackColor = True
        '
        'zg1
        '
        Me.zg1.EditButtons = System.Windows.Forms.MouseButtons.Left
        Me.zg1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.zg1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.zg1.IsShowHScrollBar = True
        Me.zg1.Location = New System.Drawing.Point(399, 341)
        Me.zg1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.zg1.Name = "zg1"
        Me.zg1.PanModifierKeys = System.Windows.Forms.Keys.Shift
        Me.zg1.ScrollGrace = 0
        Me.zg1.ScrollMaxX = 0
        Me.zg1.ScrollMaxY = 0
        Me.zg1.ScrollMaxY2 = 0
        Me.zg1.ScrollMinX = 0
        Me.zg1.ScrollMinY = 0
        Me.zg1.ScrollMinY2 = 0
        Me.zg1.Size = New System.Drawing.Size(959, 255)
        Me.zg1.TabIndex = 579
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1370, 749)
        Me.Controls.Add(Me.zg1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.XpPanel2_GenPara)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Name = "Form2"
        Me.Text = "Form2"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.XpPanel2_GenPara.ResumeLayout(False)
        Me.XpPanel2_GenPara.PerformLayout()
        CType(Me.txt_emissAnalog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents bw1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents rdSeq1 As System.Windows.Forms.RadioButton
    Friend WithEvents rdSeq2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdSeq3 As System.Windows.Forms.RadioButton
    Friend WithEvents XpPanel2_GenPara As UIComponents.XPPanel
    Friend WithEvents txt_emissAnalog As System.Windows.Forms.NumericUpDown
    Friend WithEvents rdAnalogEM As System.Windows.Forms.RadioButton
    Friend WithEvents rdSWEmis As System.Windows.Forms.RadioButton
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents listCoke As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents listMachin As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
    Friend WithEvents listRamp As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader16 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader18 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader19 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader20 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblCokeAvg As System.Windows.Forms.Label
    Friend WithEvents lblCokeMin As System.Windows.Forms.Label
    Friend WithEvents lblCokeMax As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblMcAvg As System.Windows.Forms.Label
    Friend WithEvents lblMcMin As System.Windows.Forms.Label
    Friend WithEvents lblMcMax As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblRampAvg As System.Windows.Forms.Label
    Friend WithEvents lblRampMin As System.Windows.Forms.Label
    Friend WithEvents lblRampMax As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents rdSeq10 As System.Windows.Forms.RadioButton
    Friend WithEvents rdSeq9 As System.Windows.Forms.RadioButton
    Friend WithEvents rdSeq8 As System.Windows.Forms.RadioButton
    Friend WithEvents rdSeq7 As System.Windows.Forms.RadioButton
    Friend WithEvents rdSeq6 As System.Windows.Forms.RadioButton
    Friend WithEvents rdSeq5 As System.Windows.Forms.RadioButton
    Friend WithEvents rdSeq4 As System.Windows.Forms.RadioButton
    Friend WithEvents zg1 As ZedGraph.ZedGraphControl

End Class
