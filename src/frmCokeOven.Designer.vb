Partial Class frmCokeOven
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCokeOven))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.XpPanelListView2 = New UIComponents.XPPanel(574)
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.XpPanelListView3 = New UIComponents.XPPanel(574)
        Me.ListView3 = New System.Windows.Forms.ListView()
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Button4 = New System.Windows.Forms.Button()
        Me.XpPanelListView4 = New UIComponents.XPPanel(574)
        Me.ListView4 = New System.Windows.Forms.ListView()
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.XpPanel2 = New UIComponents.XPPanel(600)
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.XpPanel1 = New UIComponents.XPPanel(600)
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.rdBtnMethod3DobBattery = New System.Windows.Forms.RadioButton()
        Me.rdBtnMethod2DobBattery = New System.Windows.Forms.RadioButton()
        Me.rdBtnMethod4DobBattery = New System.Windows.Forms.RadioButton()
        Me.rdBtnMethod1DobBattery = New System.Windows.Forms.RadioButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.rdMethod4 = New System.Windows.Forms.RadioButton()
        Me.rdMethod3 = New System.Windows.Forms.RadioButton()
        Me.rdMethod2 = New System.Windows.Forms.RadioButton()
        Me.rdMethod1 = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.rdBtnDtoC = New System.Windows.Forms.RadioButton()
        Me.rdBtnCtoD = New System.Windows.Forms.RadioButton()
        Me.rdBtnAtoB = New System.Windows.Forms.RadioButton()
        Me.rdBtnBtoA = New System.Windows.Forms.RadioButton()
        Me.btOK = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.rdBtnD = New System.Windows.Forms.RadioButton()
        Me.rdBtnC = New System.Windows.Forms.RadioButton()
        Me.rdBtnA = New System.Windows.Forms.RadioButton()
        Me.rdBtnB = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.rdBtn2Cycle = New System.Windows.Forms.RadioButton()
        Me.rdBtn1Cycle = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rdBtndblBattery = New System.Windows.Forms.RadioButton()
        Me.rdBtnSingleBattery = New System.Windows.Forms.RadioButton()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.ListView5 = New System.Windows.Forms.ListView()
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader21 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader22 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.a = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader23 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader24 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader25 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.XpPanel2_GenPara = New UIComponents.XPPanel(384)
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.txt_SWVer = New System.Windows.Forms.TextBox()
        Me.txt_emiss = New System.Windows.Forms.NumericUpDown()
        Me.lblemissivity = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.cmbUnit = New System.Windows.Forms.ComboBox()
        Me.cmb_tCL1 = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txt_modelno = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txt_basicrange = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt_inttemp = New System.Windows.Forms.TextBox()
        Me.bw1 = New System.ComponentModel.BackgroundWorker()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.cmbAdd1 = New System.Windows.Forms.ComboBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.cmbPortNames = New System.Windows.Forms.ComboBox()
        Me.btnConnectNew = New System.Windows.Forms.Button()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.XpPanelListView2.SuspendLayout()
        Me.XpPanelListView3.SuspendLayout()
        Me.XpPanelListView4.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.XpPanel2.SuspendLayout()
        Me.XpPanel1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.XpPanel2_GenPara.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.txt_emiss, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.SuspendLayout()
        'TabControl1
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(1, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1374, 719)
        Me.TabControl1.TabIndex = 2
        'TabPage1
        Me.TabPage1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.Panel7)
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Controls.Add(Me.XpPanelListView2)
        Me.TabPage1.Controls.Add(Me.XpPanelListView3)
        Me.TabPage1.Controls.Add(Me.XpPanelListView4)
        Me.TabPage1.Controls.Add(Me.StatusStrip1)
        Me.TabPage1.Controls.Add(Me.XpPanel2)
        Me.TabPage1.Controls.Add(Me.ProgressBar1)
        Me.TabPage1.Controls.Add(Me.XpPanel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1366, 690)
        Me.TabPage1.TabIndex = 3
        Me.TabPage1.Text = "Data Retrive"
        'Button6
        Me.Button6.BackColor = System.Drawing.Color.Navy
        Me.Button6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(1159, 580)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(169, 44)
        Me.Button6.TabIndex = 586
        Me.Button6.Text = "Export to Excel"
        Me.Button6.UseVisualStyleBackColor = False
        'XpPanelListView2
        Me.XpPanelListView2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpPanelListView2.AnimationRate = 2
        Me.XpPanelListView2.AutoScrollMargin = New System.Drawing.Size(5, 0)
        Me.XpPanelListView2.BackColor = System.Drawing.Color.Transparent
        Me.XpPanelListView2.Caption = "2"
        Me.XpPanelListView2.CaptionCornerType = UIComponents.CornerType.Curve
        Me.XpPanelListView2.CaptionGradient.End = System.Drawing.Color.White
        Me.XpPanelListView2.CaptionGradient.Start = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.XpPanelListView2.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpPanelListView2.CaptionUnderline = System.Drawing.Color.Aqua
        Me.XpPanelListView2.Controls.Add(Me.ListView2)
        Me.XpPanelListView2.Controls.Add(Me.Button1)
        Me.XpPanelListView2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XpPanelListView2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpPanelListView2.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpPanelListView2.ImageItems.ImageSet = Nothing
        Me.XpPanelListView2.IsFixedHeight = True
        Me.XpPanelListView2.Location = New System.Drawing.Point(607, 6)
        Me.XpPanelListView2.Name = "XpPanelListView2"
        Me.XpPanelListView2.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.XpPanelListView2.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.XpPanelListView2.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpPanelListView2.Size = New System.Drawing.Size(238, 574)
        Me.XpPanelListView2.TabIndex = 587
        Me.XpPanelListView2.TextColors.Foreground = System.Drawing.Color.White
        Me.XpPanelListView2.TextHighlightColors.Foreground = System.Drawing.Color.White
        Me.XpPanelListView2.VertAlignment = System.Drawing.StringAlignment.Center
        Me.XpPanelListView2.Visible = False
        'ListView2
        Me.ListView2.BackColor = System.Drawing.SystemColors.HighlightText
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader7, Me.ColumnHeader8})
        Me.ListView2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView2.FullRowSelect = True
        Me.ListView2.GridLines = True
        Me.ListView2.Location = New System.Drawing.Point(5, 38)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(287, 512)
        Me.ListView2.TabIndex = 588
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        'ColumnHeader2
        Me.ColumnHeader2.Text = "HW No"
        Me.ColumnHeader2.Width = 75
        'ColumnHeader7
        Me.ColumnHeader7.Text = "Pusher Side"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader7.Width = 100
        'ColumnHeader8
        Me.ColumnHeader8.Text = "Coke Side"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader8.Width = 100
        'Button1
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
        'XpPanelListView3
        Me.XpPanelListView3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpPanelListView3.AnimationRate = 2
        Me.XpPanelListView3.AutoScrollMargin = New System.Drawing.Size(5, 0)
        Me.XpPanelListView3.BackColor = System.Drawing.Color.Transparent
        Me.XpPanelListView3.Caption = "3"
        Me.XpPanelListView3.CaptionCornerType = UIComponents.CornerType.Curve
        Me.XpPanelListView3.CaptionGradient.End = System.Drawing.Color.White
        Me.XpPanelListView3.CaptionGradient.Start = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.XpPanelListView3.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpPanelListView3.CaptionUnderline = System.Drawing.Color.Aqua
        Me.XpPanelListView3.Controls.Add(Me.ListView3)
        Me.XpPanelListView3.Controls.Add(Me.Button4)
        Me.XpPanelListView3.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XpPanelListView3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpPanelListView3.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpPanelListView3.ImageItems.ImageSet = Nothing
        Me.XpPanelListView3.IsFixedHeight = True
        Me.XpPanelListView3.Location = New System.Drawing.Point(856, 6)
        Me.XpPanelListView3.Name = "XpPanelListView3"
        Me.XpPanelListView3.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.XpPanelListView3.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.XpPanelListView3.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpPanelListView3.Size = New System.Drawing.Size(215, 574)
        Me.XpPanelListView3.TabIndex = 588
        Me.XpPanelListView3.TextColors.Foreground = System.Drawing.Color.White
        Me.XpPanelListView3.TextHighlightColors.Foreground = System.Drawing.Color.White
        Me.XpPanelListView3.VertAlignment = System.Drawing.StringAlignment.Center
        Me.XpPanelListView3.Visible = False
        'ListView3
        Me.ListView3.BackColor = System.Drawing.SystemColors.HighlightText
        Me.ListView3.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader9, Me.ColumnHeader11, Me.ColumnHeader12})
        Me.ListView3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView3.FullRowSelect = True
        Me.ListView3.GridLines = True
        Me.ListView3.Location = New System.Drawing.Point(0, 41)
        Me.ListView3.Name = "ListView3"
        Me.ListView3.Size = New System.Drawing.Size(301, 512)
        Me.ListView3.TabIndex = 590
        Me.ListView3.UseCompatibleStateImageBehavior = False
        Me.ListView3.View = System.Windows.Forms.View.Details
        'ColumnHeader9
        Me.ColumnHeader9.Text = "HW No"
        Me.ColumnHeader9.Width = 65
        'ColumnHeader11
        Me.ColumnHeader11.Text = "Pusher Side"
        Me.ColumnHeader11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader11.Width = 100
        'ColumnHeader12
        Me.ColumnHeader12.Text = "Coke Side"
        Me.ColumnHeader12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader12.Width = 100
        'Button4
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(1159, 32)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(79, 31)
        Me.Button4.TabIndex = 546
        Me.Button4.Text = "Ok"
        Me.Button4.UseVisualStyleBackColor = False
        'XpPanelListView4
        Me.XpPanelListView4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpPanelListView4.AnimationRate = 2
        Me.XpPanelListView4.AutoScrollMargin = New System.Drawing.Size(5, 0)
        Me.XpPanelListView4.BackColor = System.Drawing.Color.Transparent
        Me.XpPanelListView4.Caption = "4"
        Me.XpPanelListView4.CaptionCornerType = UIComponents.CornerType.Curve
        Me.XpPanelListView4.CaptionGradient.End = System.Drawing.Color.White
        Me.XpPanelListView4.CaptionGradient.Start = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.XpPanelListView4.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpPanelListView4.CaptionUnderline = System.Drawing.Color.Aqua
        Me.XpPanelListView4.Controls.Add(Me.ListView4)
        Me.XpPanelListView4.Controls.Add(Me.Button2)
        Me.XpPanelListView4.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XpPanelListView4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpPanelListView4.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpPanelListView4.ImageItems.ImageSet = Nothing
        Me.XpPanelListView4.IsFixedHeight = True
        Me.XpPanelListView4.Location = New System.Drawing.Point(1091, 6)
        Me.XpPanelListView4.Name = "XpPanelListView4"
        Me.XpPanelListView4.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.XpPanelListView4.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.XpPanelListView4.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpPanelListView4.Size = New System.Drawing.Size(265, 574)
        Me.XpPanelListView4.TabIndex = 589
        Me.XpPanelListView4.TextColors.Foreground = System.Drawing.Color.White
        Me.XpPanelListView4.TextHighlightColors.Foreground = System.Drawing.Color.White
        Me.XpPanelListView4.VertAlignment = System.Drawing.StringAlignment.Center
        Me.XpPanelListView4.Visible = False
        'ListView4
        Me.ListView4.BackColor = System.Drawing.SystemColors.HighlightText
        Me.ListView4.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader13, Me.ColumnHeader15, Me.ColumnHeader16})
        Me.ListView4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView4.FullRowSelect = True
        Me.ListView4.GridLines = True
        Me.ListView4.Location = New System.Drawing.Point(5, 38)
        Me.ListView4.Name = "ListView4"
        Me.ListView4.Size = New System.Drawing.Size(300, 512)
        Me.ListView4.TabIndex = 589
        Me.ListView4.UseCompatibleStateImageBehavior = False
        Me.ListView4.View = System.Windows.Forms.View.Details
        'ColumnHeader13
        Me.ColumnHeader13.Text = "HW No"
        Me.ColumnHeader13.Width = 65
        'ColumnHeader15
        Me.ColumnHeader15.Text = "Pusher Side"
        Me.ColumnHeader15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader15.Width = 100
        'ColumnHeader16
        Me.ColumnHeader16.Text = "Coke Side"
        Me.ColumnHeader16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader16.Width = 100
        'Button2
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(1159, 32)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(79, 31)
        Me.Button2.TabIndex = 546
        Me.Button2.Text = "Ok"
        Me.Button2.UseVisualStyleBackColor = False
        'StatusStrip1
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(3, 661)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1356, 22)
        Me.StatusStrip1.TabIndex = 583
        Me.StatusStrip1.Text = "StatusStrip1"
        'ToolStripStatusLabel1
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        'XpPanel2
        Me.XpPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpPanel2.AnimationRate = 2
        Me.XpPanel2.AutoScrollMargin = New System.Drawing.Size(5, 0)
        Me.XpPanel2.BackColor = System.Drawing.Color.Transparent
        Me.XpPanel2.Caption = "Pyrometer Data "
        Me.XpPanel2.CaptionCornerType = UIComponents.CornerType.Curve
        Me.XpPanel2.CaptionGradient.End = System.Drawing.Color.White
        Me.XpPanel2.CaptionGradient.Start = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.XpPanel2.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpPanel2.CaptionUnderline = System.Drawing.Color.Aqua
        Me.XpPanel2.Controls.Add(Me.Button5)
        Me.XpPanel2.Controls.Add(Me.ListView1)
        Me.XpPanel2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XpPanel2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpPanel2.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpPanel2.ImageItems.ImageSet = Nothing
        Me.XpPanel2.IsFixedHeight = True
        Me.XpPanel2.Location = New System.Drawing.Point(350, 10)
        Me.XpPanel2.Name = "XpPanel2"
        Me.XpPanel2.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.XpPanel2.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.XpPanel2.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpPanel2.Size = New System.Drawing.Size(250, 600)
        Me.XpPanel2.TabIndex = 580
        Me.XpPanel2.TextColors.Foreground = System.Drawing.Color.White
        Me.XpPanel2.TextHighlightColors.Foreground = System.Drawing.Color.White
        Me.XpPanel2.VertAlignment = System.Drawing.StringAlignment.Center
        Me.XpPanel2.Visible = False
        'Button5
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(1159, 32)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(79, 31)
        Me.Button5.TabIndex = 546
        Me.Button5.Text = "Ok"
        Me.Button5.UseVisualStyleBackColor = False
        'ListView1
        Me.ListView1.BackColor = System.Drawing.SystemColors.HighlightText
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.ListView1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.Location = New System.Drawing.Point(7, 38)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(383, 512)
        Me.ListView1.TabIndex = 567
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        Me.ListView1.Visible = False
        'ColumnHeader1
        Me.ColumnHeader1.Text = "S/No."
        Me.ColumnHeader1.Width = 67
        'ColumnHeader3
        Me.ColumnHeader3.Text = "Date"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 110
        'ColumnHeader4
        Me.ColumnHeader4.Text = "Time"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 100
        'ColumnHeader5
        Me.ColumnHeader5.Text = "Temperature"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 100
        'ProgressBar1
        Me.ProgressBar1.Location = New System.Drawing.Point(21, 626)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(1343, 23)
        Me.ProgressBar1.TabIndex = 574
        'XpPanel1
        Me.XpPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpPanel1.AnimationRate = 2
        Me.XpPanel1.AutoScrollMargin = New System.Drawing.Size(5, 0)
        Me.XpPanel1.BackColor = System.Drawing.Color.Transparent
        Me.XpPanel1.Caption = "Options For Data Retrival :"
        Me.XpPanel1.CaptionCornerType = UIComponents.CornerType.Curve
        Me.XpPanel1.CaptionGradient.End = System.Drawing.Color.White
        Me.XpPanel1.CaptionGradient.Start = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.XpPanel1.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpPanel1.CaptionUnderline = System.Drawing.Color.Aqua
        Me.XpPanel1.Controls.Add(Me.Button8)
        Me.XpPanel1.Controls.Add(Me.Panel6)
        Me.XpPanel1.Controls.Add(Me.Panel4)
        Me.XpPanel1.Controls.Add(Me.Panel5)
        Me.XpPanel1.Controls.Add(Me.btOK)
        Me.XpPanel1.Controls.Add(Me.Panel3)
        Me.XpPanel1.Controls.Add(Me.Panel2)
        Me.XpPanel1.Controls.Add(Me.Panel1)
        Me.XpPanel1.Controls.Add(Me.Button3)
        Me.XpPanel1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpPanel1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpPanel1.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpPanel1.ImageItems.ImageSet = Nothing
        Me.XpPanel1.IsFixedHeight = True
        Me.XpPanel1.Location = New System.Drawing.Point(18, 10)
        Me.XpPanel1.Name = "XpPanel1"
        Me.XpPanel1.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.XpPanel1.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.XpPanel1.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpPanel1.Size = New System.Drawing.Size(285, 600)
        Me.XpPanel1.TabIndex = 573
        Me.XpPanel1.TextColors.Foreground = System.Drawing.Color.White
        Me.XpPanel1.TextHighlightColors.Foreground = System.Drawing.Color.White
        Me.XpPanel1.VertAlignment = System.Drawing.StringAlignment.Center
        'Button8
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Button8.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(60, 510)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(143, 44)
        Me.Button8.TabIndex = 586
        Me.Button8.Text = "Get Data "
        Me.Button8.UseVisualStyleBackColor = False
        'Panel6
        Me.Panel6.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel6.Controls.Add(Me.Label6)
        Me.Panel6.Controls.Add(Me.rdBtnMethod3DobBattery)
        Me.Panel6.Controls.Add(Me.rdBtnMethod2DobBattery)
        Me.Panel6.Controls.Add(Me.rdBtnMethod4DobBattery)
        Me.Panel6.Controls.Add(Me.rdBtnMethod1DobBattery)
        Me.Panel6.Enabled = False
        Me.Panel6.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel6.Location = New System.Drawing.Point(159, 197)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(174, 150)
        Me.Panel6.TabIndex = 585
        Me.Panel6.Visible = False
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label6.ForeColor = System.Drawing.Color.Navy
        Me.Label6.Location = New System.Drawing.Point(5, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(116, 18)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Start Method  "
        'rdBtnMethod3DobBattery
        Me.rdBtnMethod3DobBattery.AutoSize = True
        Me.rdBtnMethod3DobBattery.Enabled = False
        Me.rdBtnMethod3DobBattery.Location = New System.Drawing.Point(19, 118)
        Me.rdBtnMethod3DobBattery.Name = "rdBtnMethod3DobBattery"
        Me.rdBtnMethod3DobBattery.Size = New System.Drawing.Size(137, 22)
        Me.rdBtnMethod3DobBattery.TabIndex = 4
        Me.rdBtnMethod3DobBattery.TabStop = True
        Me.rdBtnMethod3DobBattery.Text = "63 (Odd) Start"
        Me.rdBtnMethod3DobBattery.UseVisualStyleBackColor = True
        'rdBtnMethod2DobBattery
        Me.rdBtnMethod2DobBattery.AutoSize = True
        Me.rdBtnMethod2DobBattery.Enabled = False
        Me.rdBtnMethod2DobBattery.Location = New System.Drawing.Point(19, 60)
        Me.rdBtnMethod2DobBattery.Name = "rdBtnMethod2DobBattery"
        Me.rdBtnMethod2DobBattery.Size = New System.Drawing.Size(138, 22)
        Me.rdBtnMethod2DobBattery.TabIndex = 3
        Me.rdBtnMethod2DobBattery.TabStop = True
        Me.rdBtnMethod2DobBattery.Text = "02(Even) Start"
        Me.rdBtnMethod2DobBattery.UseVisualStyleBackColor = True
        'rdBtnMethod4DobBattery
        Me.rdBtnMethod4DobBattery.AutoSize = True
        Me.rdBtnMethod4DobBattery.Enabled = False
        Me.rdBtnMethod4DobBattery.Location = New System.Drawing.Point(19, 86)
        Me.rdBtnMethod4DobBattery.Name = "rdBtnMethod4DobBattery"
        Me.rdBtnMethod4DobBattery.Size = New System.Drawing.Size(143, 22)
        Me.rdBtnMethod4DobBattery.TabIndex = 2
        Me.rdBtnMethod4DobBattery.TabStop = True
        Me.rdBtnMethod4DobBattery.Text = "62 (Even) Start"
        Me.rdBtnMethod4DobBattery.UseVisualStyleBackColor = True
        'rdBtnMethod1DobBattery
        Me.rdBtnMethod1DobBattery.AutoSize = True
        Me.rdBtnMethod1DobBattery.Enabled = False
        Me.rdBtnMethod1DobBattery.Location = New System.Drawing.Point(19, 31)
        Me.rdBtnMethod1DobBattery.Name = "rdBtnMethod1DobBattery"
        Me.rdBtnMethod1DobBattery.Size = New System.Drawing.Size(137, 22)
        Me.rdBtnMethod1DobBattery.TabIndex = 1
        Me.rdBtnMethod1DobBattery.TabStop = True
        Me.rdBtnMethod1DobBattery.Text = "01(Odd)  Start"
        Me.rdBtnMethod1DobBattery.UseVisualStyleBackColor = True
        'Panel4
        Me.Panel4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel4.Controls.Add(Me.rdMethod4)
        Me.Panel4.Controls.Add(Me.rdMethod3)
        Me.Panel4.Controls.Add(Me.rdMethod2)
        Me.Panel4.Controls.Add(Me.rdMethod1)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Enabled = False
        Me.Panel4.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel4.Location = New System.Drawing.Point(10, 333)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(262, 171)
        Me.Panel4.TabIndex = 548
        'rdMethod4
        Me.rdMethod4.AutoSize = True
        Me.rdMethod4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.rdMethod4.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdMethod4.Location = New System.Drawing.Point(9, 131)
        Me.rdMethod4.Name = "rdMethod4"
        Me.rdMethod4.Size = New System.Drawing.Size(210, 22)
        Me.rdMethod4.TabIndex = 4
        Me.rdMethod4.TabStop = True
        Me.rdMethod4.Text = "62 - Left Side Even Start"
        Me.rdMethod4.UseVisualStyleBackColor = False
        'rdMethod3
        Me.rdMethod3.AutoSize = True
        Me.rdMethod3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.rdMethod3.Location = New System.Drawing.Point(9, 98)
        Me.rdMethod3.Name = "rdMethod3"
        Me.rdMethod3.Size = New System.Drawing.Size(204, 22)
        Me.rdMethod3.TabIndex = 3
        Me.rdMethod3.TabStop = True
        Me.rdMethod3.Text = "63 - Left Side Odd Start" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.rdMethod3.UseVisualStyleBackColor = False
        'rdMethod2
        Me.rdMethod2.AutoSize = True
        Me.rdMethod2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.rdMethod2.Location = New System.Drawing.Point(9, 65)
        Me.rdMethod2.Name = "rdMethod2"
        Me.rdMethod2.Size = New System.Drawing.Size(219, 22)
        Me.rdMethod2.TabIndex = 2
        Me.rdMethod2.TabStop = True
        Me.rdMethod2.Text = "02 - Right Side Even Start"
        Me.rdMethod2.UseVisualStyleBackColor = False
        'rdMethod1
        Me.rdMethod1.AutoSize = True
        Me.rdMethod1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.rdMethod1.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdMethod1.Location = New System.Drawing.Point(9, 32)
        Me.rdMethod1.Name = "rdMethod1"
        Me.rdMethod1.Size = New System.Drawing.Size(213, 22)
        Me.rdMethod1.TabIndex = 1
        Me.rdMethod1.TabStop = True
        Me.rdMethod1.Text = "01 - Right Side Odd Start"
        Me.rdMethod1.UseVisualStyleBackColor = False
        'Label4
        Me.Label4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(8, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(215, 20)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Start Method :"
        'Panel5
        Me.Panel5.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Controls.Add(Me.rdBtnDtoC)
        Me.Panel5.Controls.Add(Me.rdBtnCtoD)
        Me.Panel5.Controls.Add(Me.rdBtnAtoB)
        Me.Panel5.Controls.Add(Me.rdBtnBtoA)
        Me.Panel5.Enabled = False
        Me.Panel5.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel5.Location = New System.Drawing.Point(200, 38)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(174, 150)
        Me.Panel5.TabIndex = 584
        Me.Panel5.Visible = False
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label5.Enabled = False
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(3, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(182, 18)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Battery Combinations :"
        'rdBtnDtoC
        Me.rdBtnDtoC.AutoSize = True
        Me.rdBtnDtoC.Location = New System.Drawing.Point(9, 121)
        Me.rdBtnDtoC.Name = "rdBtnDtoC"
        Me.rdBtnDtoC.Size = New System.Drawing.Size(84, 22)
        Me.rdBtnDtoC.TabIndex = 4
        Me.rdBtnDtoC.TabStop = True
        Me.rdBtnDtoC.Text = "D --> C"
        Me.rdBtnDtoC.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.rdBtnDtoC.UseVisualStyleBackColor = True
        'rdBtnCtoD
        Me.rdBtnCtoD.AutoSize = True
        Me.rdBtnCtoD.Location = New System.Drawing.Point(9, 91)
        Me.rdBtnCtoD.Name = "rdBtnCtoD"
        Me.rdBtnCtoD.Size = New System.Drawing.Size(84, 22)
        Me.rdBtnCtoD.TabIndex = 3
        Me.rdBtnCtoD.TabStop = True
        Me.rdBtnCtoD.Text = "C --> D"
        Me.rdBtnCtoD.UseVisualStyleBackColor = True
        'rdBtnAtoB
        Me.rdBtnAtoB.AutoSize = True
        Me.rdBtnAtoB.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.rdBtnAtoB.Location = New System.Drawing.Point(9, 31)
        Me.rdBtnAtoB.Name = "rdBtnAtoB"
        Me.rdBtnAtoB.Size = New System.Drawing.Size(82, 22)
        Me.rdBtnAtoB.TabIndex = 2
        Me.rdBtnAtoB.TabStop = True
        Me.rdBtnAtoB.Text = "A --> B"
        Me.rdBtnAtoB.UseVisualStyleBackColor = False
        'rdBtnBtoA
        Me.rdBtnBtoA.AutoSize = True
        Me.rdBtnBtoA.Location = New System.Drawing.Point(9, 61)
        Me.rdBtnBtoA.Name = "rdBtnBtoA"
        Me.rdBtnBtoA.Size = New System.Drawing.Size(82, 22)
        Me.rdBtnBtoA.TabIndex = 1
        Me.rdBtnBtoA.TabStop = True
        Me.rdBtnBtoA.Text = "B --> A"
        Me.rdBtnBtoA.UseVisualStyleBackColor = True
        'btOK
        Me.btOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.btOK.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btOK.ForeColor = System.Drawing.Color.White
        Me.btOK.Location = New System.Drawing.Point(624, 466)
        Me.btOK.Name = "btOK"
        Me.btOK.Size = New System.Drawing.Size(85, 44)
        Me.btOK.TabIndex = 583
        Me.btOK.Text = "Ok"
        Me.btOK.UseVisualStyleBackColor = False
        'Panel3
        Me.Panel3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.rdBtnD)
        Me.Panel3.Controls.Add(Me.rdBtnC)
        Me.Panel3.Controls.Add(Me.rdBtnA)
        Me.Panel3.Controls.Add(Me.rdBtnB)
        Me.Panel3.Enabled = False
        Me.Panel3.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.Location = New System.Drawing.Point(10, 201)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(143, 110)
        Me.Panel3.TabIndex = 548
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(4, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(129, 18)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Battery  Name :"
        'rdBtnD
        Me.rdBtnD.AutoSize = True
        Me.rdBtnD.Location = New System.Drawing.Point(83, 74)
        Me.rdBtnD.Name = "rdBtnD"
        Me.rdBtnD.Size = New System.Drawing.Size(37, 22)
        Me.rdBtnD.TabIndex = 4
        Me.rdBtnD.TabStop = True
        Me.rdBtnD.Text = "D"
        Me.rdBtnD.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.rdBtnD.UseVisualStyleBackColor = True
        'rdBtnC
        Me.rdBtnC.AutoSize = True
        Me.rdBtnC.Location = New System.Drawing.Point(83, 33)
        Me.rdBtnC.Name = "rdBtnC"
        Me.rdBtnC.Size = New System.Drawing.Size(37, 22)
        Me.rdBtnC.TabIndex = 3
        Me.rdBtnC.TabStop = True
        Me.rdBtnC.Text = "C"
        Me.rdBtnC.UseVisualStyleBackColor = True
        'rdBtnA
        Me.rdBtnA.AutoSize = True
        Me.rdBtnA.Location = New System.Drawing.Point(9, 31)
        Me.rdBtnA.Name = "rdBtnA"
        Me.rdBtnA.Size = New System.Drawing.Size(36, 22)
        Me.rdBtnA.TabIndex = 2
        Me.rdBtnA.TabStop = True
        Me.rdBtnA.Text = "A"
        Me.rdBtnA.UseVisualStyleBackColor = True
        'rdBtnB
        Me.rdBtnB.AutoSize = True
        Me.rdBtnB.Location = New System.Drawing.Point(9, 74)
        Me.rdBtnB.Name = "rdBtnB"
        Me.rdBtnB.Size = New System.Drawing.Size(36, 22)
        Me.rdBtnB.TabIndex = 1
        Me.rdBtnB.TabStop = True
        Me.rdBtnB.Text = "B"
        Me.rdBtnB.UseVisualStyleBackColor = True
        'Panel2
        Me.Panel2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.rdBtn2Cycle)
        Me.Panel2.Controls.Add(Me.rdBtn1Cycle)
        Me.Panel2.Enabled = False
        Me.Panel2.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(10, 117)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(174, 70)
        Me.Panel2.TabIndex = 548
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(2, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(119, 18)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "No .of Cycles :"
        'rdBtn2Cycle
        Me.rdBtn2Cycle.AutoSize = True
        Me.rdBtn2Cycle.Location = New System.Drawing.Point(83, 31)
        Me.rdBtn2Cycle.Name = "rdBtn2Cycle"
        Me.rdBtn2Cycle.Size = New System.Drawing.Size(36, 22)
        Me.rdBtn2Cycle.TabIndex = 3
        Me.rdBtn2Cycle.TabStop = True
        Me.rdBtn2Cycle.Text = "2"
        Me.rdBtn2Cycle.UseVisualStyleBackColor = True
        'rdBtn1Cycle
        Me.rdBtn1Cycle.AutoSize = True
        Me.rdBtn1Cycle.Location = New System.Drawing.Point(9, 31)
        Me.rdBtn1Cycle.Name = "rdBtn1Cycle"
        Me.rdBtn1Cycle.Size = New System.Drawing.Size(36, 22)
        Me.rdBtn1Cycle.TabIndex = 2
        Me.rdBtn1Cycle.TabStop = True
        Me.rdBtn1Cycle.Text = "1"
        Me.rdBtn1Cycle.UseVisualStyleBackColor = True
        'Panel1
        Me.Panel1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.rdBtndblBattery)
        Me.Panel1.Controls.Add(Me.rdBtnSingleBattery)
        Me.Panel1.Enabled = False
        Me.Panel1.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(10, 35)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(174, 56)
        Me.Panel1.TabIndex = 547
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(3, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 18)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Battery  :"
        'rdBtndblBattery
        Me.rdBtndblBattery.AutoSize = True
        Me.rdBtndblBattery.Location = New System.Drawing.Point(83, 33)
        Me.rdBtndblBattery.Name = "rdBtndblBattery"
        Me.rdBtndblBattery.Size = New System.Drawing.Size(77, 22)
        Me.rdBtndblBattery.TabIndex = 1
        Me.rdBtndblBattery.TabStop = True
        Me.rdBtndblBattery.Text = "Double"
        Me.rdBtndblBattery.UseVisualStyleBackColor = True
        'rdBtnSingleBattery
        Me.rdBtnSingleBattery.AutoSize = True
        Me.rdBtnSingleBattery.Location = New System.Drawing.Point(9, 33)
        Me.rdBtnSingleBattery.Name = "rdBtnSingleBattery"
        Me.rdBtnSingleBattery.Size = New System.Drawing.Size(69, 22)
        Me.rdBtnSingleBattery.TabIndex = 0
        Me.rdBtnSingleBattery.TabStop = True
        Me.rdBtnSingleBattery.Text = "Single"
        Me.rdBtnSingleBattery.UseVisualStyleBackColor = True
        'Button3
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(1159, 32)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(79, 31)
        Me.Button3.TabIndex = 546
        Me.Button3.Text = "Ok"
        Me.Button3.UseVisualStyleBackColor = False
        'TabPage3
        Me.TabPage3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.TabPage3.Controls.Add(Me.ListView5)
        Me.TabPage3.Controls.Add(Me.XpPanel2_GenPara)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1366, 690)
        Me.TabPage3.TabIndex = 5
        Me.TabPage3.Text = "Parameter Settings "
        'ListView5
        Me.ListView5.BackColor = System.Drawing.SystemColors.HighlightText
        Me.ListView5.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader20, Me.ColumnHeader21, Me.ColumnHeader22, Me.a, Me.ColumnHeader23, Me.ColumnHeader24, Me.ColumnHeader25})
        Me.ListView5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView5.FullRowSelect = True
        Me.ListView5.GridLines = True
        Me.ListView5.Location = New System.Drawing.Point(560, 6)
        Me.ListView5.Name = "ListView5"
        Me.ListView5.Size = New System.Drawing.Size(567, 512)
        Me.ListView5.TabIndex = 592
        Me.ListView5.UseCompatibleStateImageBehavior = False
        Me.ListView5.View = System.Windows.Forms.View.Details
        Me.ListView5.Visible = False
        'ColumnHeader20
        Me.ColumnHeader20.Text = "HW No"
        Me.ColumnHeader20.Width = 65
        'ColumnHeader21
        Me.ColumnHeader21.Text = "Pusher Side"
        Me.ColumnHeader21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader21.Width = 100
        'ColumnHeader22
        Me.ColumnHeader22.Text = "Coke Side"
        Me.ColumnHeader22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader22.Width = 100
        'a
        Me.a.Text = ""
        Me.a.Width = 69
        'ColumnHeader23
        Me.ColumnHeader23.Text = "HW- No "
        'ColumnHeader24
        Me.ColumnHeader24.Text = "Pusher -Side "
        Me.ColumnHeader24.Width = 76
        'ColumnHeader25
        Me.ColumnHeader25.Text = "Coke -Side"
        Me.ColumnHeader25.Width = 83
        'XpPanel2_GenPara
        Me.XpPanel2_GenPara.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpPanel2_GenPara.AnimationRate = 2
        Me.XpPanel2_GenPara.AutoScrollMargin = New System.Drawing.Size(5, 0)
        Me.XpPanel2_GenPara.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.XpPanel2_GenPara.BackColor = System.Drawing.Color.Transparent
        Me.XpPanel2_GenPara.Caption = "Parameters"
        Me.XpPanel2_GenPara.CaptionCornerType = UIComponents.CornerType.Curve
        Me.XpPanel2_GenPara.CaptionGradient.End = System.Drawing.Color.White
        Me.XpPanel2_GenPara.CaptionGradient.Start = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.XpPanel2_GenPara.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpPanel2_GenPara.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpPanel2_GenPara.Controls.Add(Me.Button7)
        Me.XpPanel2_GenPara.Controls.Add(Me.Button9)
        Me.XpPanel2_GenPara.Controls.Add(Me.TableLayoutPanel2)
        Me.XpPanel2_GenPara.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XpPanel2_GenPara.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpPanel2_GenPara.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpPanel2_GenPara.ImageItems.ImageSet = Nothing
        Me.XpPanel2_GenPara.IsFixedHeight = True
        Me.XpPanel2_GenPara.Location = New System.Drawing.Point(32, 15)
        Me.XpPanel2_GenPara.Name = "XpPanel2_GenPara"
        Me.XpPanel2_GenPara.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.XpPanel2_GenPara.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.XpPanel2_GenPara.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpPanel2_GenPara.Size = New System.Drawing.Size(260, 384)
        Me.XpPanel2_GenPara.TabIndex = 7
        Me.XpPanel2_GenPara.TextColors.Foreground = System.Drawing.Color.White
        Me.XpPanel2_GenPara.TextHighlightColors.Foreground = System.Drawing.Color.White
        Me.XpPanel2_GenPara.VertAlignment = System.Drawing.StringAlignment.Center
        Me.XpPanel2_GenPara.XPPanelStyle = UIComponents.XPPanelStyle.VistaGrayScale
        'Button7
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Button7.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(17, 302)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(230, 49)
        Me.Button7.TabIndex = 593
        Me.Button7.Text = "Clear Data From Memory "
        Me.Button7.UseVisualStyleBackColor = False
        'Button9
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Button9.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(66, 244)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(122, 34)
        Me.Button9.TabIndex = 592
        Me.Button9.Text = "Refresh"
        Me.Button9.UseVisualStyleBackColor = False
        'TableLayoutPanel2
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.txt_SWVer, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.txt_emiss, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblemissivity, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label29, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.cmbUnit, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.cmb_tCL1, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label31, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label28, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.txt_modelno, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label24, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.txt_basicrange, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label26, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label7, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.txt_inttemp, 1, 6)
        Me.TableLayoutPanel2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TableLayoutPanel2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel2.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(1, 33)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 7
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(234, 185)
        Me.TableLayoutPanel2.TabIndex = 2
        'txt_SWVer
        Me.txt_SWVer.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txt_SWVer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_SWVer.Enabled = False
        Me.txt_SWVer.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_SWVer.ForeColor = System.Drawing.Color.Black
        Me.txt_SWVer.Location = New System.Drawing.Point(120, 137)
        Me.txt_SWVer.Multiline = True
        Me.txt_SWVer.Name = "txt_SWVer"
        Me.txt_SWVer.Size = New System.Drawing.Size(93, 18)
        Me.txt_SWVer.TabIndex = 121
        'txt_emiss
        Me.txt_emiss.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txt_emiss.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_emiss.DecimalPlaces = 2
        Me.txt_emiss.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_emiss.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.txt_emiss.Location = New System.Drawing.Point(120, 4)
        Me.txt_emiss.Name = "txt_emiss"
        Me.txt_emiss.Size = New System.Drawing.Size(93, 19)
        Me.txt_emiss.TabIndex = 94
        'lblemissivity
        Me.lblemissivity.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblemissivity.AutoSize = True
        Me.lblemissivity.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblemissivity.Location = New System.Drawing.Point(4, 6)
        Me.lblemissivity.Name = "lblemissivity"
        Me.lblemissivity.Size = New System.Drawing.Size(109, 16)
        Me.lblemissivity.TabIndex = 1
        Me.lblemissivity.Text = "Emissivity"
        Me.lblemissivity.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'Label29
        Me.Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(4, 33)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(109, 16)
        Me.Label29.TabIndex = 97
        Me.Label29.Text = "Unit"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'cmbUnit
        Me.cmbUnit.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbUnit.DropDownHeight = 80
        Me.cmbUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUnit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbUnit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbUnit.FormattingEnabled = True
        Me.cmbUnit.IntegralHeight = False
        Me.cmbUnit.Items.AddRange(New Object() {"°C", "°F"})
        Me.cmbUnit.Location = New System.Drawing.Point(117, 28)
        Me.cmbUnit.Margin = New System.Windows.Forms.Padding(0)
        Me.cmbUnit.Name = "cmbUnit"
        Me.cmbUnit.Size = New System.Drawing.Size(93, 24)
        Me.cmbUnit.TabIndex = 0
        'cmb_tCL1
        Me.cmb_tCL1.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmb_tCL1.DropDownHeight = 80
        Me.cmb_tCL1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_tCL1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb_tCL1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_tCL1.FormattingEnabled = True
        Me.cmb_tCL1.IntegralHeight = False
        Me.cmb_tCL1.Location = New System.Drawing.Point(117, 55)
        Me.cmb_tCL1.Margin = New System.Windows.Forms.Padding(0)
        Me.cmb_tCL1.Name = "cmb_tCL1"
        Me.cmb_tCL1.Size = New System.Drawing.Size(93, 24)
        Me.cmb_tCL1.TabIndex = 112
        'Label31
        Me.Label31.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(4, 55)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(109, 26)
        Me.Label31.TabIndex = 111
        Me.Label31.Text = "Clear Time (tCL)"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'Label28
        Me.Label28.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(4, 86)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(109, 16)
        Me.Label28.TabIndex = 108
        Me.Label28.Text = "Model"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'txt_modelno
        Me.txt_modelno.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txt_modelno.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_modelno.Enabled = False
        Me.txt_modelno.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_modelno.ForeColor = System.Drawing.Color.Black
        Me.txt_modelno.Location = New System.Drawing.Point(120, 85)
        Me.txt_modelno.Multiline = True
        Me.txt_modelno.Name = "txt_modelno"
        Me.txt_modelno.Size = New System.Drawing.Size(93, 19)
        Me.txt_modelno.TabIndex = 116
        'Label24
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(4, 112)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(109, 16)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "Basic range"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'txt_basicrange
        Me.txt_basicrange.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txt_basicrange.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_basicrange.Enabled = False
        Me.txt_basicrange.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_basicrange.ForeColor = System.Drawing.Color.Black
        Me.txt_basicrange.Location = New System.Drawing.Point(120, 111)
        Me.txt_basicrange.Multiline = True
        Me.txt_basicrange.Name = "txt_basicrange"
        Me.txt_basicrange.Size = New System.Drawing.Size(93, 18)
        Me.txt_basicrange.TabIndex = 117
        'Label26
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(4, 139)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(109, 16)
        Me.Label26.TabIndex = 6
        Me.Label26.Text = "FW Version"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'Label7
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(4, 161)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(109, 18)
        Me.Label7.TabIndex = 114
        Me.Label7.Text = "Internal Temp"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'txt_inttemp
        Me.txt_inttemp.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txt_inttemp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_inttemp.Enabled = False
        Me.txt_inttemp.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_inttemp.ForeColor = System.Drawing.Color.Black
        Me.txt_inttemp.Location = New System.Drawing.Point(120, 164)
        Me.txt_inttemp.Multiline = True
        Me.txt_inttemp.Name = "txt_inttemp"
        Me.txt_inttemp.Size = New System.Drawing.Size(93, 15)
        Me.txt_inttemp.TabIndex = 120
        'bw1
        Me.bw1.WorkerReportsProgress = True
        Me.bw1.WorkerSupportsCancellation = True
        'TableLayoutPanel13
        Me.TableLayoutPanel13.AutoScroll = True
        Me.TableLayoutPanel13.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel13.ColumnCount = 2
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 58.03571!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 41.96429!))
        Me.TableLayoutPanel13.Controls.Add(Me.Label77, 0, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.cmbAdd1, 1, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Label78, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.cmbPortNames, 1, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.btnConnectNew, 1, 2)
        Me.TableLayoutPanel13.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TableLayoutPanel13.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(3, 9)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 3
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(225, 84)
        Me.TableLayoutPanel13.TabIndex = 587
        'Label77
        Me.Label77.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Tahoma", 8.5!)
        Me.Label77.Location = New System.Drawing.Point(4, 26)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(122, 14)
        Me.Label77.TabIndex = 110
        Me.Label77.Text = "Com-Port"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'cmbAdd1
        Me.cmbAdd1.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbAdd1.DropDownHeight = 80
        Me.cmbAdd1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAdd1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbAdd1.Font = New System.Drawing.Font("Tahoma", 8.5!)
        Me.cmbAdd1.FormattingEnabled = True
        Me.cmbAdd1.IntegralHeight = False
        Me.cmbAdd1.Items.AddRange(New Object() {"4 -20 mA", "0 -20 mA", "0 -10 V"})
        Me.cmbAdd1.Location = New System.Drawing.Point(130, 1)
        Me.cmbAdd1.Margin = New System.Windows.Forms.Padding(0)
        Me.cmbAdd1.Name = "cmbAdd1"
        Me.cmbAdd1.Size = New System.Drawing.Size(94, 21)
        Me.cmbAdd1.TabIndex = 1
        'Label78
        Me.Label78.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Tahoma", 8.5!)
        Me.Label78.Location = New System.Drawing.Point(4, 4)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(122, 14)
        Me.Label78.TabIndex = 1
        Me.Label78.Text = "Address"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'cmbPortNames
        Me.cmbPortNames.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbPortNames.DropDownHeight = 80
        Me.cmbPortNames.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPortNames.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbPortNames.Font = New System.Drawing.Font("Tahoma", 8.5!)
        Me.cmbPortNames.FormattingEnabled = True
        Me.cmbPortNames.IntegralHeight = False
        Me.cmbPortNames.Location = New System.Drawing.Point(130, 23)
        Me.cmbPortNames.Margin = New System.Windows.Forms.Padding(0)
        Me.cmbPortNames.Name = "cmbPortNames"
        Me.cmbPortNames.Size = New System.Drawing.Size(94, 21)
        Me.cmbPortNames.TabIndex = 0
        'btnConnectNew
        Me.btnConnectNew.BackColor = System.Drawing.Color.Teal
        Me.btnConnectNew.ForeColor = System.Drawing.Color.White
        Me.btnConnectNew.Location = New System.Drawing.Point(133, 48)
        Me.btnConnectNew.Name = "btnConnectNew"
        Me.btnConnectNew.Size = New System.Drawing.Size(88, 32)
        Me.btnConnectNew.TabIndex = 111
        Me.btnConnectNew.Text = "Connect "
        Me.btnConnectNew.UseVisualStyleBackColor = False
        'Panel7
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.TableLayoutPanel13)
        Me.Panel7.Location = New System.Drawing.Point(550, 250)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(261, 110)
        Me.Panel7.TabIndex = 568
        'frmCokeOven
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1370, 749)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCokeOven"
        Me.Text = "Coke Oven Temperature Measurment "
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.XpPanelListView2.ResumeLayout(False)
        Me.XpPanelListView3.ResumeLayout(False)
        Me.XpPanelListView4.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.XpPanel2.ResumeLayout(False)
        Me.XpPanel1.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.XpPanel2_GenPara.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.txt_emiss, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel13.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
