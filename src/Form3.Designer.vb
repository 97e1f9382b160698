Partial Class Form3
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.coke_ch9 = New System.Windows.Forms.CheckBox
        Me.coke_ch8 = New System.Windows.Forms.CheckBox
        Me.coke_ch7 = New System.Windows.Forms.CheckBox
        Me.coke_ch6 = New System.Windows.Forms.CheckBox
        Me.coke_ch5 = New System.Windows.Forms.CheckBox
        Me.coke_ch4 = New System.Windows.Forms.CheckBox
        Me.coke_ch3 = New System.Windows.Forms.CheckBox
        Me.coke_ch2 = New System.Windows.Forms.CheckBox
        Me.coke_ch1 = New System.Windows.Forms.CheckBox
        Me.XPPanel_MainGroup = New UIComponents.XPPanelGroup
        Me.XpPanel6_communication = New UIComponents.XPPanel(222)
        Me.ramp_ch36 = New System.Windows.Forms.CheckBox
        Me.ramp_ch35 = New System.Windows.Forms.CheckBox
        Me.ramp_ch34 = New System.Windows.Forms.CheckBox
        Me.ramp_ch33 = New System.Windows.Forms.CheckBox
        Me.ramp_ch32 = New System.Windows.Forms.CheckBox
        Me.ramp_ch30 = New System.Windows.Forms.CheckBox
        Me.ramp_ch31 = New System.Windows.Forms.CheckBox
        Me.ramp_ch20 = New System.Windows.Forms.CheckBox
        Me.ramp_ch29 = New System.Windows.Forms.CheckBox
        Me.ramp_ch28 = New System.Windows.Forms.CheckBox
        Me.ramp_ch24 = New System.Windows.Forms.CheckBox
        Me.ramp_ch25 = New System.Windows.Forms.CheckBox
        Me.ramp_ch12 = New System.Windows.Forms.CheckBox
        Me.ramp_ch27 = New System.Windows.Forms.CheckBox
        Me.ramp_ch23 = New System.Windows.Forms.CheckBox
        Me.ramp_ch26 = New System.Windows.Forms.CheckBox
        Me.ramp_ch22 = New System.Windows.Forms.CheckBox
        Me.ramp_ch6 = New System.Windows.Forms.CheckBox
        Me.ramp_ch21 = New System.Windows.Forms.CheckBox
        Me.ramp_ch13 = New System.Windows.Forms.CheckBox
        Me.ramp_ch11 = New System.Windows.Forms.CheckBox
        Me.ramp_ch19 = New System.Windows.Forms.CheckBox
        Me.ramp_ch5 = New System.Windows.Forms.CheckBox
        Me.ramp_ch18 = New System.Windows.Forms.CheckBox
        Me.ramp_ch10 = New System.Windows.Forms.CheckBox
        Me.ramp_ch17 = New System.Windows.Forms.CheckBox
        Me.ramp_ch4 = New System.Windows.Forms.CheckBox
        Me.ramp_ch9 = New System.Windows.Forms.CheckBox
        Me.ramp_ch3 = New System.Windows.Forms.CheckBox
        Me.ramp_ch8 = New System.Windows.Forms.CheckBox
        Me.ramp_ch7 = New System.Windows.Forms.CheckBox
        Me.ramp_ch2 = New System.Windows.Forms.CheckBox
        Me.ramp_ch1 = New System.Windows.Forms.CheckBox
        Me.ramp_ch16 = New System.Windows.Forms.CheckBox
        Me.ramp_ch15 = New System.Windows.Forms.CheckBox
        Me.ramp_ch14 = New System.Windows.Forms.CheckBox
        Me.XpPanel5_info = New UIComponents.XPPanel(219)
        Me.mc_ch36 = New System.Windows.Forms.CheckBox
        Me.mc_ch35 = New System.Windows.Forms.CheckBox
        Me.mc_ch34 = New System.Windows.Forms.CheckBox
        Me.mc_ch33 = New System.Windows.Forms.CheckBox
        Me.mc_ch32 = New System.Windows.Forms.CheckBox
        Me.mc_ch25 = New System.Windows.Forms.CheckBox
        Me.mc_ch20 = New System.Windows.Forms.CheckBox
        Me.mc_ch31 = New System.Windows.Forms.CheckBox
        Me.mc_ch24 = New System.Windows.Forms.CheckBox
        Me.mc_ch30 = New System.Windows.Forms.CheckBox
        Me.mc_ch29 = New System.Windows.Forms.CheckBox
        Me.mc_ch23 = New System.Windows.Forms.CheckBox
        Me.mc_ch28 = New System.Windows.Forms.CheckBox
        Me.mc_ch12 = New System.Windows.Forms.CheckBox
        Me.mc_ch27 = New System.Windows.Forms.CheckBox
        Me.mc_ch22 = New System.Windows.Forms.CheckBox
        Me.mc_ch26 = New System.Windows.Forms.CheckBox
        Me.mc_ch15 = New System.Windows.Forms.CheckBox
        Me.mc_ch21 = New System.Windows.Forms.CheckBox
        Me.mc_ch14 = New System.Windows.Forms.CheckBox
        Me.mc_ch19 = New System.Windows.Forms.CheckBox
        Me.mc_ch11 = New System.Windows.Forms.CheckBox
        Me.mc_ch13 = New System.Windows.Forms.CheckBox
        Me.mc_ch10 = New System.Windows.Forms.CheckBox
        Me.mc_ch18 = New System.Windows.Forms.CheckBox
        Me.mc_ch9 = New System.Windows.Forms.CheckBox
        Me.mc_ch17 = New System.Windows.Forms.CheckBox
        Me.mc_ch8 = New System.Windows.Forms.CheckBox
        Me.mc_ch7 = New System.Windows.Forms.CheckBox
        Me.mc_ch6 = New System.Windows.Forms.CheckBox
        Me.mc_ch4 = New System.Windows.Forms.CheckBox
        Me.mc_ch5 = New System.Windows.Forms.CheckBox
        Me.mc_ch1 = New System.Windows.Forms.CheckBox
        Me.mc_ch2 = New System.Windows.Forms.CheckBox
        Me.mc_ch3 = New System.Windows.Forms.CheckBox
        Me.mc_ch16 = New System.Windows.Forms.CheckBox
        Me.XpPanel2_GenPara = New UIComponents.XPPanel(228)
        Me.coke_ch36 = New System.Windows.Forms.CheckBox
        Me.coke_ch31 = New System.Windows.Forms.CheckBox
        Me.coke_ch35 = New System.Windows.Forms.CheckBox
        Me.coke_ch24 = New System.Windows.Forms.CheckBox
        Me.coke_ch34 = New System.Windows.Forms.CheckBox
        Me.coke_ch30 = New System.Windows.Forms.CheckBox
        Me.coke_ch33 = New System.Windows.Forms.CheckBox
        Me.coke_ch32 = New System.Windows.Forms.CheckBox
        Me.coke_ch19 = New System.Windows.Forms.CheckBox
        Me.coke_ch29 = New System.Windows.Forms.CheckBox
        Me.coke_ch23 = New System.Windows.Forms.CheckBox
        Me.coke_ch28 = New System.Windows.Forms.CheckBox
        Me.coke_ch12 = New System.Windows.Forms.CheckBox
        Me.coke_ch27 = New System.Windows.Forms.CheckBox
        Me.coke_ch22 = New System.Windows.Forms.CheckBox
        Me.coke_ch26 = New System.Windows.Forms.CheckBox
        Me.coke_ch25 = New System.Windows.Forms.CheckBox
        Me.coke_ch18 = New System.Windows.Forms.CheckBox
        Me.coke_ch21 = New System.Windows.Forms.CheckBox
        Me.txt_emissAnalog = New System.Windows.Forms.NumericUpDown
        Me.coke_ch20 = New System.Windows.Forms.CheckBox
        Me.coke_ch17 = New System.Windows.Forms.CheckBox
        Me.coke_ch11 = New System.Windows.Forms.CheckBox
        Me.coke_ch16 = New System.Windows.Forms.CheckBox
        Me.rdAnalogEM = New System.Windows.Forms.RadioButton
        Me.coke_ch15 = New System.Windows.Forms.CheckBox
        Me.coke_ch10 = New System.Windows.Forms.CheckBox
        Me.coke_ch14 = New System.Windows.Forms.CheckBox
        Me.coke_ch13 = New System.Windows.Forms.CheckBox
        Me.rdSWEmis = New System.Windows.Forms.RadioButton
        Me.Label46 = New System.Windows.Forms.Label
        Me.XpPanel1_Temp = New UIComponents.XPPanel(695)
        Me.lblDefSeq = New System.Windows.Forms.Label
        Me.btnClear10 = New System.Windows.Forms.Button
        Me.btnNew10 = New System.Windows.Forms.Button
        Me.btnClear9 = New System.Windows.Forms.Button
        Me.btnNew9 = New System.Windows.Forms.Button
        Me.btnClear8 = New System.Windows.Forms.Button
        Me.btnNew8 = New System.Windows.Forms.Button
        Me.btnClear7 = New System.Windows.Forms.Button
        Me.btnNew7 = New System.Windows.Forms.Button
        Me.btnClear6 = New System.Windows.Forms.Button
        Me.btnNew6 = New System.Windows.Forms.Button
        Me.btnClear5 = New System.Windows.Forms.Button
        Me.btnNew5 = New System.Windows.Forms.Button
        Me.btnClear4 = New System.Windows.Forms.Button
        Me.btnNew4 = New System.Windows.Forms.Button
        Me.btnClear3 = New System.Windows.Forms.Button
        Me.btnNew3 = New System.Windows.Forms.Button
        Me.btnClear2 = New System.Windows.Forms.Button
        Me.btnNew2 = New System.Windows.Forms.Button
        Me.btnClear1 = New System.Windows.Forms.Button
        Me.btnNew1 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.btnLoad10 = New System.Windows.Forms.Button
        Me.btnLoad9 = New System.Windows.Forms.Button
        Me.btnLoad8 = New System.Windows.Forms.Button
        Me.btnLoad7 = New System.Windows.Forms.Button
        Me.btnLoad6 = New System.Windows.Forms.Button
        Me.btnLoad5 = New System.Windows.Forms.Button
        Me.btnLoad4 = New System.Windows.Forms.Button
        Me.btnLoad3 = New System.Windows.Forms.Button
        Me.btnLoad2 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtseq10 = New System.Windows.Forms.TextBox
        Me.txtseq9 = New System.Windows.Forms.TextBox
        Me.txtseq8 = New System.Windows.Forms.TextBox
        Me.txtseq7 = New System.Windows.Forms.TextBox
        Me.txtseq6 = New System.Windows.Forms.TextBox
        Me.txtseq5 = New System.Windows.Forms.TextBox
        Me.txtseq4 = New System.Windows.Forms.TextBox
        Me.txtseq3 = New System.Windows.Forms.TextBox
        Me.txtseq2 = New System.Windows.Forms.TextBox
        Me.txtseq1 = New System.Windows.Forms.TextBox
        Me.btnLoad1 = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        CType(Me.XPPanel_MainGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XPPanel_MainGroup.SuspendLayout()
        Me.XpPanel6_communication.SuspendLayout()
        Me.XpPanel5_info.SuspendLayout()
        Me.XpPanel2_GenPara.SuspendLayout()
        CType(Me.txt_emissAnalog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XpPanel1_Temp.SuspendLayout()
        Me.SuspendLayout()
        '
        'coke_ch9
        '
        Me.coke_ch9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch9.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch9.Location = New System.Drawing.Point(114, 73)
        Me.coke_ch9.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch9.Name = "coke_ch9"
        Me.coke_ch9.Size = New System.Drawing.Size(51, 21)
        Me.coke_ch9.TabIndex = 8
        Me.coke_ch9.Text = "9"
        Me.coke_ch9.UseVisualStyleBackColor = True
        '
        'coke_ch8
        '
        Me.coke_ch8.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch8.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch8.Location = New System.Drawing.Point(67, 73)
        Me.coke_ch8.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch8.Name = "coke_ch8"
        Me.coke_ch8.Size = New System.Drawing.Size(47, 21)
        Me.coke_ch8.TabIndex = 7
        Me.coke_ch8.Text = "8"
        Me.coke_ch8.UseVisualStyleBackColor = True
        '
        'coke_ch7
        '
        Me.coke_ch7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch7.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch7.Location = New System.Drawing.Point(14, 73)
        Me.coke_ch7.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch7.Name = "coke_ch7"
        Me.coke_ch7.Size = New System.Drawing.Size(45, 20)
        Me.coke_ch7.TabIndex = 6
        Me.coke_ch7.Text = "7"
        Me.coke_ch7.UseVisualStyleBackColor = True
        '
        'coke_ch6
        '
        Me.coke_ch6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch6.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch6.Location = New System.Drawing.Point(256, 42)
        Me.coke_ch6.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch6.Name = "coke_ch6"
        Me.coke_ch6.Size = New System.Drawing.Size(52, 21)
        Me.coke_ch6.TabIndex = 5
        Me.coke_ch6.Text = "6"
        Me.coke_ch6.UseVisualStyleBackColor = True
        '
        'coke_ch5
        '
        Me.coke_ch5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch5.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch5.Location = New System.Drawing.Point(205, 42)
        Me.coke_ch5.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch5.Name = "coke_ch5"
        Me.coke_ch5.Size = New System.Drawing.Size(45, 20)
        Me.coke_ch5.TabIndex = 2
        Me.coke_ch5.Text = "5"
        Me.coke_ch5.UseVisualStyleBackColor = True
        '
        'coke_ch4
        '
        Me.coke_ch4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch4.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch4.Location = New System.Drawing.Point(161, 42)
        Me.coke_ch4.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch4.Name = "coke_ch4"
        Me.coke_ch4.Size = New System.Drawing.Size(48, 21)
        Me.coke_ch4.TabIndex = 4
        Me.coke_ch4.Text = "4"
        Me.coke_ch4.UseVisualStyleBackColor = True
        '
        'coke_ch3
        '
        Me.coke_ch3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch3.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch3.Location = New System.Drawing.Point(114, 42)
        Me.coke_ch3.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch3.Name = "coke_ch3"
        Me.coke_ch3.Size = New System.Drawing.Size(51, 21)
        Me.coke_ch3.TabIndex = 3
        Me.coke_ch3.Text = "3"
        Me.coke_ch3.UseVisualStyleBackColor = True
        '
        'coke_ch2
        '
        Me.coke_ch2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch2.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch2.Location = New System.Drawing.Point(67, 42)
        Me.coke_ch2.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch2.Name = "coke_ch2"
        Me.coke_ch2.Size = New System.Drawing.Size(47, 21)
        Me.coke_ch2.TabIndex = 2
        Me.coke_ch2.Text = "2"
        Me.coke_ch2.UseVisualStyleBackColor = True
        '
        'coke_ch1
        '
        Me.coke_ch1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch1.Location = New System.Drawing.Point(14, 42)
        Me.coke_ch1.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch1.Name = "coke_ch1"
        Me.coke_ch1.Size = New System.Drawing.Size(45, 20)
        Me.coke_ch1.TabIndex = 1
        Me.coke_ch1.Text = "1"
        Me.coke_ch1.UseVisualStyleBackColor = True
        '
        'XPPanel_MainGroup
        '
        Me.XPPanel_MainGroup.AutoScroll = True
        Me.XPPanel_MainGroup.BackColor = System.Drawing.Color.Transparent
        Me.XPPanel_MainGroup.Controls.Add(Me.XpPanel6_communication)
        Me.XPPanel_MainGroup.Controls.Add(Me.XpPanel5_info)
        Me.XPPanel_MainGroup.Controls.Add(Me.XpPanel2_GenPara)
        Me.XPPanel_MainGroup.Location = New System.Drawing.Point(1, 2)
        Me.XPPanel_MainGroup.Name = "XPPanel_MainGroup"
        Me.XPPanel_MainGroup.PanelGradient = CType(resources.GetObject("XPPanel_MainGroup.PanelGradient"), UIComponents.GradientColor)
        Me.XPPanel_MainGroup.Size = New System.Drawing.Size(325, 698)
        Me.XPPanel_MainGroup.TabIndex = 2
        '
        'XpPanel6_communication
        '
        Me.XpPanel6_communication.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpPanel6_communication.AnimationRate = 2
        Me.XpPanel6_communication.BackColor = System.Drawing.Color.Transparent
        Me.XpPanel6_communication.Caption = "Ramp Side"
        Me.XpPanel6_communication.CaptionCornerType = CType((UIComponents.CornerType.TopLeft Or UIComponents.CornerType.TopRight), UIComponents.CornerType)
        Me.XpPanel6_communication.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpPanel6_communication.CaptionGradient.Start = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.XpPanel6_communication.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpPanel6_communication.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch36)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch35)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch34)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch33)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch32)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch30)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch31)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch20)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch29)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch28)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch24)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch25)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch12)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch27)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch23)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch26)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch22)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch6)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch21)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch13)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch11)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch19)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch5)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch18)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch10)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch17)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch4)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch9)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch3)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch8)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch7)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch2)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch1)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch16)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch15)
        Me.XpPanel6_communication.Controls.Add(Me.ramp_ch14)
        Me.XpPanel6_communication.Font = CType(New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold), System.Drawing.Font)
        Me.XpPanel6_communication.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpPanel6_communication.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpPanel6_communication.ImageItems.ImageSet = Nothing
        Me.XpPanel6_communication.Location = New System.Drawing.Point(8, 285)
        Me.XpPanel6_communication.Name = "XpPanel6_communication"
        Me.XpPanel6_communication.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.XpPanel6_communication.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.XpPanel6_communication.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.XpPanel6_communication.PanelState = UIComponents.XPPanelState.Collapsed
        Me.XpPanel6_communication.Size = New System.Drawing.Size(309, 33)
        Me.XpPanel6_communication.TabIndex = 300
        Me.XpPanel6_communication.TextColors.Foreground = System.Drawing.Color.White
        Me.XpPanel6_communication.TextHighlightColors.Foreground = System.Drawing.Color.White
        Me.XpPanel6_communication.VertAlignment = System.Drawing.StringAlignment.Center
        Me.XpPanel6_communication.XPPanelStyle = UIComponents.XPPanelStyle.Custom
        '
        'ramp_ch36
        '
        Me.ramp_ch36.AutoSize = True
        Me.ramp_ch36.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch36.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch36.Location = New System.Drawing.Point(261, 197)
        Me.ramp_ch36.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch36.Name = "ramp_ch36"
        Me.ramp_ch36.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch36.TabIndex = 26
        Me.ramp_ch36.Text = "36"
        Me.ramp_ch36.UseVisualStyleBackColor = True
        '
        'ramp_ch35
        '
        Me.ramp_ch35.AutoSize = True
        Me.ramp_ch35.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch35.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch35.Location = New System.Drawing.Point(205, 197)
        Me.ramp_ch35.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch35.Name = "ramp_ch35"
        Me.ramp_ch35.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch35.TabIndex = 25
        Me.ramp_ch35.Text = "35"
        Me.ramp_ch35.UseVisualStyleBackColor = True
        '
        'ramp_ch34
        '
        Me.ramp_ch34.AutoSize = True
        Me.ramp_ch34.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch34.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch34.Location = New System.Drawing.Point(161, 197)
        Me.ramp_ch34.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch34.Name = "ramp_ch34"
        Me.ramp_ch34.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch34.TabIndex = 24
        Me.ramp_ch34.Text = "34"
        Me.ramp_ch34.UseVisualStyleBackColor = True
        '
        'ramp_ch33
        '
        Me.ramp_ch33.AutoSize = True
        Me.ramp_ch33.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch33.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch33.Location = New System.Drawing.Point(114, 197)
        Me.ramp_ch33.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch33.Name = "ramp_ch33"
        Me.ramp_ch33.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch33.TabIndex = 23
        Me.ramp_ch33.Text = "33"
        Me.ramp_ch33.UseVisualStyleBackColor = True
        '
        'ramp_ch32
        '
        Me.ramp_ch32.AutoSize = True
        Me.ramp_ch32.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch32.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch32.Location = New System.Drawing.Point(67, 197)
        Me.ramp_ch32.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch32.Name = "ramp_ch32"
        Me.ramp_ch32.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch32.TabIndex = 15
        Me.ramp_ch32.Text = "32"
        Me.ramp_ch32.UseVisualStyleBackColor = True
        '
        'ramp_ch30
        '
        Me.ramp_ch30.AutoSize = True
        Me.ramp_ch30.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch30.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch30.Location = New System.Drawing.Point(261, 166)
        Me.ramp_ch30.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch30.Name = "ramp_ch30"
        Me.ramp_ch30.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch30.TabIndex = 21
        Me.ramp_ch30.Text = "30"
        Me.ramp_ch30.UseVisualStyleBackColor = True
        '
        'ramp_ch31
        '
        Me.ramp_ch31.AutoSize = True
        Me.ramp_ch31.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch31.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch31.Location = New System.Drawing.Point(14, 197)
        Me.ramp_ch31.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch31.Name = "ramp_ch31"
        Me.ramp_ch31.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch31.TabIndex = 14
        Me.ramp_ch31.Text = "31"
        Me.ramp_ch31.UseVisualStyleBackColor = True
        '
        'ramp_ch20
        '
        Me.ramp_ch20.AutoSize = True
        Me.ramp_ch20.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch20.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch20.Location = New System.Drawing.Point(67, 135)
        Me.ramp_ch20.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch20.Name = "ramp_ch20"
        Me.ramp_ch20.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch20.TabIndex = 17
        Me.ramp_ch20.Text = "20"
        Me.ramp_ch20.UseVisualStyleBackColor = True
        '
        'ramp_ch29
        '
        Me.ramp_ch29.AutoSize = True
        Me.ramp_ch29.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch29.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch29.Location = New System.Drawing.Point(205, 166)
        Me.ramp_ch29.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch29.Name = "ramp_ch29"
        Me.ramp_ch29.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch29.TabIndex = 20
        Me.ramp_ch29.Text = "29"
        Me.ramp_ch29.UseVisualStyleBackColor = True
        '
        'ramp_ch28
        '
        Me.ramp_ch28.AutoSize = True
        Me.ramp_ch28.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch28.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch28.Location = New System.Drawing.Point(161, 166)
        Me.ramp_ch28.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch28.Name = "ramp_ch28"
        Me.ramp_ch28.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch28.TabIndex = 19
        Me.ramp_ch28.Text = "28"
        Me.ramp_ch28.UseVisualStyleBackColor = True
        '
        'ramp_ch24
        '
        Me.ramp_ch24.AutoSize = True
        Me.ramp_ch24.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch24.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch24.Location = New System.Drawing.Point(261, 135)
        Me.ramp_ch24.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch24.Name = "ramp_ch24"
        Me.ramp_ch24.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch24.TabIndex = 20
        Me.ramp_ch24.Text = "24"
        Me.ramp_ch24.UseVisualStyleBackColor = True
        '
        'ramp_ch25
        '
        Me.ramp_ch25.AutoSize = True
        Me.ramp_ch25.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch25.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch25.Location = New System.Drawing.Point(14, 166)
        Me.ramp_ch25.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch25.Name = "ramp_ch25"
        Me.ramp_ch25.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch25.TabIndex = 16
        Me.ramp_ch25.Text = "25"
        Me.ramp_ch25.UseVisualStyleBackColor = True
        '
        'ramp_ch12
        '
        Me.ramp_ch12.AutoSize = True
        Me.ramp_ch12.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch12.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch12.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch12.Location = New System.Drawing.Point(261, 73)
        Me.ramp_ch12.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch12.Name = "ramp_ch12"
        Me.ramp_ch12.Size = New System.Drawing.Size(51, 21)
        Me.ramp_ch12.TabIndex = 21
        Me.ramp_ch12.Text = "12"
        Me.ramp_ch12.UseVisualStyleBackColor = True
        '
        'ramp_ch27
        '
        Me.ramp_ch27.AutoSize = True
        Me.ramp_ch27.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch27.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch27.Location = New System.Drawing.Point(114, 166)
        Me.ramp_ch27.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch27.Name = "ramp_ch27"
        Me.ramp_ch27.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch27.TabIndex = 18
        Me.ramp_ch27.Text = "27"
        Me.ramp_ch27.UseVisualStyleBackColor = True
        '
        'ramp_ch23
        '
        Me.ramp_ch23.AutoSize = True
        Me.ramp_ch23.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch23.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch23.Location = New System.Drawing.Point(205, 135)
        Me.ramp_ch23.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch23.Name = "ramp_ch23"
        Me.ramp_ch23.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch23.TabIndex = 19
        Me.ramp_ch23.Text = "23"
        Me.ramp_ch23.UseVisualStyleBackColor = True
        '
        'ramp_ch26
        '
        Me.ramp_ch26.AutoSize = True
        Me.ramp_ch26.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch26.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch26.Location = New System.Drawing.Point(67, 166)
        Me.ramp_ch26.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch26.Name = "ramp_ch26"
        Me.ramp_ch26.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch26.TabIndex = 17
        Me.ramp_ch26.Text = "26"
        Me.ramp_ch26.UseVisualStyleBackColor = True
        '
        'ramp_ch22
        '
        Me.ramp_ch22.AutoSize = True
        Me.ramp_ch22.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch22.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch22.Location = New System.Drawing.Point(161, 135)
        Me.ramp_ch22.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch22.Name = "ramp_ch22"
        Me.ramp_ch22.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch22.TabIndex = 18
        Me.ramp_ch22.Text = "22"
        Me.ramp_ch22.UseVisualStyleBackColor = True
        '
        'ramp_ch6
        '
        Me.ramp_ch6.AutoSize = True
        Me.ramp_ch6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch6.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch6.Location = New System.Drawing.Point(261, 42)
        Me.ramp_ch6.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch6.Name = "ramp_ch6"
        Me.ramp_ch6.Size = New System.Drawing.Size(42, 21)
        Me.ramp_ch6.TabIndex = 11
        Me.ramp_ch6.Text = "6"
        Me.ramp_ch6.UseVisualStyleBackColor = True
        '
        'ramp_ch21
        '
        Me.ramp_ch21.AutoSize = True
        Me.ramp_ch21.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch21.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch21.Location = New System.Drawing.Point(114, 135)
        Me.ramp_ch21.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch21.Name = "ramp_ch21"
        Me.ramp_ch21.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch21.TabIndex = 16
        Me.ramp_ch21.Text = "21"
        Me.ramp_ch21.UseVisualStyleBackColor = True
        '
        'ramp_ch13
        '
        Me.ramp_ch13.AutoSize = True
        Me.ramp_ch13.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch13.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch13.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch13.Location = New System.Drawing.Point(14, 104)
        Me.ramp_ch13.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch13.Name = "ramp_ch13"
        Me.ramp_ch13.Size = New System.Drawing.Size(51, 21)
        Me.ramp_ch13.TabIndex = 19
        Me.ramp_ch13.Text = "13"
        Me.ramp_ch13.UseVisualStyleBackColor = True
        '
        'ramp_ch11
        '
        Me.ramp_ch11.AutoSize = True
        Me.ramp_ch11.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch11.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch11.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch11.Location = New System.Drawing.Point(205, 73)
        Me.ramp_ch11.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch11.Name = "ramp_ch11"
        Me.ramp_ch11.Size = New System.Drawing.Size(51, 21)
        Me.ramp_ch11.TabIndex = 20
        Me.ramp_ch11.Text = "11"
        Me.ramp_ch11.UseVisualStyleBackColor = True
        '
        'ramp_ch19
        '
        Me.ramp_ch19.AutoSize = True
        Me.ramp_ch19.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch19.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch19.Location = New System.Drawing.Point(14, 135)
        Me.ramp_ch19.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch19.Name = "ramp_ch19"
        Me.ramp_ch19.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch19.TabIndex = 18
        Me.ramp_ch19.Text = "19"
        Me.ramp_ch19.UseVisualStyleBackColor = True
        '
        'ramp_ch5
        '
        Me.ramp_ch5.AutoSize = True
        Me.ramp_ch5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch5.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch5.Location = New System.Drawing.Point(205, 42)
        Me.ramp_ch5.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch5.Name = "ramp_ch5"
        Me.ramp_ch5.Size = New System.Drawing.Size(42, 21)
        Me.ramp_ch5.TabIndex = 7
        Me.ramp_ch5.Text = "5"
        Me.ramp_ch5.UseVisualStyleBackColor = True
        '
        'ramp_ch18
        '
        Me.ramp_ch18.AutoSize = True
        Me.ramp_ch18.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch18.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch18.Location = New System.Drawing.Point(261, 104)
        Me.ramp_ch18.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch18.Name = "ramp_ch18"
        Me.ramp_ch18.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch18.TabIndex = 17
        Me.ramp_ch18.Text = "18"
        Me.ramp_ch18.UseVisualStyleBackColor = True
        '
        'ramp_ch10
        '
        Me.ramp_ch10.AutoSize = True
        Me.ramp_ch10.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch10.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch10.Location = New System.Drawing.Point(161, 73)
        Me.ramp_ch10.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch10.Name = "ramp_ch10"
        Me.ramp_ch10.Size = New System.Drawing.Size(51, 21)
        Me.ramp_ch10.TabIndex = 19
        Me.ramp_ch10.Text = "10"
        Me.ramp_ch10.UseVisualStyleBackColor = True
        '
        'ramp_ch17
        '
        Me.ramp_ch17.AutoSize = True
        Me.ramp_ch17.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch17.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch17.Location = New System.Drawing.Point(205, 104)
        Me.ramp_ch17.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch17.Name = "ramp_ch17"
        Me.ramp_ch17.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch17.TabIndex = 16
        Me.ramp_ch17.Text = "17"
        Me.ramp_ch17.UseVisualStyleBackColor = True
        '
        'ramp_ch4
        '
        Me.ramp_ch4.AutoSize = True
        Me.ramp_ch4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch4.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch4.Location = New System.Drawing.Point(161, 42)
        Me.ramp_ch4.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch4.Name = "ramp_ch4"
        Me.ramp_ch4.Size = New System.Drawing.Size(42, 21)
        Me.ramp_ch4.TabIndex = 10
        Me.ramp_ch4.Text = "4"
        Me.ramp_ch4.UseVisualStyleBackColor = True
        '
        'ramp_ch9
        '
        Me.ramp_ch9.AutoSize = True
        Me.ramp_ch9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch9.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch9.Location = New System.Drawing.Point(114, 73)
        Me.ramp_ch9.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch9.Name = "ramp_ch9"
        Me.ramp_ch9.Size = New System.Drawing.Size(42, 21)
        Me.ramp_ch9.TabIndex = 18
        Me.ramp_ch9.Text = "9"
        Me.ramp_ch9.UseVisualStyleBackColor = True
        '
        'ramp_ch3
        '
        Me.ramp_ch3.AutoSize = True
        Me.ramp_ch3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch3.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch3.Location = New System.Drawing.Point(114, 42)
        Me.ramp_ch3.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch3.Name = "ramp_ch3"
        Me.ramp_ch3.Size = New System.Drawing.Size(42, 21)
        Me.ramp_ch3.TabIndex = 9
        Me.ramp_ch3.Text = "3"
        Me.ramp_ch3.UseVisualStyleBackColor = True
        '
        'ramp_ch8
        '
        Me.ramp_ch8.AutoSize = True
        Me.ramp_ch8.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch8.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch8.Location = New System.Drawing.Point(67, 73)
        Me.ramp_ch8.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch8.Name = "ramp_ch8"
        Me.ramp_ch8.Size = New System.Drawing.Size(42, 21)
        Me.ramp_ch8.TabIndex = 17
        Me.ramp_ch8.Text = "8"
        Me.ramp_ch8.UseVisualStyleBackColor = True
        '
        'ramp_ch7
        '
        Me.ramp_ch7.AutoSize = True
        Me.ramp_ch7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch7.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch7.Location = New System.Drawing.Point(14, 73)
        Me.ramp_ch7.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch7.Name = "ramp_ch7"
        Me.ramp_ch7.Size = New System.Drawing.Size(42, 21)
        Me.ramp_ch7.TabIndex = 16
        Me.ramp_ch7.Text = "7"
        Me.ramp_ch7.UseVisualStyleBackColor = True
        '
        'ramp_ch2
        '
        Me.ramp_ch2.AutoSize = True
        Me.ramp_ch2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch2.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch2.Location = New System.Drawing.Point(67, 42)
        Me.ramp_ch2.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch2.Name = "ramp_ch2"
        Me.ramp_ch2.Size = New System.Drawing.Size(42, 21)
        Me.ramp_ch2.TabIndex = 8
        Me.ramp_ch2.Text = "2"
        Me.ramp_ch2.UseVisualStyleBackColor = True
        '
        'ramp_ch1
        '
        Me.ramp_ch1.AutoSize = True
        Me.ramp_ch1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch1.Location = New System.Drawing.Point(14, 42)
        Me.ramp_ch1.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch1.Name = "ramp_ch1"
        Me.ramp_ch1.Size = New System.Drawing.Size(42, 21)
        Me.ramp_ch1.TabIndex = 6
        Me.ramp_ch1.Text = "1"
        Me.ramp_ch1.UseVisualStyleBackColor = True
        '
        'ramp_ch16
        '
        Me.ramp_ch16.AutoSize = True
        Me.ramp_ch16.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch16.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch16.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch16.Location = New System.Drawing.Point(161, 104)
        Me.ramp_ch16.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch16.Name = "ramp_ch16"
        Me.ramp_ch16.Size = New System.Drawing.Size(51, 21)
        Me.ramp_ch16.TabIndex = 22
        Me.ramp_ch16.Text = "16"
        Me.ramp_ch16.UseVisualStyleBackColor = True
        '
        'ramp_ch15
        '
        Me.ramp_ch15.AutoSize = True
        Me.ramp_ch15.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch15.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch15.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch15.Location = New System.Drawing.Point(114, 104)
        Me.ramp_ch15.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch15.Name = "ramp_ch15"
        Me.ramp_ch15.Size = New System.Drawing.Size(51, 21)
        Me.ramp_ch15.TabIndex = 21
        Me.ramp_ch15.Text = "15"
        Me.ramp_ch15.UseVisualStyleBackColor = True
        '
        'ramp_ch14
        '
        Me.ramp_ch14.AutoSize = True
        Me.ramp_ch14.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch14.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch14.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch14.Location = New System.Drawing.Point(67, 104)
        Me.ramp_ch14.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch14.Name = "ramp_ch14"
        Me.ramp_ch14.Size = New System.Drawing.Size(51, 21)
        Me.ramp_ch14.TabIndex = 20
        Me.ramp_ch14.Text = "14"
        Me.ramp_ch14.UseVisualStyleBackColor = True
        '
        'XpPanel5_info
        '
        Me.XpPanel5_info.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpPanel5_info.AnimationRate = 2
        Me.XpPanel5_info.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.XpPanel5_info.BackColor = System.Drawing.Color.Transparent
        Me.XpPanel5_info.Caption = "Machine Side"
        Me.XpPanel5_info.CaptionCornerType = CType((UIComponents.CornerType.TopLeft Or UIComponents.CornerType.TopRight), UIComponents.CornerType)
        Me.XpPanel5_info.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpPanel5_info.CaptionGradient.Start = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.XpPanel5_info.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpPanel5_info.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpPanel5_info.Controls.Add(Me.mc_ch36)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch35)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch34)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch33)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch32)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch25)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch20)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch31)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch24)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch30)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch29)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch23)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch28)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch12)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch27)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch22)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch26)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch15)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch21)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch14)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch19)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch11)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch13)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch10)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch18)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch9)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch17)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch8)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch7)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch6)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch4)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch5)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch1)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch2)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch3)
        Me.XpPanel5_info.Controls.Add(Me.mc_ch16)
        Me.XpPanel5_info.Font = CType(New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold), System.Drawing.Font)
        Me.XpPanel5_info.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpPanel5_info.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpPanel5_info.ImageItems.ImageSet = Nothing
        Me.XpPanel5_info.Location = New System.Drawing.Point(8, 244)
        Me.XpPanel5_info.Name = "XpPanel5_info"
        Me.XpPanel5_info.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.XpPanel5_info.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.XpPanel5_info.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpPanel5_info.PanelState = UIComponents.XPPanelState.Collapsed
        Me.XpPanel5_info.Size = New System.Drawing.Size(309, 33)
        Me.XpPanel5_info.TabIndex = 300
        Me.XpPanel5_info.TextColors.Foreground = System.Drawing.Color.White
        Me.XpPanel5_info.TextHighlightColors.Foreground = System.Drawing.Color.White
        Me.XpPanel5_info.VertAlignment = System.Drawing.StringAlignment.Center
        Me.XpPanel5_info.XPPanelStyle = UIComponents.XPPanelStyle.Custom
        '
        'mc_ch36
        '
        Me.mc_ch36.AutoSize = True
        Me.mc_ch36.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch36.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch36.Location = New System.Drawing.Point(256, 197)
        Me.mc_ch36.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch36.Name = "mc_ch36"
        Me.mc_ch36.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch36.TabIndex = 31
        Me.mc_ch36.Text = "36"
        Me.mc_ch36.UseVisualStyleBackColor = True
        '
        'mc_ch35
        '
        Me.mc_ch35.AutoSize = True
        Me.mc_ch35.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch35.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch35.Location = New System.Drawing.Point(205, 197)
        Me.mc_ch35.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch35.Name = "mc_ch35"
        Me.mc_ch35.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch35.TabIndex = 30
        Me.mc_ch35.Text = "35"
        Me.mc_ch35.UseVisualStyleBackColor = True
        '
        'mc_ch34
        '
        Me.mc_ch34.AutoSize = True
        Me.mc_ch34.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch34.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch34.Location = New System.Drawing.Point(161, 197)
        Me.mc_ch34.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch34.Name = "mc_ch34"
        Me.mc_ch34.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch34.TabIndex = 29
        Me.mc_ch34.Text = "34"
        Me.mc_ch34.UseVisualStyleBackColor = True
        '
        'mc_ch33
        '
        Me.mc_ch33.AutoSize = True
        Me.mc_ch33.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch33.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch33.Location = New System.Drawing.Point(114, 197)
        Me.mc_ch33.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch33.Name = "mc_ch33"
        Me.mc_ch33.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch33.TabIndex = 28
        Me.mc_ch33.Text = "33"
        Me.mc_ch33.UseVisualStyleBackColor = True
        '
        'mc_ch32
        '
        Me.mc_ch32.AutoSize = True
        Me.mc_ch32.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch32.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch32.Location = New System.Drawing.Point(67, 197)
        Me.mc_ch32.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch32.Name = "mc_ch32"
        Me.mc_ch32.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch32.TabIndex = 15
        Me.mc_ch32.Text = "32"
        Me.mc_ch32.UseVisualStyleBackColor = True
        '
        'mc_ch25
        '
        Me.mc_ch25.AutoSize = True
        Me.mc_ch25.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch25.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch25.Location = New System.Drawing.Point(14, 166)
        Me.mc_ch25.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch25.Name = "mc_ch25"
        Me.mc_ch25.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch25.TabIndex = 16
        Me.mc_ch25.Text = "25"
        Me.mc_ch25.UseVisualStyleBackColor = True
        '
        'mc_ch20
        '
        Me.mc_ch20.AutoSize = True
        Me.mc_ch20.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch20.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch20.Location = New System.Drawing.Point(67, 135)
        Me.mc_ch20.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch20.Name = "mc_ch20"
        Me.mc_ch20.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch20.TabIndex = 18
        Me.mc_ch20.Text = "20"
        Me.mc_ch20.UseVisualStyleBackColor = True
        '
        'mc_ch31
        '
        Me.mc_ch31.AutoSize = True
        Me.mc_ch31.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch31.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch31.Location = New System.Drawing.Point(14, 197)
        Me.mc_ch31.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch31.Name = "mc_ch31"
        Me.mc_ch31.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch31.TabIndex = 22
        Me.mc_ch31.Text = "31"
        Me.mc_ch31.UseVisualStyleBackColor = True
        '
        'mc_ch24
        '
        Me.mc_ch24.AutoSize = True
        Me.mc_ch24.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch24.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch24.Location = New System.Drawing.Point(256, 135)
        Me.mc_ch24.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch24.Name = "mc_ch24"
        Me.mc_ch24.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch24.TabIndex = 21
        Me.mc_ch24.Text = "24"
        Me.mc_ch24.UseVisualStyleBackColor = True
        '
        'mc_ch30
        '
        Me.mc_ch30.AutoSize = True
        Me.mc_ch30.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch30.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch30.Location = New System.Drawing.Point(256, 166)
        Me.mc_ch30.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch30.Name = "mc_ch30"
        Me.mc_ch30.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch30.TabIndex = 21
        Me.mc_ch30.Text = "30"
        Me.mc_ch30.UseVisualStyleBackColor = True
        '
        'mc_ch29
        '
        Me.mc_ch29.AutoSize = True
        Me.mc_ch29.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch29.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch29.Location = New System.Drawing.Point(205, 166)
        Me.mc_ch29.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch29.Name = "mc_ch29"
        Me.mc_ch29.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch29.TabIndex = 20
        Me.mc_ch29.Text = "29"
        Me.mc_ch29.UseVisualStyleBackColor = True
        '
        'mc_ch23
        '
        Me.mc_ch23.AutoSize = True
        Me.mc_ch23.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch23.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch23.Location = New System.Drawing.Point(205, 135)
        Me.mc_ch23.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch23.Name = "mc_ch23"
        Me.mc_ch23.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch23.TabIndex = 20
        Me.mc_ch23.Text = "23"
        Me.mc_ch23.UseVisualStyleBackColor = True
        '
        'mc_ch28
        '
        Me.mc_ch28.AutoSize = True
        Me.mc_ch28.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch28.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch28.Location = New System.Drawing.Point(161, 166)
        Me.mc_ch28.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch28.Name = "mc_ch28"
        Me.mc_ch28.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch28.TabIndex = 19
        Me.mc_ch28.Text = "28"
        Me.mc_ch28.UseVisualStyleBackColor = True
        '
        'mc_ch12
        '
        Me.mc_ch12.AutoSize = True
        Me.mc_ch12.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch12.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch12.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch12.Location = New System.Drawing.Point(256, 73)
        Me.mc_ch12.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch12.Name = "mc_ch12"
        Me.mc_ch12.Size = New System.Drawing.Size(51, 21)
        Me.mc_ch12.TabIndex = 27
        Me.mc_ch12.Text = "12"
        Me.mc_ch12.UseVisualStyleBackColor = True
        '
        'mc_ch27
        '
        Me.mc_ch27.AutoSize = True
        Me.mc_ch27.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch27.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch27.Location = New System.Drawing.Point(114, 166)
        Me.mc_ch27.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch27.Name = "mc_ch27"
        Me.mc_ch27.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch27.TabIndex = 18
        Me.mc_ch27.Text = "27"
        Me.mc_ch27.UseVisualStyleBackColor = True
        '
        'mc_ch22
        '
        Me.mc_ch22.AutoSize = True
        Me.mc_ch22.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch22.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch22.Location = New System.Drawing.Point(161, 135)
        Me.mc_ch22.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch22.Name = "mc_ch22"
        Me.mc_ch22.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch22.TabIndex = 19
        Me.mc_ch22.Text = "22"
        Me.mc_ch22.UseVisualStyleBackColor = True
        '
        'mc_ch26
        '
        Me.mc_ch26.AutoSize = True
        Me.mc_ch26.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch26.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch26.Location = New System.Drawing.Point(67, 166)
        Me.mc_ch26.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch26.Name = "mc_ch26"
        Me.mc_ch26.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch26.TabIndex = 17
        Me.mc_ch26.Text = "26"
        Me.mc_ch26.UseVisualStyleBackColor = True
        '
        'mc_ch15
        '
        Me.mc_ch15.AutoSize = True
        Me.mc_ch15.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch15.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch15.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch15.Location = New System.Drawing.Point(114, 104)
        Me.mc_ch15.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch15.Name = "mc_ch15"
        Me.mc_ch15.Size = New System.Drawing.Size(51, 21)
        Me.mc_ch15.TabIndex = 20
        Me.mc_ch15.Text = "15"
        Me.mc_ch15.UseVisualStyleBackColor = True
        '
        'mc_ch21
        '
        Me.mc_ch21.AutoSize = True
        Me.mc_ch21.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch21.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch21.Location = New System.Drawing.Point(114, 135)
        Me.mc_ch21.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch21.Name = "mc_ch21"
        Me.mc_ch21.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch21.TabIndex = 16
        Me.mc_ch21.Text = "21"
        Me.mc_ch21.UseVisualStyleBackColor = True
        '
        'mc_ch14
        '
        Me.mc_ch14.AutoSize = True
        Me.mc_ch14.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch14.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch14.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch14.Location = New System.Drawing.Point(67, 104)
        Me.mc_ch14.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch14.Name = "mc_ch14"
        Me.mc_ch14.Size = New System.Drawing.Size(51, 21)
        Me.mc_ch14.TabIndex = 19
        Me.mc_ch14.Text = "14"
        Me.mc_ch14.UseVisualStyleBackColor = True
        '
        'mc_ch19
        '
        Me.mc_ch19.AutoSize = True
        Me.mc_ch19.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch19.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch19.Location = New System.Drawing.Point(14, 135)
        Me.mc_ch19.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch19.Name = "mc_ch19"
        Me.mc_ch19.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch19.TabIndex = 17
        Me.mc_ch19.Text = "19"
        Me.mc_ch19.UseVisualStyleBackColor = True
        '
        'mc_ch11
        '
        Me.mc_ch11.AutoSize = True
        Me.mc_ch11.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch11.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch11.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch11.Location = New System.Drawing.Point(205, 73)
        Me.mc_ch11.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch11.Name = "mc_ch11"
        Me.mc_ch11.Size = New System.Drawing.Size(51, 21)
        Me.mc_ch11.TabIndex = 26
        Me.mc_ch11.Text = "11"
        Me.mc_ch11.UseVisualStyleBackColor = True
        '
        'mc_ch13
        '
        Me.mc_ch13.AutoSize = True
        Me.mc_ch13.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch13.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch13.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch13.Location = New System.Drawing.Point(14, 104)
        Me.mc_ch13.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch13.Name = "mc_ch13"
        Me.mc_ch13.Size = New System.Drawing.Size(51, 21)
        Me.mc_ch13.TabIndex = 18
        Me.mc_ch13.Text = "13"
        Me.mc_ch13.UseVisualStyleBackColor = True
        '
        'mc_ch10
        '
        Me.mc_ch10.AutoSize = True
        Me.mc_ch10.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch10.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch10.Location = New System.Drawing.Point(161, 73)
        Me.mc_ch10.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch10.Name = "mc_ch10"
        Me.mc_ch10.Size = New System.Drawing.Size(51, 21)
        Me.mc_ch10.TabIndex = 25
        Me.mc_ch10.Text = "10"
        Me.mc_ch10.UseVisualStyleBackColor = True
        '
        'mc_ch18
        '
        Me.mc_ch18.AutoSize = True
        Me.mc_ch18.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch18.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch18.Location = New System.Drawing.Point(256, 104)
        Me.mc_ch18.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch18.Name = "mc_ch18"
        Me.mc_ch18.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch18.TabIndex = 17
        Me.mc_ch18.Text = "18"
        Me.mc_ch18.UseVisualStyleBackColor = True
        '
        'mc_ch9
        '
        Me.mc_ch9.AutoSize = True
        Me.mc_ch9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch9.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch9.Location = New System.Drawing.Point(114, 73)
        Me.mc_ch9.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch9.Name = "mc_ch9"
        Me.mc_ch9.Size = New System.Drawing.Size(42, 21)
        Me.mc_ch9.TabIndex = 24
        Me.mc_ch9.Text = "9"
        Me.mc_ch9.UseVisualStyleBackColor = True
        '
        'mc_ch17
        '
        Me.mc_ch17.AutoSize = True
        Me.mc_ch17.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch17.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch17.Location = New System.Drawing.Point(205, 104)
        Me.mc_ch17.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch17.Name = "mc_ch17"
        Me.mc_ch17.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch17.TabIndex = 16
        Me.mc_ch17.Text = "17"
        Me.mc_ch17.UseVisualStyleBackColor = True
        '
        'mc_ch8
        '
        Me.mc_ch8.AutoSize = True
        Me.mc_ch8.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch8.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch8.Location = New System.Drawing.Point(67, 73)
        Me.mc_ch8.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch8.Name = "mc_ch8"
        Me.mc_ch8.Size = New System.Drawing.Size(42, 21)
        Me.mc_ch8.TabIndex = 23
        Me.mc_ch8.Text = "8"
        Me.mc_ch8.UseVisualStyleBackColor = True
        '
        'mc_ch7
        '
        Me.mc_ch7.AutoSize = True
        Me.mc_ch7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch7.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch7.Location = New System.Drawing.Point(14, 73)
        Me.mc_ch7.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch7.Name = "mc_ch7"
        Me.mc_ch7.Size = New System.Drawing.Size(42, 21)
        Me.mc_ch7.TabIndex = 22
        Me.mc_ch7.Text = "7"
        Me.mc_ch7.UseVisualStyleBackColor = True
        '
        'mc_ch6
        '
        Me.mc_ch6.AutoSize = True
        Me.mc_ch6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch6.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch6.Location = New System.Drawing.Point(256, 42)
        Me.mc_ch6.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch6.Name = "mc_ch6"
        Me.mc_ch6.Size = New System.Drawing.Size(42, 21)
        Me.mc_ch6.TabIndex = 21
        Me.mc_ch6.Text = "6"
        Me.mc_ch6.UseVisualStyleBackColor = True
        '
        'mc_ch4
        '
        Me.mc_ch4.AutoSize = True
        Me.mc_ch4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch4.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch4.Location = New System.Drawing.Point(161, 42)
        Me.mc_ch4.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch4.Name = "mc_ch4"
        Me.mc_ch4.Size = New System.Drawing.Size(42, 21)
        Me.mc_ch4.TabIndex = 20
        Me.mc_ch4.Text = "4"
        Me.mc_ch4.UseVisualStyleBackColor = True
        '
        'mc_ch5
        '
        Me.mc_ch5.AutoSize = True
        Me.mc_ch5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch5.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch5.Location = New System.Drawing.Point(205, 42)
        Me.mc_ch5.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch5.Name = "mc_ch5"
        Me.mc_ch5.Size = New System.Drawing.Size(42, 21)
        Me.mc_ch5.TabIndex = 17
        Me.mc_ch5.Text = "5"
        Me.mc_ch5.UseVisualStyleBackColor = True
        '
        'mc_ch1
        '
        Me.mc_ch1.AutoSize = True
        Me.mc_ch1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch1.Location = New System.Drawing.Point(14, 42)
        Me.mc_ch1.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch1.Name = "mc_ch1"
        Me.mc_ch1.Size = New System.Drawing.Size(42, 21)
        Me.mc_ch1.TabIndex = 16
        Me.mc_ch1.Text = "1"
        Me.mc_ch1.UseVisualStyleBackColor = True
        '
        'mc_ch2
        '
        Me.mc_ch2.AutoSize = True
        Me.mc_ch2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch2.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch2.Location = New System.Drawing.Point(67, 42)
        Me.mc_ch2.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch2.Name = "mc_ch2"
        Me.mc_ch2.Size = New System.Drawing.Size(42, 21)
        Me.mc_ch2.TabIndex = 18
        Me.mc_ch2.Text = "2"
        Me.mc_ch2.UseVisualStyleBackColor = True
        '
        'mc_ch3
        '
        Me.mc_ch3.AutoSize = True
        Me.mc_ch3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch3.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch3.Location = New System.Drawing.Point(114, 42)
        Me.mc_ch3.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch3.Name = "mc_ch3"
        Me.mc_ch3.Size = New System.Drawing.Size(42, 21)
        Me.mc_ch3.TabIndex = 19
        Me.mc_ch3.Text = "3"
        Me.mc_ch3.UseVisualStyleBackColor = True
        '
        'mc_ch16
        '
        Me.mc_ch16.AutoSize = True
        Me.mc_ch16.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch16.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch16.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch16.Location = New System.Drawing.Point(161, 104)
        Me.mc_ch16.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch16.Name = "mc_ch16"
        Me.mc_ch16.Size = New System.Drawing.Size(51, 21)
        Me.mc_ch16.TabIndex = 21
        Me.mc_ch16.Text = "16"
        Me.mc_ch16.UseVisualStyleBackColor = True
        '
        'XpPanel2_GenPara
        '
        Me.XpPanel2_GenPara.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpPanel2_GenPara.AnimationRate = 2
        Me.XpPanel2_GenPara.AutoScrollMargin = New System.Drawing.Size(5, 0)
        Me.XpPanel2_GenPara.BackColor = System.Drawing.Color.Transparent
        Me.XpPanel2_GenPara.Caption = "Coke Side"
        Me.XpPanel2_GenPara.CaptionCornerType = CType((UIComponents.CornerType.TopLeft Or UIComponents.CornerType.TopRight), UIComponents.CornerType)
        Me.XpPanel2_GenPara.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpPanel2_GenPara.CaptionGradient.Start = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.XpPanel2_GenPara.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpPanel2_GenPara.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch36)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch31)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch35)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch24)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch34)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch30)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch33)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch32)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch19)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch29)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch23)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch28)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch12)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch27)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch22)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch26)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch25)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch18)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch21)
        Me.XpPanel2_GenPara.Controls.Add(Me.txt_emissAnalog)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch20)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch17)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch11)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch16)
        Me.XpPanel2_GenPara.Controls.Add(Me.rdAnalogEM)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch15)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch10)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch14)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch13)
        Me.XpPanel2_GenPara.Controls.Add(Me.rdSWEmis)
        Me.XpPanel2_GenPara.Controls.Add(Me.Label46)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch1)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch2)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch5)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch6)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch7)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch9)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch8)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch4)
        Me.XpPanel2_GenPara.Controls.Add(Me.coke_ch3)
        Me.XpPanel2_GenPara.Font = CType(New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold), System.Drawing.Font)
        Me.XpPanel2_GenPara.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpPanel2_GenPara.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpPanel2_GenPara.ImageItems.ImageSet = Nothing
        Me.XpPanel2_GenPara.IsFixedHeight = True
        Me.XpPanel2_GenPara.Location = New System.Drawing.Point(8, 8)
        Me.XpPanel2_GenPara.Name = "XpPanel2_GenPara"
        Me.XpPanel2_GenPara.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.XpPanel2_GenPara.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.XpPanel2_GenPara.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpPanel2_GenPara.Size = New System.Drawing.Size(309, 228)
        Me.XpPanel2_GenPara.TabIndex = 298
        Me.XpPanel2_GenPara.TextColors.Foreground = System.Drawing.Color.White
        Me.XpPanel2_GenPara.TextHighlightColors.Foreground = System.Drawing.Color.White
        Me.XpPanel2_GenPara.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'coke_ch36
        '
        Me.coke_ch36.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch36.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch36.Location = New System.Drawing.Point(256, 197)
        Me.coke_ch36.Name = "coke_ch36"
        Me.coke_ch36.Size = New System.Drawing.Size(52, 21)
        Me.coke_ch36.TabIndex = 24
        Me.coke_ch36.Text = "36"
        Me.coke_ch36.UseVisualStyleBackColor = True
        '
        'coke_ch31
        '
        Me.coke_ch31.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch31.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch31.Location = New System.Drawing.Point(14, 197)
        Me.coke_ch31.Name = "coke_ch31"
        Me.coke_ch31.Size = New System.Drawing.Size(45, 20)
        Me.coke_ch31.TabIndex = 26
        Me.coke_ch31.Text = "31"
        Me.coke_ch31.UseVisualStyleBackColor = True
        '
        'coke_ch35
        '
        Me.coke_ch35.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch35.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch35.Location = New System.Drawing.Point(204, 197)
        Me.coke_ch35.Name = "coke_ch35"
        Me.coke_ch35.Size = New System.Drawing.Size(45, 20)
        Me.coke_ch35.TabIndex = 23
        Me.coke_ch35.Text = "35"
        Me.coke_ch35.UseVisualStyleBackColor = True
        '
        'coke_ch24
        '
        Me.coke_ch24.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch24.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch24.Location = New System.Drawing.Point(256, 135)
        Me.coke_ch24.Name = "coke_ch24"
        Me.coke_ch24.Size = New System.Drawing.Size(52, 21)
        Me.coke_ch24.TabIndex = 24
        Me.coke_ch24.Text = "24"
        Me.coke_ch24.UseVisualStyleBackColor = True
        '
        'coke_ch34
        '
        Me.coke_ch34.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch34.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch34.Location = New System.Drawing.Point(161, 197)
        Me.coke_ch34.Name = "coke_ch34"
        Me.coke_ch34.Size = New System.Drawing.Size(48, 21)
        Me.coke_ch34.TabIndex = 22
        Me.coke_ch34.Text = "34"
        Me.coke_ch34.UseVisualStyleBackColor = True
        '
        'coke_ch30
        '
        Me.coke_ch30.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch30.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch30.Location = New System.Drawing.Point(256, 166)
        Me.coke_ch30.Name = "coke_ch30"
        Me.coke_ch30.Size = New System.Drawing.Size(52, 21)
        Me.coke_ch30.TabIndex = 25
        Me.coke_ch30.Text = "30"
        Me.coke_ch30.UseVisualStyleBackColor = True
        '
        'coke_ch33
        '
        Me.coke_ch33.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch33.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch33.Location = New System.Drawing.Point(114, 197)
        Me.coke_ch33.Name = "coke_ch33"
        Me.coke_ch33.Size = New System.Drawing.Size(51, 21)
        Me.coke_ch33.TabIndex = 21
        Me.coke_ch33.Text = "33"
        Me.coke_ch33.UseVisualStyleBackColor = True
        '
        'coke_ch32
        '
        Me.coke_ch32.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch32.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch32.Location = New System.Drawing.Point(67, 197)
        Me.coke_ch32.Name = "coke_ch32"
        Me.coke_ch32.Size = New System.Drawing.Size(47, 21)
        Me.coke_ch32.TabIndex = 20
        Me.coke_ch32.Text = "32"
        Me.coke_ch32.UseVisualStyleBackColor = True
        '
        'coke_ch19
        '
        Me.coke_ch19.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch19.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch19.Location = New System.Drawing.Point(14, 135)
        Me.coke_ch19.Name = "coke_ch19"
        Me.coke_ch19.Size = New System.Drawing.Size(45, 20)
        Me.coke_ch19.TabIndex = 22
        Me.coke_ch19.Text = "19"
        Me.coke_ch19.UseVisualStyleBackColor = True
        '
        'coke_ch29
        '
        Me.coke_ch29.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch29.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch29.Location = New System.Drawing.Point(204, 166)
        Me.coke_ch29.Name = "coke_ch29"
        Me.coke_ch29.Size = New System.Drawing.Size(45, 20)
        Me.coke_ch29.TabIndex = 24
        Me.coke_ch29.Text = "29"
        Me.coke_ch29.UseVisualStyleBackColor = True
        '
        'coke_ch23
        '
        Me.coke_ch23.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch23.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch23.Location = New System.Drawing.Point(204, 135)
        Me.coke_ch23.Name = "coke_ch23"
        Me.coke_ch23.Size = New System.Drawing.Size(45, 20)
        Me.coke_ch23.TabIndex = 23
        Me.coke_ch23.Text = "23"
        Me.coke_ch23.UseVisualStyleBackColor = True
        '
        'coke_ch28
        '
        Me.coke_ch28.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch28.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch28.Location = New System.Drawing.Point(161, 166)
        Me.coke_ch28.Name = "coke_ch28"
        Me.coke_ch28.Size = New System.Drawing.Size(48, 21)
        Me.coke_ch28.TabIndex = 23
        Me.coke_ch28.Text = "28"
        Me.coke_ch28.UseVisualStyleBackColor = True
        '
        'coke_ch12
        '
        Me.coke_ch12.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch12.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch12.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch12.Location = New System.Drawing.Point(256, 73)
        Me.coke_ch12.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch12.Name = "coke_ch12"
        Me.coke_ch12.Size = New System.Drawing.Size(52, 21)
        Me.coke_ch12.TabIndex = 22
        Me.coke_ch12.Text = "12"
        Me.coke_ch12.UseVisualStyleBackColor = True
        '
        'coke_ch27
        '
        Me.coke_ch27.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch27.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch27.Location = New System.Drawing.Point(114, 166)
        Me.coke_ch27.Name = "coke_ch27"
        Me.coke_ch27.Size = New System.Drawing.Size(51, 21)
        Me.coke_ch27.TabIndex = 22
        Me.coke_ch27.Text = "27"
        Me.coke_ch27.UseVisualStyleBackColor = True
        '
        'coke_ch22
        '
        Me.coke_ch22.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch22.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch22.Location = New System.Drawing.Point(161, 135)
        Me.coke_ch22.Name = "coke_ch22"
        Me.coke_ch22.Size = New System.Drawing.Size(48, 21)
        Me.coke_ch22.TabIndex = 22
        Me.coke_ch22.Text = "22"
        Me.coke_ch22.UseVisualStyleBackColor = True
        '
        'coke_ch26
        '
        Me.coke_ch26.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch26.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch26.Location = New System.Drawing.Point(67, 166)
        Me.coke_ch26.Name = "coke_ch26"
        Me.coke_ch26.Size = New System.Drawing.Size(47, 21)
        Me.coke_ch26.TabIndex = 21
        Me.coke_ch26.Text = "26"
        Me.coke_ch26.UseVisualStyleBackColor = True
        '
        'coke_ch25
        '
        Me.coke_ch25.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch25.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch25.Location = New System.Drawing.Point(14, 166)
        Me.coke_ch25.Name = "coke_ch25"
        Me.coke_ch25.Size = New System.Drawing.Size(45, 20)
        Me.coke_ch25.TabIndex = 20
        Me.coke_ch25.Text = "25"
        Me.coke_ch25.UseVisualStyleBackColor = True
        '
        'coke_ch18
        '
        Me.coke_ch18.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch18.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch18.Location = New System.Drawing.Point(256, 104)
        Me.coke_ch18.Name = "coke_ch18"
        Me.coke_ch18.Size = New System.Drawing.Size(52, 21)
        Me.coke_ch18.TabIndex = 21
        Me.coke_ch18.Text = "18"
        Me.coke_ch18.UseVisualStyleBackColor = True
        '
        'coke_ch21
        '
        Me.coke_ch21.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch21.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch21.Location = New System.Drawing.Point(114, 135)
        Me.coke_ch21.Name = "coke_ch21"
        Me.coke_ch21.Size = New System.Drawing.Size(51, 21)
        Me.coke_ch21.TabIndex = 20
        Me.coke_ch21.Text = "21"
        Me.coke_ch21.UseVisualStyleBackColor = True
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
        'coke_ch20
        '
        Me.coke_ch20.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch20.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch20.Location = New System.Drawing.Point(67, 135)
        Me.coke_ch20.Name = "coke_ch20"
        Me.coke_ch20.Size = New System.Drawing.Size(47, 21)
        Me.coke_ch20.TabIndex = 21
        Me.coke_ch20.Text = "20"
        Me.coke_ch20.UseVisualStyleBackColor = True
        '
        'coke_ch17
        '
        Me.coke_ch17.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch17.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch17.Location = New System.Drawing.Point(204, 104)
        Me.coke_ch17.Name = "coke_ch17"
        Me.coke_ch17.Size = New System.Drawing.Size(45, 20)
        Me.coke_ch17.TabIndex = 20
        Me.coke_ch17.Text = "17"
        Me.coke_ch17.UseVisualStyleBackColor = True
        '
        'coke_ch11
        '
        Me.coke_ch11.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch11.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch11.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch11.Location = New System.Drawing.Point(204, 73)
        Me.coke_ch11.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch11.Name = "coke_ch11"
        Me.coke_ch11.Size = New System.Drawing.Size(45, 20)
        Me.coke_ch11.TabIndex = 21
        Me.coke_ch11.Text = "11"
        Me.coke_ch11.UseVisualStyleBackColor = True
        '
        'coke_ch16
        '
        Me.coke_ch16.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch16.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch16.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch16.Location = New System.Drawing.Point(161, 104)
        Me.coke_ch16.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch16.Name = "coke_ch16"
        Me.coke_ch16.Size = New System.Drawing.Size(48, 21)
        Me.coke_ch16.TabIndex = 26
        Me.coke_ch16.Text = "16"
        Me.coke_ch16.UseVisualStyleBackColor = True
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
        'coke_ch15
        '
        Me.coke_ch15.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch15.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch15.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch15.Location = New System.Drawing.Point(114, 104)
        Me.coke_ch15.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch15.Name = "coke_ch15"
        Me.coke_ch15.Size = New System.Drawing.Size(51, 21)
        Me.coke_ch15.TabIndex = 25
        Me.coke_ch15.Text = "15"
        Me.coke_ch15.UseVisualStyleBackColor = True
        '
        'coke_ch10
        '
        Me.coke_ch10.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch10.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch10.Location = New System.Drawing.Point(161, 73)
        Me.coke_ch10.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch10.Name = "coke_ch10"
        Me.coke_ch10.Size = New System.Drawing.Size(48, 21)
        Me.coke_ch10.TabIndex = 20
        Me.coke_ch10.Text = "10"
        Me.coke_ch10.UseVisualStyleBackColor = True
        '
        'coke_ch14
        '
        Me.coke_ch14.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch14.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch14.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch14.Location = New System.Drawing.Point(67, 104)
        Me.coke_ch14.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch14.Name = "coke_ch14"
        Me.coke_ch14.Size = New System.Drawing.Size(47, 21)
        Me.coke_ch14.TabIndex = 24
        Me.coke_ch14.Text = "14"
        Me.coke_ch14.UseVisualStyleBackColor = True
        '
        'coke_ch13
        '
        Me.coke_ch13.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch13.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch13.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch13.Location = New System.Drawing.Point(14, 104)
        Me.coke_ch13.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch13.Name = "coke_ch13"
        Me.coke_ch13.Size = New System.Drawing.Size(45, 20)
        Me.coke_ch13.TabIndex = 23
        Me.coke_ch13.Text = "13"
        Me.coke_ch13.UseVisualStyleBackColor = True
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
        'XpPanel1_Temp
        '
        Me.XpPanel1_Temp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpPanel1_Temp.AnimationRate = 2
        Me.XpPanel1_Temp.BackColor = System.Drawing.Color.Transparent
        Me.XpPanel1_Temp.Caption = "Defined Sequences  :"
        Me.XpPanel1_Temp.CaptionCornerType = CType((UIComponents.CornerType.TopLeft Or UIComponents.CornerType.TopRight), UIComponents.CornerType)
        Me.XpPanel1_Temp.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpPanel1_Temp.CaptionGradient.Start = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.XpPanel1_Temp.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpPanel1_Temp.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpPanel1_Temp.Controls.Add(Me.Button2)
        Me.XpPanel1_Temp.Controls.Add(Me.lblDefSeq)
        Me.XpPanel1_Temp.Controls.Add(Me.btnClear10)
        Me.XpPanel1_Temp.Controls.Add(Me.btnNew10)
        Me.XpPanel1_Temp.Controls.Add(Me.btnClear9)
        Me.XpPanel1_Temp.Controls.Add(Me.btnNew9)
        Me.XpPanel1_Temp.Controls.Add(Me.btnClear8)
        Me.XpPanel1_Temp.Controls.Add(Me.btnNew8)
        Me.XpPanel1_Temp.Controls.Add(Me.btnClear7)
        Me.XpPanel1_Temp.Controls.Add(Me.btnNew7)
        Me.XpPanel1_Temp.Controls.Add(Me.btnClear6)
        Me.XpPanel1_Temp.Controls.Add(Me.btnNew6)
        Me.XpPanel1_Temp.Controls.Add(Me.btnClear5)
        Me.XpPanel1_Temp.Controls.Add(Me.btnNew5)
        Me.XpPanel1_Temp.Controls.Add(Me.btnClear4)
        Me.XpPanel1_Temp.Controls.Add(Me.btnNew4)
        Me.XpPanel1_Temp.Controls.Add(Me.btnClear3)
        Me.XpPanel1_Temp.Controls.Add(Me.btnNew3)
        Me.XpPanel1_Temp.Controls.Add(Me.btnClear2)
        Me.XpPanel1_Temp.Controls.Add(Me.btnNew2)
        Me.XpPanel1_Temp.Controls.Add(Me.btnClear1)
        Me.XpPanel1_Temp.Controls.Add(Me.btnNew1)
        Me.XpPanel1_Temp.Controls.Add(Me.Button1)
        Me.XpPanel1_Temp.Controls.Add(Me.btnLoad10)
        Me.XpPanel1_Temp.Controls.Add(Me.btnLoad9)
        Me.XpPanel1_Temp.Controls.Add(Me.btnLoad8)
        Me.XpPanel1_Temp.Controls.Add(Me.btnLoad7)
        Me.XpPanel1_Temp.Controls.Add(Me.btnLoad6)
        Me.XpPanel1_Temp.Controls.Add(Me.btnLoad5)
        Me.XpPanel1_Temp.Controls.Add(Me.btnLoad4)
        Me.XpPanel1_Temp.Controls.Add(Me.btnLoad3)
        Me.XpPanel1_Temp.Controls.Add(Me.btnLoad2)
        Me.XpPanel1_Temp.Controls.Add(Me.Label5)
        Me.XpPanel1_Temp.Controls.Add(Me.Label4)
        Me.XpPanel1_Temp.Controls.Add(Me.Label3)
        Me.XpPanel1_Temp.Controls.Add(Me.Label2)
        Me.XpPanel1_Temp.Controls.Add(Me.Label1)
        Me.XpPanel1_Temp.Controls.Add(Me.txtseq10)
        Me.XpPanel1_Temp.Controls.Add(Me.txtseq9)
        Me.XpPanel1_Temp.Controls.Add(Me.txtseq8)
        Me.XpPanel1_Temp.Controls.Add(Me.txtseq7)
        Me.XpPanel1_Temp.Controls.Add(Me.txtseq6)
        Me.XpPanel1_Temp.Controls.Add(Me.txtseq5)
        Me.XpPanel1_Temp.Controls.Add(Me.txtseq4)
        Me.XpPanel1_Temp.Controls.Add(Me.txtseq3)
        Me.XpPanel1_Temp.Controls.Add(Me.txtseq2)
        Me.XpPanel1_Temp.Controls.Add(Me.txtseq1)
        Me.XpPanel1_Temp.Controls.Add(Me.btnLoad1)
        Me.XpPanel1_Temp.Controls.Add(Me.Label10)
        Me.XpPanel1_Temp.Controls.Add(Me.Label9)
        Me.XpPanel1_Temp.Controls.Add(Me.Label8)
        Me.XpPanel1_Temp.Controls.Add(Me.Label7)
        Me.XpPanel1_Temp.Controls.Add(Me.Label6)
        Me.XpPanel1_Temp.Font = CType(New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold), System.Drawing.Font)
        Me.XpPanel1_Temp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpPanel1_Temp.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpPanel1_Temp.ImageItems.ImageSet = Nothing
        Me.XpPanel1_Temp.IsFixedHeight = True
        Me.XpPanel1_Temp.Location = New System.Drawing.Point(332, 5)
        Me.XpPanel1_Temp.Name = "XpPanel1_Temp"
        Me.XpPanel1_Temp.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.XpPanel1_Temp.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.XpPanel1_Temp.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpPanel1_Temp.Size = New System.Drawing.Size(1026, 695)
        Me.XpPanel1_Temp.TabIndex = 3
        Me.XpPanel1_Temp.TextColors.Foreground = System.Drawing.Color.White
        Me.XpPanel1_Temp.TextHighlightColors.Foreground = System.Drawing.Color.White
        Me.XpPanel1_Temp.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'lblDefSeq
        '
        Me.lblDefSeq.BackColor = System.Drawing.Color.White
        Me.lblDefSeq.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefSeq.Location = New System.Drawing.Point(7, 46)
        Me.lblDefSeq.Name = "lblDefSeq"
        Me.lblDefSeq.Size = New System.Drawing.Size(992, 101)
        Me.lblDefSeq.TabIndex = 126
        '
        'btnClear10
        '
        Me.btnClear10.BackColor = System.Drawing.Color.Teal
        Me.btnClear10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear10.ForeColor = System.Drawing.Color.White
        Me.btnClear10.Location = New System.Drawing.Point(863, 616)
        Me.btnClear10.Name = "btnClear10"
        Me.btnClear10.Size = New System.Drawing.Size(66, 35)
        Me.btnClear10.TabIndex = 125
        Me.btnClear10.Text = "Clear "
        Me.btnClear10.UseVisualStyleBackColor = False
        '
        'btnNew10
        '
        Me.btnNew10.BackColor = System.Drawing.Color.Teal
        Me.btnNew10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew10.ForeColor = System.Drawing.Color.White
        Me.btnNew10.Location = New System.Drawing.Point(935, 616)
        Me.btnNew10.Name = "btnNew10"
        Me.btnNew10.Size = New System.Drawing.Size(64, 35)
        Me.btnNew10.TabIndex = 124
        Me.btnNew10.Text = "Save "
        Me.btnNew10.UseVisualStyleBackColor = False
        '
        'btnClear9
        '
        Me.btnClear9.BackColor = System.Drawing.Color.Teal
        Me.btnClear9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear9.ForeColor = System.Drawing.Color.White
        Me.btnClear9.Location = New System.Drawing.Point(863, 568)
        Me.btnClear9.Name = "btnClear9"
        Me.btnClear9.Size = New System.Drawing.Size(66, 35)
        Me.btnClear9.TabIndex = 123
        Me.btnClear9.Text = "Clear "
        Me.btnClear9.UseVisualStyleBackColor = False
        '
        'btnNew9
        '
        Me.btnNew9.BackColor = System.Drawing.Color.Teal
        Me.btnNew9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew9.ForeColor = System.Drawing.Color.White
        Me.btnNew9.Location = New System.Drawing.Point(935, 568)
        Me.btnNew9.Name = "btnNew9"
        Me.btnNew9.Size = New System.Drawing.Size(64, 35)
        Me.btnNew9.TabIndex = 122
        Me.btnNew9.Text = "Save "
        Me.btnNew9.UseVisualStyleBackColor = False
        '
        'btnClear8
        '
        Me.btnClear8.BackColor = System.Drawing.Color.Teal
        Me.btnClear8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear8.ForeColor = System.Drawing.Color.White
        Me.btnClear8.Location = New System.Drawing.Point(863, 520)
        Me.btnClear8.Name = "btnClear8"
        Me.btnClear8.Size = New System.Drawing.Size(66, 35)
        Me.btnClear8.TabIndex = 121
        Me.btnClear8.Text = "Clear "
        Me.btnClear8.UseVisualStyleBackColor = False
        '
        'btnNew8
        '
        Me.btnNew8.BackColor = System.Drawing.Color.Teal
        Me.btnNew8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew8.ForeColor = System.Drawing.Color.White
        Me.btnNew8.Location = New System.Drawing.Point(935, 520)
        Me.btnNew8.Name = "btnNew8"
        Me.btnNew8.Size = New System.Drawing.Size(64, 35)
        Me.btnNew8.TabIndex = 120
        Me.btnNew8.Text = "Save "
        Me.btnNew8.UseVisualStyleBackColor = False
        '
        'btnClear7
        '
        Me.btnClear7.BackColor = System.Drawing.Color.Teal
        Me.btnClear7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear7.ForeColor = System.Drawing.Color.White
        Me.btnClear7.Location = New System.Drawing.Point(863, 472)
        Me.btnClear7.Name = "btnClear7"
        Me.btnClear7.Size = New System.Drawing.Size(66, 35)
        Me.btnClear7.TabIndex = 119
        Me.btnClear7.Text = "Clear "
        Me.btnClear7.UseVisualStyleBackColor = False
        '
        'btnNew7
        '
        Me.btnNew7.BackColor = System.Drawing.Color.Teal
        Me.btnNew7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew7.ForeColor = System.Drawing.Color.White
        Me.btnNew7.Location = New System.Drawing.Point(935, 472)
        Me.btnNew7.Name = "btnNew7"
        Me.btnNew7.Size = New System.Drawing.Size(64, 35)
        Me.btnNew7.TabIndex = 118
        Me.btnNew7.Text = "Save "
        Me.btnNew7.UseVisualStyleBackColor = False
        '
        'btnClear6
        '
        Me.btnClear6.BackColor = System.Drawing.Color.Teal
        Me.btnClear6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear6.ForeColor = System.Drawing.Color.White
        Me.btnClear6.Location = New System.Drawing.Point(863, 424)
        Me.btnClear6.Name = "btnClear6"
        Me.btnClear6.Size = New System.Drawing.Size(66, 35)
        Me.btnClear6.TabIndex = 117
        Me.btnClear6.Text = "Clear "
        Me.btnClear6.UseVisualStyleBackColor = False
        '
        'btnNew6
        '
        Me.btnNew6.BackColor = System.Drawing.Color.Teal
        Me.btnNew6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew6.ForeColor = System.Drawing.Color.White
        Me.btnNew6.Location = New System.Drawing.Point(935, 424)
        Me.btnNew6.Name = "btnNew6"
        Me.btnNew6.Size = New System.Drawing.Size(64, 35)
        Me.btnNew6.TabIndex = 116
        Me.btnNew6.Text = "Save "
        Me.btnNew6.UseVisualStyleBackColor = False
        '
        'btnClear5
        '
        Me.btnClear5.BackColor = System.Drawing.Color.Teal
        Me.btnClear5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear5.ForeColor = System.Drawing.Color.White
        Me.btnClear5.Location = New System.Drawing.Point(863, 376)
        Me.btnClear5.Name = "btnClear5"
        Me.btnClear5.Size = New System.Drawing.Size(66, 35)
        Me.btnClear5.TabIndex = 115
        Me.btnClear5.Text = "Clear "
        Me.btnClear5.UseVisualStyleBackColor = False
        '
        'btnNew5
        '
        Me.btnNew5.BackColor = System.Drawing.Color.Teal
        Me.btnNew5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew5.ForeColor = System.Drawing.Color.White
        Me.btnNew5.Location = New System.Drawing.Point(935, 376)
        Me.btnNew5.Name = "btnNew5"
        Me.btnNew5.Size = New System.Drawing.Size(64, 35)
        Me.btnNew5.TabIndex = 114
        Me.btnNew5.Text = "Save "
        Me.btnNew5.UseVisualStyleBackColor = False
        '
        'btnClear4
        '
        Me.btnClear4.BackColor = System.Drawing.Color.Teal
        Me.btnClear4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear4.ForeColor = System.Drawing.Color.White
        Me.btnClear4.Location = New System.Drawing.Point(863, 328)
        Me.btnClear4.Name = "btnClear4"
        Me.btnClear4.Size = New System.Drawing.Size(66, 35)
        Me.btnClear4.TabIndex = 113
        Me.btnClear4.Text = "Clear "
        Me.btnClear4.UseVisualStyleBackColor = False
        '
        'btnNew4
        '
        Me.btnNew4.BackColor = System.Drawing.Color.Teal
        Me.btnNew4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew4.ForeColor = System.Drawing.Color.White
        Me.btnNew4.Location = New System.Drawing.Point(935, 328)
        Me.btnNew4.Name = "btnNew4"
        Me.btnNew4.Size = New System.Drawing.Size(64, 35)
        Me.btnNew4.TabIndex = 112
        Me.btnNew4.Text = "Save "
        Me.btnNew4.UseVisualStyleBackColor = False
        '
        'btnClear3
        '
        Me.btnClear3.BackColor = System.Drawing.Color.Teal
        Me.btnClear3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear3.ForeColor = System.Drawing.Color.White
        Me.btnClear3.Location = New System.Drawing.Point(863, 280)
        Me.btnClear3.Name = "btnClear3"
        Me.btnClear3.Size = New System.Drawing.Size(66, 35)
        Me.btnClear3.TabIndex = 111
        Me.btnClear3.Text = "Clear "
        Me.btnClear3.UseVisualStyleBackColor = False
        '
        'btnNew3
        '
        Me.btnNew3.BackColor = System.Drawing.Color.Teal
        Me.btnNew3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew3.ForeColor = System.Drawing.Color.White
        Me.btnNew3.Location = New System.Drawing.Point(935, 280)
        Me.btnNew3.Name = "btnNew3"
        Me.btnNew3.Size = New System.Drawing.Size(64, 35)
        Me.btnNew3.TabIndex = 110
        Me.btnNew3.Text = "Save "
        Me.btnNew3.UseVisualStyleBackColor = False
        '
        'btnClear2
        '
        Me.btnClear2.BackColor = System.Drawing.Color.Teal
        Me.btnClear2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear2.ForeColor = System.Drawing.Color.White
        Me.btnClear2.Location = New System.Drawing.Point(863, 232)
        Me.btnClear2.Name = "btnClear2"
        Me.btnClear2.Size = New System.Drawing.Size(66, 35)
        Me.btnClear2.TabIndex = 109
        Me.btnClear2.Text = "Clear "
        Me.btnClear2.UseVisualStyleBackColor = False
        '
        'btnNew2
        '
        Me.btnNew2.BackColor = System.Drawing.Color.Teal
        Me.btnNew2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew2.ForeColor = System.Drawing.Color.White
        Me.btnNew2.Location = New System.Drawing.Point(935, 232)
        Me.btnNew2.Name = "btnNew2"
        Me.btnNew2.Size = New System.Drawing.Size(64, 35)
        Me.btnNew2.TabIndex = 108
        Me.btnNew2.Text = "Save "
        Me.btnNew2.UseVisualStyleBackColor = False
        '
        'btnClear1
        '
        Me.btnClear1.BackColor = System.Drawing.Color.Teal
        Me.btnClear1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear1.ForeColor = System.Drawing.Color.White
        Me.btnClear1.Location = New System.Drawing.Point(863, 184)
        Me.btnClear1.Name = "btnClear1"
        Me.btnClear1.Size = New System.Drawing.Size(66, 35)
        Me.btnClear1.TabIndex = 107
        Me.btnClear1.Text = "Clear "
        Me.btnClear1.UseVisualStyleBackColor = False
        '
        'btnNew1
        '
        Me.btnNew1.BackColor = System.Drawing.Color.Teal
        Me.btnNew1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew1.ForeColor = System.Drawing.Color.White
        Me.btnNew1.Location = New System.Drawing.Point(935, 184)
        Me.btnNew1.Name = "btnNew1"
        Me.btnNew1.Size = New System.Drawing.Size(64, 35)
        Me.btnNew1.TabIndex = 106
        Me.btnNew1.Text = "Save "
        Me.btnNew1.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.MediumBlue
        Me.Button1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(1034, 534)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(119, 35)
        Me.Button1.TabIndex = 105
        Me.Button1.Text = "Proceed"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btnLoad10
        '
        Me.btnLoad10.BackColor = System.Drawing.Color.Teal
        Me.btnLoad10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad10.ForeColor = System.Drawing.Color.White
        Me.btnLoad10.Location = New System.Drawing.Point(770, 616)
        Me.btnLoad10.Name = "btnLoad10"
        Me.btnLoad10.Size = New System.Drawing.Size(87, 35)
        Me.btnLoad10.TabIndex = 104
        Me.btnLoad10.Text = "Load Previous "
        Me.btnLoad10.UseVisualStyleBackColor = False
        '
        'btnLoad9
        '
        Me.btnLoad9.BackColor = System.Drawing.Color.Teal
        Me.btnLoad9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad9.ForeColor = System.Drawing.Color.White
        Me.btnLoad9.Location = New System.Drawing.Point(770, 568)
        Me.btnLoad9.Name = "btnLoad9"
        Me.btnLoad9.Size = New System.Drawing.Size(87, 35)
        Me.btnLoad9.TabIndex = 103
        Me.btnLoad9.Text = "Load Previous "
        Me.btnLoad9.UseVisualStyleBackColor = False
        '
        'btnLoad8
        '
        Me.btnLoad8.BackColor = System.Drawing.Color.Teal
        Me.btnLoad8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad8.ForeColor = System.Drawing.Color.White
        Me.btnLoad8.Location = New System.Drawing.Point(770, 520)
        Me.btnLoad8.Name = "btnLoad8"
        Me.btnLoad8.Size = New System.Drawing.Size(87, 35)
        Me.btnLoad8.TabIndex = 102
        Me.btnLoad8.Text = "Load Previous "
        Me.btnLoad8.UseVisualStyleBackColor = False
        '
        'btnLoad7
        '
        Me.btnLoad7.BackColor = System.Drawing.Color.Teal
        Me.btnLoad7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad7.ForeColor = System.Drawing.Color.White
        Me.btnLoad7.Location = New System.Drawing.Point(770, 472)
        Me.btnLoad7.Name = "btnLoad7"
        Me.btnLoad7.Size = New System.Drawing.Size(87, 35)
        Me.btnLoad7.TabIndex = 101
        Me.btnLoad7.Text = "Load Previous "
        Me.btnLoad7.UseVisualStyleBackColor = False
        '
        'btnLoad6
        '
        Me.btnLoad6.BackColor = System.Drawing.Color.Teal
        Me.btnLoad6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad6.ForeColor = System.Drawing.Color.White
        Me.btnLoad6.Location = New System.Drawing.Point(770, 424)
        Me.btnLoad6.Name = "btnLoad6"
        Me.btnLoad6.Size = New System.Drawing.Size(87, 35)
        Me.btnLoad6.TabIndex = 100
        Me.btnLoad6.Text = "Load Previous "
        Me.btnLoad6.UseVisualStyleBackColor = False
        '
        'btnLoad5
        '
        Me.btnLoad5.BackColor = System.Drawing.Color.Teal
        Me.btnLoad5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad5.ForeColor = System.Drawing.Color.White
        Me.btnLoad5.Location = New System.Drawing.Point(770, 376)
        Me.btnLoad5.Name = "btnLoad5"
        Me.btnLoad5.Size = New System.Drawing.Size(87, 35)
        Me.btnLoad5.TabIndex = 99
        Me.btnLoad5.Text = "Load Previous "
        Me.btnLoad5.UseVisualStyleBackColor = False
        '
        'btnLoad4
        '
        Me.btnLoad4.BackColor = System.Drawing.Color.Teal
        Me.btnLoad4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad4.ForeColor = System.Drawing.Color.White
        Me.btnLoad4.Location = New System.Drawing.Point(770, 328)
        Me.btnLoad4.Name = "btnLoad4"
        Me.btnLoad4.Size = New System.Drawing.Size(87, 35)
        Me.btnLoad4.TabIndex = 98
        Me.btnLoad4.Text = "Load Previous "
        Me.btnLoad4.UseVisualStyleBackColor = False
        '
        'btnLoad3
        '
        Me.btnLoad3.BackColor = System.Drawing.Color.Teal
        Me.btnLoad3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad3.ForeColor = System.Drawing.Color.White
        Me.btnLoad3.Location = New System.Drawing.Point(770, 280)
        Me.btnLoad3.Name = "btnLoad3"
        Me.btnLoad3.Size = New System.Drawing.Size(87, 35)
        Me.btnLoad3.TabIndex = 97
        Me.btnLoad3.Text = "Load Previous "
        Me.btnLoad3.UseVisualStyleBackColor = False
        '
        'btnLoad2
        '
        Me.btnLoad2.BackColor = System.Drawing.Color.Teal
        Me.btnLoad2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad2.ForeColor = System.Drawing.Color.White
        Me.btnLoad2.Location = New System.Drawing.Point(770, 232)
        Me.btnLoad2.Name = "btnLoad2"
        Me.btnLoad2.Size = New System.Drawing.Size(87, 35)
        Me.btnLoad2.TabIndex = 96
        Me.btnLoad2.Text = "Load Previous "
        Me.btnLoad2.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(19, 622)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 14)
        Me.Label5.TabIndex = 95
        Me.Label5.Text = "Sequence  10 :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(19, 574)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 14)
        Me.Label4.TabIndex = 94
        Me.Label4.Text = "Sequence 9 :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(19, 526)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 14)
        Me.Label3.TabIndex = 93
        Me.Label3.Text = "Sequence 8 :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(19, 478)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 14)
        Me.Label2.TabIndex = 92
        Me.Label2.Text = "Sequence 7 :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(19, 430)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 14)
        Me.Label1.TabIndex = 91
        Me.Label1.Text = "Sequence 6:"
        '
        'txtseq10
        '
        Me.txtseq10.BackColor = System.Drawing.Color.White
        Me.txtseq10.Location = New System.Drawing.Point(121, 616)
        Me.txtseq10.Multiline = True
        Me.txtseq10.Name = "txtseq10"
        Me.txtseq10.ReadOnly = True
        Me.txtseq10.Size = New System.Drawing.Size(642, 29)
        Me.txtseq10.TabIndex = 90
        '
        'txtseq9
        '
        Me.txtseq9.BackColor = System.Drawing.Color.White
        Me.txtseq9.Location = New System.Drawing.Point(123, 568)
        Me.txtseq9.Multiline = True
        Me.txtseq9.Name = "txtseq9"
        Me.txtseq9.ReadOnly = True
        Me.txtseq9.Size = New System.Drawing.Size(642, 29)
        Me.txtseq9.TabIndex = 89
        '
        'txtseq8
        '
        Me.txtseq8.BackColor = System.Drawing.Color.White
        Me.txtseq8.Location = New System.Drawing.Point(123, 520)
        Me.txtseq8.Multiline = True
        Me.txtseq8.Name = "txtseq8"
        Me.txtseq8.ReadOnly = True
        Me.txtseq8.Size = New System.Drawing.Size(642, 29)
        Me.txtseq8.TabIndex = 88
        '
        'txtseq7
        '
        Me.txtseq7.BackColor = System.Drawing.Color.White
        Me.txtseq7.Location = New System.Drawing.Point(123, 472)
        Me.txtseq7.Multiline = True
        Me.txtseq7.Name = "txtseq7"
        Me.txtseq7.ReadOnly = True
        Me.txtseq7.Size = New System.Drawing.Size(642, 29)
        Me.txtseq7.TabIndex = 87
        '
        'txtseq6
        '
        Me.txtseq6.BackColor = System.Drawing.Color.White
        Me.txtseq6.Location = New System.Drawing.Point(123, 424)
        Me.txtseq6.Multiline = True
        Me.txtseq6.Name = "txtseq6"
        Me.txtseq6.ReadOnly = True
        Me.txtseq6.Size = New System.Drawing.Size(642, 29)
        Me.txtseq6.TabIndex = 86
        '
        'txtseq5
        '
        Me.txtseq5.BackColor = System.Drawing.Color.White
        Me.txtseq5.Location = New System.Drawing.Point(123, 376)
        Me.txtseq5.Multiline = True
        Me.txtseq5.Name = "txtseq5"
        Me.txtseq5.ReadOnly = True
        Me.txtseq5.Size = New System.Drawing.Size(642, 29)
        Me.txtseq5.TabIndex = 85
        '
        'txtseq4
        '
        Me.txtseq4.BackColor = System.Drawing.Color.White
        Me.txtseq4.Location = New System.Drawing.Point(121, 328)
        Me.txtseq4.Multiline = True
        Me.txtseq4.Name = "txtseq4"
        Me.txtseq4.ReadOnly = True
        Me.txtseq4.Size = New System.Drawing.Size(642, 29)
        Me.txtseq4.TabIndex = 84
        '
        'txtseq3
        '
        Me.txtseq3.BackColor = System.Drawing.Color.White
        Me.txtseq3.Location = New System.Drawing.Point(123, 280)
        Me.txtseq3.Multiline = True
        Me.txtseq3.Name = "txtseq3"
        Me.txtseq3.ReadOnly = True
        Me.txtseq3.Size = New System.Drawing.Size(642, 29)
        Me.txtseq3.TabIndex = 83
        '
        'txtseq2
        '
        Me.txtseq2.BackColor = System.Drawing.Color.White
        Me.txtseq2.Location = New System.Drawing.Point(121, 232)
        Me.txtseq2.Multiline = True
        Me.txtseq2.Name = "txtseq2"
        Me.txtseq2.ReadOnly = True
        Me.txtseq2.Size = New System.Drawing.Size(642, 29)
        Me.txtseq2.TabIndex = 82
        '
        'txtseq1
        '
        Me.txtseq1.BackColor = System.Drawing.Color.White
        Me.txtseq1.Location = New System.Drawing.Point(121, 184)
        Me.txtseq1.Multiline = True
        Me.txtseq1.Name = "txtseq1"
        Me.txtseq1.ReadOnly = True
        Me.txtseq1.Size = New System.Drawing.Size(642, 29)
        Me.txtseq1.TabIndex = 81
        '
        'btnLoad1
        '
        Me.btnLoad1.BackColor = System.Drawing.Color.Teal
        Me.btnLoad1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad1.ForeColor = System.Drawing.Color.White
        Me.btnLoad1.Location = New System.Drawing.Point(770, 184)
        Me.btnLoad1.Name = "btnLoad1"
        Me.btnLoad1.Size = New System.Drawing.Size(87, 35)
        Me.btnLoad1.TabIndex = 80
        Me.btnLoad1.Text = "Load Previous "
        Me.btnLoad1.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(19, 382)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 14)
        Me.Label10.TabIndex = 79
        Me.Label10.Text = "Sequence 5 :"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(19, 334)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 14)
        Me.Label9.TabIndex = 78
        Me.Label9.Text = "Sequence 4 :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(19, 238)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 14)
        Me.Label8.TabIndex = 77
        Me.Label8.Text = "Sequence 2 :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(19, 286)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 14)
        Me.Label7.TabIndex = 76
        Me.Label7.Text = "Sequence 3 :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(19, 190)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 14)
        Me.Label6.TabIndex = 75
        Me.Label6.Text = "Sequence 1 :"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Teal
        Me.Button2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(678, 651)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(87, 35)
        Me.Button2.TabIndex = 127
        Me.Button2.Text = "Proceed "
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1370, 749)
        Me.Controls.Add(Me.XpPanel1_Temp)
        Me.Controls.Add(Me.XPPanel_MainGroup)
        Me.Name = "Form3"
        Me.Text = "Form3"
        CType(Me.XPPanel_MainGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XPPanel_MainGroup.ResumeLayout(False)
        Me.XpPanel6_communication.ResumeLayout(False)
        Me.XpPanel6_communication.PerformLayout()
        Me.XpPanel5_info.ResumeLayout(False)
        Me.XpPanel5_info.PerformLayout()
        Me.XpPanel2_GenPara.ResumeLayout(False)
        Me.XpPanel2_GenPara.PerformLayout()
        CType(Me.txt_emissAnalog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XpPanel1_Temp.ResumeLayout(False)
        Me.XpPanel1_Temp.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
