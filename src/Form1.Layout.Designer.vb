Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.coke_ch32 = New System.Windows.Forms.CheckBox
        Me.coke_ch16 = New System.Windows.Forms.CheckBox
        Me.coke_ch31 = New System.Windows.Forms.CheckBox
        Me.coke_ch15 = New System.Windows.Forms.CheckBox
        Me.coke_ch30 = New System.Windows.Forms.CheckBox
        Me.coke_ch25 = New System.Windows.Forms.CheckBox
        Me.coke_ch29 = New System.Windows.Forms.CheckBox
        Me.coke_ch20 = New System.Windows.Forms.CheckBox
        Me.coke_ch28 = New System.Windows.Forms.CheckBox
        Me.coke_ch14 = New System.Windows.Forms.CheckBox
        Me.coke_ch27 = New System.Windows.Forms.CheckBox
        Me.coke_ch13 = New System.Windows.Forms.CheckBox
        Me.coke_ch26 = New System.Windows.Forms.CheckBox
        Me.coke_ch12 = New System.Windows.Forms.CheckBox
        Me.coke_ch11 = New System.Windows.Forms.CheckBox
        Me.coke_ch10 = New System.Windows.Forms.CheckBox
        Me.coke_ch24 = New System.Windows.Forms.CheckBox
        Me.coke_ch9 = New System.Windows.Forms.CheckBox
        Me.coke_ch23 = New System.Windows.Forms.CheckBox
        Me.coke_ch8 = New System.Windows.Forms.CheckBox
        Me.coke_ch22 = New System.Windows.Forms.CheckBox
        Me.coke_ch7 = New System.Windows.Forms.CheckBox
        Me.coke_ch21 = New System.Windows.Forms.CheckBox
        Me.coke_ch6 = New System.Windows.Forms.CheckBox
        Me.coke_ch5 = New System.Windows.Forms.CheckBox
        Me.coke_ch4 = New System.Windows.Forms.CheckBox
        Me.coke_ch19 = New System.Windows.Forms.CheckBox
        Me.coke_ch3 = New System.Windows.Forms.CheckBox
        Me.coke_ch18 = New System.Windows.Forms.CheckBox
        Me.coke_ch2 = New System.Windows.Forms.CheckBox
        Me.coke_ch17 = New System.Windows.Forms.CheckBox
        Me.coke_ch1 = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.mc_ch16 = New System.Windows.Forms.CheckBox
        Me.mc_ch32 = New System.Windows.Forms.CheckBox
        Me.mc_ch15 = New System.Windows.Forms.CheckBox
        Me.mc_ch25 = New System.Windows.Forms.CheckBox
        Me.mc_ch20 = New System.Windows.Forms.CheckBox
        Me.mc_ch14 = New System.Windows.Forms.CheckBox
        Me.mc_ch31 = New System.Windows.Forms.CheckBox
        Me.mc_ch13 = New System.Windows.Forms.CheckBox
        Me.mc_ch12 = New System.Windows.Forms.CheckBox
        Me.mc_ch11 = New System.Windows.Forms.CheckBox
        Me.mc_ch10 = New System.Windows.Forms.CheckBox
        Me.mc_ch24 = New System.Windows.Forms.CheckBox
        Me.mc_ch9 = New System.Windows.Forms.CheckBox
        Me.mc_ch30 = New System.Windows.Forms.CheckBox
        Me.mc_ch23 = New System.Windows.Forms.CheckBox
        Me.mc_ch8 = New System.Windows.Forms.CheckBox
        Me.mc_ch22 = New System.Windows.Forms.CheckBox
        Me.mc_ch7 = New System.Windows.Forms.CheckBox
        Me.mc_ch29 = New System.Windows.Forms.CheckBox
        Me.mc_ch21 = New System.Windows.Forms.CheckBox
        Me.mc_ch6 = New System.Windows.Forms.CheckBox
        Me.mc_ch5 = New System.Windows.Forms.CheckBox
        Me.mc_ch4 = New System.Windows.Forms.CheckBox
        Me.mc_ch28 = New System.Windows.Forms.CheckBox
        Me.mc_ch19 = New System.Windows.Forms.CheckBox
        Me.mc_ch3 = New System.Windows.Forms.CheckBox
        Me.mc_ch18 = New System.Windows.Forms.CheckBox
        Me.mc_ch27 = New System.Windows.Forms.CheckBox
        Me.mc_ch2 = New System.Windows.Forms.CheckBox
        Me.mc_ch17 = New System.Windows.Forms.CheckBox
        Me.mc_ch1 = New System.Windows.Forms.CheckBox
        Me.mc_ch26 = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ramp_ch32 = New System.Windows.Forms.CheckBox
        Me.ramp_ch16 = New System.Windows.Forms.CheckBox
        Me.ramp_ch15 = New System.Windows.Forms.CheckBox
        Me.ramp_ch31 = New System.Windows.Forms.CheckBox
        Me.ramp_ch20 = New System.Windows.Forms.CheckBox
        Me.ramp_ch14 = New System.Windows.Forms.CheckBox
        Me.ramp_ch30 = New System.Windows.Forms.CheckBox
        Me.ramp_ch13 = New System.Windows.Forms.CheckBox
        Me.ramp_ch12 = New System.Windows.Forms.CheckBox
        Me.ramp_ch29 = New System.Windows.Forms.CheckBox
        Me.ramp_ch11 = New System.Windows.Forms.CheckBox
        Me.ramp_ch10 = New System.Windows.Forms.CheckBox
        Me.ramp_ch28 = New System.Windows.Forms.CheckBox
        Me.ramp_ch24 = New System.Windows.Forms.CheckBox
        Me.ramp_ch25 = New System.Windows.Forms.CheckBox
        Me.ramp_ch27 = New System.Windows.Forms.CheckBox
        Me.ramp_ch9 = New System.Windows.Forms.CheckBox
        Me.ramp_ch23 = New System.Windows.Forms.CheckBox
        Me.ramp_ch26 = New System.Windows.Forms.CheckBox
        Me.ramp_ch8 = New System.Windows.Forms.CheckBox
        Me.ramp_ch22 = New System.Windows.Forms.CheckBox
        Me.ramp_ch7 = New System.Windows.Forms.CheckBox
        Me.ramp_ch21 = New System.Windows.Forms.CheckBox
        Me.ramp_ch6 = New System.Windows.Forms.CheckBox
        Me.ramp_ch5 = New System.Windows.Forms.CheckBox
        Me.ramp_ch4 = New System.Windows.Forms.CheckBox
        Me.ramp_ch19 = New System.Windows.Forms.CheckBox
        Me.ramp_ch3 = New System.Windows.Forms.CheckBox
        Me.ramp_ch18 = New System.Windows.Forms.CheckBox
        Me.ramp_ch2 = New System.Windows.Forms.CheckBox
        Me.ramp_ch17 = New System.Windows.Forms.CheckBox
        Me.ramp_ch1 = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.btnLoad1 = New System.Windows.Forms.Button
        Me.btnNew1 = New System.Windows.Forms.Button
        Me.btnClear1 = New System.Windows.Forms.Button
        Me.txtseq1 = New System.Windows.Forms.TextBox
        Me.txtseq2 = New System.Windows.Forms.TextBox
        Me.txtseq3 = New System.Windows.Forms.TextBox
        Me.txtseq4 = New System.Windows.Forms.TextBox
        Me.txtseq5 = New System.Windows.Forms.TextBox
        Me.txtseq6 = New System.Windows.Forms.TextBox
        Me.txtseq7 = New System.Windows.Forms.TextBox
        Me.txtseq8 = New System.Windows.Forms.TextBox
        Me.txtseq9 = New System.Windows.Forms.TextBox
        Me.txtseq10 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnClear2 = New System.Windows.Forms.Button
        Me.btnNew2 = New System.Windows.Forms.Button
        Me.btnLoad2 = New System.Windows.Forms.Button
        Me.btnClear3 = New System.Windows.Forms.Button
        Me.btnNew3 = New System.Windows.Forms.Button
        Me.btnLoad3 = New System.Windows.Forms.Button
        Me.btnClear4 = New System.Windows.Forms.Button
        Me.btnNew4 = New System.Windows.Forms.Button
        Me.btnLoad4 = New System.Windows.Forms.Button
        Me.btnClear5 = New System.Windows.Forms.Button
        Me.btnNew5 = New System.Windows.Forms.Button
        Me.btnLoad5 = New System.Windows.Forms.Button
        Me.btnClear6 = New System.Windows.Forms.Button
        Me.btnNew6 = New System.Windows.Forms.Button
        Me.btnLoad6 = New System.Windows.Forms.Button
        Me.btnClear7 = New System.Windows.Forms.Button
        Me.btnNew7 = New System.Windows.Forms.Button
        Me.btnLoad7 = New System.Windows.Forms.Button
        Me.btnClear8 = New System.Windows.Forms.Button
        Me.btnNew8 = New System.Windows.Forms.Button
        Me.btnLoad8 = New System.Windows.Forms.Button
        Me.btnClear9 = New System.Windows.Forms.Button
        Me.btnNew9 = New System.Windows.Forms.Button
        Me.btnLoad9 = New System.Windows.Forms.Button
        Me.btnClear10 = New System.Windows.Forms.Button
        Me.btnNew10 = New System.Windows.Forms.Button
        Me.btnLoad10 = New System.Windows.Forms.Button
        Me.lblDefSeq = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.coke_ch32)
        Me.GroupBox1.Controls.Add(Me.coke_ch16)
        Me.GroupBox1.Controls.Add(Me.coke_ch31)
        Me.GroupBox1.Controls.Add(Me.coke_ch15)
        Me.GroupBox1.Controls.Add(Me.coke_ch30)
        Me.GroupBox1.Controls.Add(Me.coke_ch25)
        Me.GroupBox1.Controls.Add(Me.coke_ch29)
        Me.GroupBox1.Controls.Add(Me.coke_ch20)
        Me.GroupBox1.Controls.Add(Me.coke_ch28)
        Me.GroupBox1.Controls.Add(Me.coke_ch14)
        Me.GroupBox1.Controls.Add(Me.coke_ch27)
        Me.GroupBox1.Controls.Add(Me.coke_ch13)
        Me.GroupBox1.Controls.Add(Me.coke_ch26)
        Me.GroupBox1.Controls.Add(Me.coke_ch12)
        Me.GroupBox1.Controls.Add(Me.coke_ch11)
        Me.GroupBox1.Controls.Add(Me.coke_ch10)
        Me.GroupBox1.Controls.Add(Me.coke_ch24)
        Me.GroupBox1.Controls.Add(Me.coke_ch9)
        Me.GroupBox1.Controls.Add(Me.coke_ch23)
        Me.GroupBox1.Controls.Add(Me.coke_ch8)
        Me.GroupBox1.Controls.Add(Me.coke_ch22)
        Me.GroupBox1.Controls.Add(Me.coke_ch7)
        Me.GroupBox1.Controls.Add(Me.coke_ch21)
        Me.GroupBox1.Controls.Add(Me.coke_ch6)
        Me.GroupBox1.Controls.Add(Me.coke_ch5)
        Me.GroupBox1.Controls.Add(Me.coke_ch4)
        Me.GroupBox1.Controls.Add(Me.coke_ch19)
        Me.GroupBox1.Controls.Add(Me.coke_ch3)
        Me.GroupBox1.Controls.Add(Me.coke_ch18)
        Me.GroupBox1.Controls.Add(Me.coke_ch2)
        Me.GroupBox1.Controls.Add(Me.coke_ch17)
        Me.GroupBox1.Controls.Add(Me.coke_ch1)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.GroupBox1.Location = New System.Drawing.Point(3, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1374, 59)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Coke Side"
        '
        'coke_ch32
        '
        Me.coke_ch32.AutoSize = True
        Me.coke_ch32.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch32.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch32.Location = New System.Drawing.Point(1316, 23)
        Me.coke_ch32.Name = "coke_ch32"
        Me.coke_ch32.Size = New System.Drawing.Size(45, 20)
        Me.coke_ch32.TabIndex = 15
        Me.coke_ch32.Text = "32"
        Me.coke_ch32.UseVisualStyleBackColor = True
        '
        'coke_ch16
        '
        Me.coke_ch16.AutoSize = True
        Me.coke_ch16.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch16.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch16.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch16.Location = New System.Drawing.Point(652, 23)
        Me.coke_ch16.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch16.Name = "coke_ch16"
        Me.coke_ch16.Size = New System.Drawing.Size(51, 21)
        Me.coke_ch16.TabIndex = 15
        Me.coke_ch16.Text = "16"
        Me.coke_ch16.UseVisualStyleBackColor = True
        '
        'coke_ch31
        '
        Me.coke_ch31.AutoSize = True
        Me.coke_ch31.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch31.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch31.Location = New System.Drawing.Point(1275, 23)
        Me.coke_ch31.Name = "coke_ch31"
        Me.coke_ch31.Size = New System.Drawing.Size(45, 20)
        Me.coke_ch31.TabIndex = 14
        Me.coke_ch31.Text = "31"
        Me.coke_ch31.UseVisualStyleBackColor = True
        '
        'coke_ch15
        '
        Me.coke_ch15.AutoSize = True
        Me.coke_ch15.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch15.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch15.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch15.Location = New System.Drawing.Point(607, 23)
        Me.coke_ch15.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch15.Name = "coke_ch15"
        Me.coke_ch15.Size = New System.Drawing.Size(51, 21)
        Me.coke_ch15.TabIndex = 14
        Me.coke_ch15.Text = "15"
        Me.coke_ch15.UseVisualStyleBackColor = True
        '
        'coke_ch30
        '
        Me.coke_ch30.AutoSize = True
        Me.coke_ch30.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch30.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch30.Location = New System.Drawing.Point(1234, 23)
        Me.coke_ch30.Name = "coke_ch30"
        Me.coke_ch30.Size = New System.Drawing.Size(45, 20)
        Me.coke_ch30.TabIndex = 13
        Me.coke_ch30.Text = "30"
        Me.coke_ch30.UseVisualStyleBackColor = True
        '
        'coke_ch25
        '
        Me.coke_ch25.AutoSize = True
        Me.coke_ch25.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch25.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch25.Location = New System.Drawing.Point(1029, 23)
        Me.coke_ch25.Name = "coke_ch25"
        Me.coke_ch25.Size = New System.Drawing.Size(45, 20)
        Me.coke_ch25.TabIndex = 8
        Me.coke_ch25.Text = "25"
        Me.coke_ch25.UseVisualStyleBackColor = True
        '
        'coke_ch29
        '
        Me.coke_ch29.AutoSize = True
        Me.coke_ch29.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch29.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch29.Location = New System.Drawing.Point(1193, 23)
        Me.coke_ch29.Name = "coke_ch29"
        Me.coke_ch29.Size = New System.Drawing.Size(45, 20)
        Me.coke_ch29.TabIndex = 12
        Me.coke_ch29.Text = "29"
        Me.coke_ch29.UseVisualStyleBackColor = True
        '
        'coke_ch20
        '
        Me.coke_ch20.AutoSize = True
        Me.coke_ch20.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch20.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch20.Location = New System.Drawing.Point(824, 23)
        Me.coke_ch20.Name = "coke_ch20"
        Me.coke_ch20.Size = New System.Drawing.Size(45, 20)
        Me.coke_ch20.TabIndex = 4
        Me.coke_ch20.Text = "20"
        Me.coke_ch20.UseVisualStyleBackColor = True
        '
        'coke_ch28
        '
        Me.coke_ch28.AutoSize = True
        Me.coke_ch28.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch28.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch28.Location = New System.Drawing.Point(1152, 23)
        Me.coke_ch28.Name = "coke_ch28"
        Me.coke_ch28.Size = New System.Drawing.Size(45, 20)
        Me.coke_ch28.TabIndex = 11
        Me.coke_ch28.Text = "28"
        Me.coke_ch28.UseVisualStyleBackColor = True
        '
        'coke_ch14
        '
        Me.coke_ch14.AutoSize = True
        Me.coke_ch14.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch14.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch14.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch14.Location = New System.Drawing.Point(560, 23)
        Me.coke_ch14.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch14.Name = "coke_ch14"
        Me.coke_ch14.Size = New System.Drawing.Size(51, 21)
        Me.coke_ch14.TabIndex = 13
        Me.coke_ch14.Text = "14"
        Me.coke_ch14.UseVisualStyleBackColor = True
        '
        'coke_ch27
        '
        Me.coke_ch27.AutoSize = True
        Me.coke_ch27.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch27.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch27.Location = New System.Drawing.Point(1111, 23)
        Me.coke_ch27.Name = "coke_ch27"
        Me.coke_ch27.Size = New System.Drawing.Size(45, 20)
        Me.coke_ch27.TabIndex = 10
        Me.coke_ch27.Text = "27"
        Me.coke_ch27.UseVisualStyleBackColor = True
        '
        'coke_ch13
        '
        Me.coke_ch13.AutoSize = True
        Me.coke_ch13.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch13.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch13.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch13.Location = New System.Drawing.Point(513, 23)
        Me.coke_ch13.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch13.Name = "coke_ch13"
        Me.coke_ch13.Size = New System.Drawing.Size(51, 21)
        Me.coke_ch13.TabIndex = 12
        Me.coke_ch13.Text = "13"
        Me.coke_ch13.UseVisualStyleBackColor = True
        '
        'coke_ch26
        '
        Me.coke_ch26.AutoSize = True
        Me.coke_ch26.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch26.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch26.Location = New System.Drawing.Point(1070, 23)
        Me.coke_ch26.Name = "coke_ch26"
        Me.coke_ch26.Size = New System.Drawing.Size(45, 20)
        Me.coke_ch26.TabIndex = 9
        Me.coke_ch26.Text = "26"
        Me.coke_ch26.UseVisualStyleBackColor = True
        '
        'coke_ch12
        '
        Me.coke_ch12.AutoSize = True
        Me.coke_ch12.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch12.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch12.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch12.Location = New System.Drawing.Point(466, 23)
        Me.coke_ch12.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch12.Name = "coke_ch12"
        Me.coke_ch12.Size = New System.Drawing.Size(51, 21)
        Me.coke_ch12.TabIndex = 11
        Me.coke_ch12.Text = "12"
        Me.coke_ch12.UseVisualStyleBackColor = True
        '
        'coke_ch11
        '
        Me.coke_ch11.AutoSize = True
        Me.coke_ch11.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch11.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch11.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch11.Location = New System.Drawing.Point(419, 23)
        Me.coke_ch11.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch11.Name = "coke_ch11"
        Me.coke_ch11.Size = New System.Drawing.Size(51, 21)
        Me.coke_ch11.TabIndex = 10
        Me.coke_ch11.Text = "11"
        Me.coke_ch11.UseVisualStyleBackColor = True
        '
        'coke_ch10
        '
        Me.coke_ch10.AutoSize = True
        Me.coke_ch10.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch10.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch10.Location = New System.Drawing.Point(372, 23)
        Me.coke_ch10.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch10.Name = "coke_ch10"
        Me.coke_ch10.Size = New System.Drawing.Size(51, 21)
        Me.coke_ch10.TabIndex = 9
        Me.coke_ch10.Text = "10"
        Me.coke_ch10.UseVisualStyleBackColor = True
        '
        'coke_ch24
        '
        Me.coke_ch24.AutoSize = True
        Me.coke_ch24.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch24.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch24.Location = New System.Drawing.Point(988, 23)
        Me.coke_ch24.Name = "coke_ch24"
        Me.coke_ch24.Size = New System.Drawing.Size(45, 20)
        Me.coke_ch24.TabIndex = 7
        Me.coke_ch24.Text = "24"
        Me.coke_ch24.UseVisualStyleBackColor = True
        '
        'coke_ch9
        '
        Me.coke_ch9.AutoSize = True
        Me.coke_ch9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch9.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch9.Location = New System.Drawing.Point(332, 23)
        Me.coke_ch9.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch9.Name = "coke_ch9"
        Me.coke_ch9.Size = New System.Drawing.Size(42, 21)
        Me.coke_ch9.TabIndex = 8
        Me.coke_ch9.Text = "9"
        Me.coke_ch9.UseVisualStyleBackColor = True
        '
        'coke_ch23
        '
        Me.coke_ch23.AutoSize = True
        Me.coke_ch23.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch23.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch23.Location = New System.Drawing.Point(947, 23)
        Me.coke_ch23.Name = "coke_ch23"
        Me.coke_ch23.Size = New System.Drawing.Size(45, 20)
        Me.coke_ch23.TabIndex = 6
        Me.coke_ch23.Text = "23"
        Me.coke_ch23.UseVisualStyleBackColor = True
        '
        'coke_ch8
        '
        Me.coke_ch8.AutoSize = True
        Me.coke_ch8.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch8.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch8.Location = New System.Drawing.Point(292, 23)
        Me.coke_ch8.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch8.Name = "coke_ch8"
        Me.coke_ch8.Size = New System.Drawing.Size(42, 21)
        Me.coke_ch8.TabIndex = 7
        Me.coke_ch8.Text = "8"
        Me.coke_ch8.UseVisualStyleBackColor = True
        '
        'coke_ch22
        '
        Me.coke_ch22.AutoSize = True
        Me.coke_ch22.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch22.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch22.Location = New System.Drawing.Point(906, 23)
        Me.coke_ch22.Name = "coke_ch22"
        Me.coke_ch22.Size = New System.Drawing.Size(45, 20)
        Me.coke_ch22.TabIndex = 5
        Me.coke_ch22.Text = "22"
        Me.coke_ch22.UseVisualStyleBackColor = True
        '
        'coke_ch7
        '
        Me.coke_ch7.AutoSize = True
        Me.coke_ch7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch7.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch7.Location = New System.Drawing.Point(252, 23)
        Me.coke_ch7.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch7.Name = "coke_ch7"
        Me.coke_ch7.Size = New System.Drawing.Size(42, 21)
        Me.coke_ch7.TabIndex = 6
        Me.coke_ch7.Text = "7"
        Me.coke_ch7.UseVisualStyleBackColor = True
        '
        'coke_ch21
        '
        Me.coke_ch21.AutoSize = True
        Me.coke_ch21.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch21.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch21.Location = New System.Drawing.Point(869, 23)
        Me.coke_ch21.Name = "coke_ch21"
        Me.coke_ch21.Size = New System.Drawing.Size(45, 20)
        Me.coke_ch21.TabIndex = 2
        Me.coke_ch21.Text = "21"
        Me.coke_ch21.UseVisualStyleBackColor = True
        '
        'coke_ch6
        '
        Me.coke_ch6.AutoSize = True
        Me.coke_ch6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch6.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch6.Location = New System.Drawing.Point(212, 23)
        Me.coke_ch6.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch6.Name = "coke_ch6"
        Me.coke_ch6.Size = New System.Drawing.Size(42, 21)
        Me.coke_ch6.TabIndex = 5
        Me.coke_ch6.Text = "6"
        Me.coke_ch6.UseVisualStyleBackColor = True
        '
        'coke_ch5
        '
        Me.coke_ch5.AutoSize = True
        Me.coke_ch5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch5.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch5.Location = New System.Drawing.Point(172, 23)
        Me.coke_ch5.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch5.Name = "coke_ch5"
        Me.coke_ch5.Size = New System.Drawing.Size(42, 21)
        Me.coke_ch5.TabIndex = 2
        Me.coke_ch5.Text = "5"
        Me.coke_ch5.UseVisualStyleBackColor = True
        '
        'coke_ch4
        '
        Me.coke_ch4.AutoSize = True
        Me.coke_ch4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch4.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch4.Location = New System.Drawing.Point(132, 23)
        Me.coke_ch4.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch4.Name = "coke_ch4"
        Me.coke_ch4.Size = New System.Drawing.Size(42, 21)
        Me.coke_ch4.TabIndex = 4
        Me.coke_ch4.Text = "4"
        Me.coke_ch4.UseVisualStyleBackColor = True
        '
        'coke_ch19
        '
        Me.coke_ch19.AutoSize = True
        Me.coke_ch19.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch19.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch19.Location = New System.Drawing.Point(783, 23)
        Me.coke_ch19.Name = "coke_ch19"
        Me.coke_ch19.Size = New System.Drawing.Size(45, 20)
        Me.coke_ch19.TabIndex = 3
        Me.coke_ch19.Text = "19"
        Me.coke_ch19.UseVisualStyleBackColor = True
        '
        'coke_ch3
        '
        Me.coke_ch3.AutoSize = True
        Me.coke_ch3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch3.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch3.Location = New System.Drawing.Point(92, 23)
        Me.coke_ch3.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch3.Name = "coke_ch3"
        Me.coke_ch3.Size = New System.Drawing.Size(42, 21)
        Me.coke_ch3.TabIndex = 3
        Me.coke_ch3.Text = "3"
        Me.coke_ch3.UseVisualStyleBackColor = True
        '
        'coke_ch18
        '
        Me.coke_ch18.AutoSize = True
        Me.coke_ch18.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch18.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch18.Location = New System.Drawing.Point(742, 23)
        Me.coke_ch18.Name = "coke_ch18"
        Me.coke_ch18.Size = New System.Drawing.Size(45, 20)
        Me.coke_ch18.TabIndex = 2
        Me.coke_ch18.Text = "18"
        Me.coke_ch18.UseVisualStyleBackColor = True
        '
        'coke_ch2
        '
        Me.coke_ch2.AutoSize = True
        Me.coke_ch2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch2.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch2.Location = New System.Drawing.Point(52, 23)
        Me.coke_ch2.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch2.Name = "coke_ch2"
        Me.coke_ch2.Size = New System.Drawing.Size(42, 21)
        Me.coke_ch2.TabIndex = 2
        Me.coke_ch2.Text = "2"
        Me.coke_ch2.UseVisualStyleBackColor = True
        '
        'coke_ch17
        '
        Me.coke_ch17.AutoSize = True
        Me.coke_ch17.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch17.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch17.Location = New System.Drawing.Point(704, 23)
        Me.coke_ch17.Name = "coke_ch17"
        Me.coke_ch17.Size = New System.Drawing.Size(45, 20)
        Me.coke_ch17.TabIndex = 1
        Me.coke_ch17.Text = "17"
        Me.coke_ch17.UseVisualStyleBackColor = True
        '
        'coke_ch1
        '
        Me.coke_ch1.AutoSize = True
        Me.coke_ch1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.coke_ch1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coke_ch1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.coke_ch1.Location = New System.Drawing.Point(12, 23)
        Me.coke_ch1.Margin = New System.Windows.Forms.Padding(5)
        Me.coke_ch1.Name = "coke_ch1"
        Me.coke_ch1.Size = New System.Drawing.Size(42, 21)
        Me.coke_ch1.TabIndex = 1
        Me.coke_ch1.Text = "1"
        Me.coke_ch1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.mc_ch16)
        Me.GroupBox2.Controls.Add(Me.mc_ch32)
        Me.GroupBox2.Controls.Add(Me.mc_ch15)
        Me.GroupBox2.Controls.Add(Me.mc_ch25)
        Me.GroupBox2.Controls.Add(Me.mc_ch20)
        Me.GroupBox2.Controls.Add(Me.mc_ch14)
        Me.GroupBox2.Controls.Add(Me.mc_ch31)
        Me.GroupBox2.Controls.Add(Me.mc_ch13)
        Me.GroupBox2.Controls.Add(Me.mc_ch12)
        Me.GroupBox2.Controls.Add(Me.mc_ch11)
        Me.GroupBox2.Controls.Add(Me.mc_ch10)
        Me.GroupBox2.Controls.Add(Me.mc_ch24)
        Me.GroupBox2.Controls.Add(Me.mc_ch9)
        Me.GroupBox2.Controls.Add(Me.mc_ch30)
        Me.GroupBox2.Controls.Add(Me.mc_ch23)
        Me.GroupBox2.Controls.Add(Me.mc_ch8)
        Me.GroupBox2.Controls.Add(Me.mc_ch22)
        Me.GroupBox2.Controls.Add(Me.mc_ch7)
        Me.GroupBox2.Controls.Add(Me.mc_ch29)
        Me.GroupBox2.Controls.Add(Me.mc_ch21)
        Me.GroupBox2.Controls.Add(Me.mc_ch6)
        Me.GroupBox2.Controls.Add(Me.mc_ch5)
        Me.GroupBox2.Controls.Add(Me.mc_ch4)
        Me.GroupBox2.Controls.Add(Me.mc_ch28)
        Me.GroupBox2.Controls.Add(Me.mc_ch19)
        Me.GroupBox2.Controls.Add(Me.mc_ch3)
        Me.GroupBox2.Controls.Add(Me.mc_ch18)
        Me.GroupBox2.Controls.Add(Me.mc_ch27)
        Me.GroupBox2.Controls.Add(Me.mc_ch2)
        Me.GroupBox2.Controls.Add(Me.mc_ch17)
        Me.GroupBox2.Controls.Add(Me.mc_ch1)
        Me.GroupBox2.Controls.Add(Me.mc_ch26)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.InfoText
        Me.GroupBox2.Location = New System.Drawing.Point(3, 58)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1374, 59)
        Me.GroupBox2.TabIndex = 16
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Machine Side"
        '
        'mc_ch16
        '
        Me.mc_ch16.AutoSize = True
        Me.mc_ch16.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch16.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch16.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch16.Location = New System.Drawing.Point(648, 18)
        Me.mc_ch16.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch16.Name = "mc_ch16"
        Me.mc_ch16.Size = New System.Drawing.Size(51, 21)
        Me.mc_ch16.TabIndex = 15
        Me.mc_ch16.Text = "16"
        Me.mc_ch16.UseVisualStyleBackColor = True
        '
        'mc_ch32
        '
        Me.mc_ch32.AutoSize = True
        Me.mc_ch32.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch32.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch32.Location = New System.Drawing.Point(1314, 18)
        Me.mc_ch32.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch32.Name = "mc_ch32"
        Me.mc_ch32.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch32.TabIndex = 15
        Me.mc_ch32.Text = "32"
        Me.mc_ch32.UseVisualStyleBackColor = True
        '
        'mc_ch15
        '
        Me.mc_ch15.AutoSize = True
        Me.mc_ch15.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch15.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch15.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch15.Location = New System.Drawing.Point(605, 18)
        Me.mc_ch15.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch15.Name = "mc_ch15"
        Me.mc_ch15.Size = New System.Drawing.Size(51, 21)
        Me.mc_ch15.TabIndex = 14
        Me.mc_ch15.Text = "15"
        Me.mc_ch15.UseVisualStyleBackColor = True
        '
        'mc_ch25
        '
        Me.mc_ch25.AutoSize = True
        Me.mc_ch25.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch25.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch25.Location = New System.Drawing.Point(1026, 19)
        Me.mc_ch25.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch25.Name = "mc_ch25"
        Me.mc_ch25.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch25.TabIndex = 8
        Me.mc_ch25.Text = "25"
        Me.mc_ch25.UseVisualStyleBackColor = True
        '
        'mc_ch20
        '
        Me.mc_ch20.AutoSize = True
        Me.mc_ch20.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch20.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch20.Location = New System.Drawing.Point(822, 19)
        Me.mc_ch20.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch20.Name = "mc_ch20"
        Me.mc_ch20.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch20.TabIndex = 4
        Me.mc_ch20.Text = "20"
        Me.mc_ch20.UseVisualStyleBackColor = True
        '
        'mc_ch14
        '
        Me.mc_ch14.AutoSize = True
        Me.mc_ch14.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch14.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch14.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch14.Location = New System.Drawing.Point(558, 18)
        Me.mc_ch14.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch14.Name = "mc_ch14"
        Me.mc_ch14.Size = New System.Drawing.Size(51, 21)
        Me.mc_ch14.TabIndex = 13
        Me.mc_ch14.Text = "14"
        Me.mc_ch14.UseVisualStyleBackColor = True
        '
        'mc_ch31
        '
        Me.mc_ch31.AutoSize = True
        Me.mc_ch31.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch31.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch31.Location = New System.Drawing.Point(1273, 18)
        Me.mc_ch31.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch31.Name = "mc_ch31"
        Me.mc_ch31.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch31.TabIndex = 14
        Me.mc_ch31.Text = "31"
        Me.mc_ch31.UseVisualStyleBackColor = True
        '
        'mc_ch13
        '
        Me.mc_ch13.AutoSize = True
        Me.mc_ch13.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch13.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch13.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch13.Location = New System.Drawing.Point(511, 18)
        Me.mc_ch13.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch13.Name = "mc_ch13"
        Me.mc_ch13.Size = New System.Drawing.Size(51, 21)
        Me.mc_ch13.TabIndex = 12
        Me.mc_ch13.Text = "13"
        Me.mc_ch13.UseVisualStyleBackColor = True
        '
        'mc_ch12
        '
        Me.mc_ch12.AutoSize = True
        Me.mc_ch12.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch12.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch12.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch12.Location = New System.Drawing.Point(464, 18)
        Me.mc_ch12.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch12.Name = "mc_ch12"
        Me.mc_ch12.Size = New System.Drawing.Size(51, 21)
        Me.mc_ch12.TabIndex = 11
        Me.mc_ch12.Text = "12"
        Me.mc_ch12.UseVisualStyleBackColor = True
        '
        'mc_ch11
        '
        Me.mc_ch11.AutoSize = True
        Me.mc_ch11.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch11.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch11.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch11.Location = New System.Drawing.Point(417, 18)
        Me.mc_ch11.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch11.Name = "mc_ch11"
        Me.mc_ch11.Size = New System.Drawing.Size(51, 21)
        Me.mc_ch11.TabIndex = 10
        Me.mc_ch11.Text = "11"
        Me.mc_ch11.UseVisualStyleBackColor = True
        '
        'mc_ch10
        '
        Me.mc_ch10.AutoSize = True
        Me.mc_ch10.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch10.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch10.Location = New System.Drawing.Point(370, 18)
        Me.mc_ch10.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch10.Name = "mc_ch10"
        Me.mc_ch10.Size = New System.Drawing.Size(51, 21)
        Me.mc_ch10.TabIndex = 9
        Me.mc_ch10.Text = "10"
        Me.mc_ch10.UseVisualStyleBackColor = True
        '
        'mc_ch24
        '
        Me.mc_ch24.AutoSize = True
        Me.mc_ch24.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch24.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch24.Location = New System.Drawing.Point(986, 19)
        Me.mc_ch24.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch24.Name = "mc_ch24"
        Me.mc_ch24.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch24.TabIndex = 7
        Me.mc_ch24.Text = "24"
        Me.mc_ch24.UseVisualStyleBackColor = True
        '
        'mc_ch9
        '
        Me.mc_ch9.AutoSize = True
        Me.mc_ch9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch9.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch9.Location = New System.Drawing.Point(330, 18)
        Me.mc_ch9.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch9.Name = "mc_ch9"
        Me.mc_ch9.Size = New System.Drawing.Size(42, 21)
        Me.mc_ch9.TabIndex = 8
        Me.mc_ch9.Text = "9"
        Me.mc_ch9.UseVisualStyleBackColor = True
        '
        'mc_ch30
        '
        Me.mc_ch30.AutoSize = True
        Me.mc_ch30.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch30.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch30.Location = New System.Drawing.Point(1232, 18)
        Me.mc_ch30.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch30.Name = "mc_ch30"
        Me.mc_ch30.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch30.TabIndex = 13
        Me.mc_ch30.Text = "30"
        Me.mc_ch30.UseVisualStyleBackColor = True
        '
        'mc_ch23
        '
        Me.mc_ch23.AutoSize = True
        Me.mc_ch23.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch23.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch23.Location = New System.Drawing.Point(945, 19)
        Me.mc_ch23.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch23.Name = "mc_ch23"
        Me.mc_ch23.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch23.TabIndex = 6
        Me.mc_ch23.Text = "23"
        Me.mc_ch23.UseVisualStyleBackColor = True
        '
        'mc_ch8
        '
        Me.mc_ch8.AutoSize = True
        Me.mc_ch8.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch8.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch8.Location = New System.Drawing.Point(290, 18)
        Me.mc_ch8.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch8.Name = "mc_ch8"
        Me.mc_ch8.Size = New System.Drawing.Size(42, 21)
        Me.mc_ch8.TabIndex = 7
        Me.mc_ch8.Text = "8"
        Me.mc_ch8.UseVisualStyleBackColor = True
        '
        'mc_ch22
        '
        Me.mc_ch22.AutoSize = True
        Me.mc_ch22.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch22.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch22.Location = New System.Drawing.Point(904, 19)
        Me.mc_ch22.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch22.Name = "mc_ch22"
        Me.mc_ch22.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch22.TabIndex = 5
        Me.mc_ch22.Text = "22"
        Me.mc_ch22.UseVisualStyleBackColor = True
        '
        'mc_ch7
        '
        Me.mc_ch7.AutoSize = True
        Me.mc_ch7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch7.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch7.Location = New System.Drawing.Point(250, 18)
        Me.mc_ch7.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch7.Name = "mc_ch7"
        Me.mc_ch7.Size = New System.Drawing.Size(42, 21)
        Me.mc_ch7.TabIndex = 6
        Me.mc_ch7.Text = "7"
        Me.mc_ch7.UseVisualStyleBackColor = True
        '
        'mc_ch29
        '
        Me.mc_ch29.AutoSize = True
        Me.mc_ch29.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch29.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch29.Location = New System.Drawing.Point(1191, 18)
        Me.mc_ch29.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch29.Name = "mc_ch29"
        Me.mc_ch29.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch29.TabIndex = 12
        Me.mc_ch29.Text = "29"
        Me.mc_ch29.UseVisualStyleBackColor = True
        '
        'mc_ch21
        '
        Me.mc_ch21.AutoSize = True
        Me.mc_ch21.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch21.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch21.Location = New System.Drawing.Point(867, 19)
        Me.mc_ch21.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch21.Name = "mc_ch21"
        Me.mc_ch21.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch21.TabIndex = 2
        Me.mc_ch21.Text = "21"
        Me.mc_ch21.UseVisualStyleBackColor = True
        '
        'mc_ch6
        '
        Me.mc_ch6.AutoSize = True
        Me.mc_ch6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch6.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch6.Location = New System.Drawing.Point(210, 18)
        Me.mc_ch6.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch6.Name = "mc_ch6"
        Me.mc_ch6.Size = New System.Drawing.Size(42, 21)
        Me.mc_ch6.TabIndex = 5
        Me.mc_ch6.Text = "6"
        Me.mc_ch6.UseVisualStyleBackColor = True
        '
        'mc_ch5
        '
        Me.mc_ch5.AutoSize = True
        Me.mc_ch5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch5.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch5.Location = New System.Drawing.Point(170, 18)
        Me.mc_ch5.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch5.Name = "mc_ch5"
        Me.mc_ch5.Size = New System.Drawing.Size(42, 21)
        Me.mc_ch5.TabIndex = 2
        Me.mc_ch5.Text = "5"
        Me.mc_ch5.UseVisualStyleBackColor = True
        '
        'mc_ch4
        '
        Me.mc_ch4.AutoSize = True
        Me.mc_ch4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch4.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch4.Location = New System.Drawing.Point(130, 18)
        Me.mc_ch4.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch4.Name = "mc_ch4"
        Me.mc_ch4.Size = New System.Drawing.Size(42, 21)
        Me.mc_ch4.TabIndex = 4
        Me.mc_ch4.Text = "4"
        Me.mc_ch4.UseVisualStyleBackColor = True
        '
        'mc_ch28
        '
        Me.mc_ch28.AutoSize = True
        Me.mc_ch28.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch28.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch28.Location = New System.Drawing.Point(1150, 18)
        Me.mc_ch28.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch28.Name = "mc_ch28"
        Me.mc_ch28.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch28.TabIndex = 11
        Me.mc_ch28.Text = "28"
        Me.mc_ch28.UseVisualStyleBackColor = True
        '
        'mc_ch19
        '
        Me.mc_ch19.AutoSize = True
        Me.mc_ch19.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch19.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch19.Location = New System.Drawing.Point(781, 19)
        Me.mc_ch19.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch19.Name = "mc_ch19"
        Me.mc_ch19.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch19.TabIndex = 3
        Me.mc_ch19.Text = "19"
        Me.mc_ch19.UseVisualStyleBackColor = True
        '
        'mc_ch3
        '
        Me.mc_ch3.AutoSize = True
        Me.mc_ch3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch3.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch3.Location = New System.Drawing.Point(90, 18)
        Me.mc_ch3.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch3.Name = "mc_ch3"
        Me.mc_ch3.Size = New System.Drawing.Size(42, 21)
        Me.mc_ch3.TabIndex = 3
        Me.mc_ch3.Text = "3"
        Me.mc_ch3.UseVisualStyleBackColor = True
        '
        'mc_ch18
        '
        Me.mc_ch18.AutoSize = True
        Me.mc_ch18.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch18.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch18.Location = New System.Drawing.Point(740, 18)
        Me.mc_ch18.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch18.Name = "mc_ch18"
        Me.mc_ch18.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch18.TabIndex = 2
        Me.mc_ch18.Text = "18"
        Me.mc_ch18.UseVisualStyleBackColor = True
        '
        'mc_ch27
        '
        Me.mc_ch27.AutoSize = True
        Me.mc_ch27.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch27.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch27.Location = New System.Drawing.Point(1109, 18)
        Me.mc_ch27.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch27.Name = "mc_ch27"
        Me.mc_ch27.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch27.TabIndex = 10
        Me.mc_ch27.Text = "27"
        Me.mc_ch27.UseVisualStyleBackColor = True
        '
        'mc_ch2
        '
        Me.mc_ch2.AutoSize = True
        Me.mc_ch2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch2.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch2.Location = New System.Drawing.Point(50, 18)
        Me.mc_ch2.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch2.Name = "mc_ch2"
        Me.mc_ch2.Size = New System.Drawing.Size(42, 21)
        Me.mc_ch2.TabIndex = 2
        Me.mc_ch2.Text = "2"
        Me.mc_ch2.UseVisualStyleBackColor = True
        '
        'mc_ch17
        '
        Me.mc_ch17.AutoSize = True
        Me.mc_ch17.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch17.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch17.Location = New System.Drawing.Point(701, 18)
        Me.mc_ch17.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch17.Name = "mc_ch17"
        Me.mc_ch17.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch17.TabIndex = 1
        Me.mc_ch17.Text = "17"
        Me.mc_ch17.UseVisualStyleBackColor = True
        '
        'mc_ch1
        '
        Me.mc_ch1.AutoSize = True
        Me.mc_ch1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.mc_ch1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch1.Location = New System.Drawing.Point(6, 17)
        Me.mc_ch1.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch1.Name = "mc_ch1"
        Me.mc_ch1.Size = New System.Drawing.Size(42, 21)
        Me.mc_ch1.TabIndex = 1
        Me.mc_ch1.Text = "1"
        Me.mc_ch1.UseVisualStyleBackColor = True
        '
        'mc_ch26
        '
        Me.mc_ch26.AutoSize = True
        Me.mc_ch26.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_ch26.ForeColor = System.Drawing.SystemColors.InfoText
        Me.mc_ch26.Location = New System.Drawing.Point(1068, 18)
        Me.mc_ch26.Margin = New System.Windows.Forms.Padding(0)
        Me.mc_ch26.Name = "mc_ch26"
        Me.mc_ch26.Size = New System.Drawing.Size(45, 20)
        Me.mc_ch26.TabIndex = 9
        Me.mc_ch26.Text = "26"
        Me.mc_ch26.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ramp_ch32)
        Me.GroupBox3.Controls.Add(Me.ramp_ch16)
        Me.GroupBox3.Controls.Add(Me.ramp_ch15)
        Me.GroupBox3.Controls.Add(Me.ramp_ch31)
        Me.GroupBox3.Controls.Add(Me.ramp_ch20)
        Me.GroupBox3.Controls.Add(Me.ramp_ch14)
        Me.GroupBox3.Controls.Add(Me.ramp_ch30)
        Me.GroupBox3.Controls.Add(Me.ramp_ch13)
        Me.GroupBox3.Controls.Add(Me.ramp_ch12)
        Me.GroupBox3.Controls.Add(Me.ramp_ch29)
        Me.GroupBox3.Controls.Add(Me.ramp_ch11)
        Me.GroupBox3.Controls.Add(Me.ramp_ch10)
        Me.GroupBox3.Controls.Add(Me.ramp_ch28)
        Me.GroupBox3.Controls.Add(Me.ramp_ch24)
        Me.GroupBox3.Controls.Add(Me.ramp_ch25)
        Me.GroupBox3.Controls.Add(Me.ramp_ch27)
        Me.GroupBox3.Controls.Add(Me.ramp_ch9)
        Me.GroupBox3.Controls.Add(Me.ramp_ch23)
        Me.GroupBox3.Controls.Add(Me.ramp_ch26)
        Me.GroupBox3.Controls.Add(Me.ramp_ch8)
        Me.GroupBox3.Controls.Add(Me.ramp_ch22)
        Me.GroupBox3.Controls.Add(Me.ramp_ch7)
        Me.GroupBox3.Controls.Add(Me.ramp_ch21)
        Me.GroupBox3.Controls.Add(Me.ramp_ch6)
        Me.GroupBox3.Controls.Add(Me.ramp_ch5)
        Me.GroupBox3.Controls.Add(Me.ramp_ch4)
        Me.GroupBox3.Controls.Add(Me.ramp_ch19)
        Me.GroupBox3.Controls.Add(Me.ramp_ch3)
        Me.GroupBox3.Controls.Add(Me.ramp_ch18)
        Me.GroupBox3.Controls.Add(Me.ramp_ch2)
        Me.GroupBox3.Controls.Add(Me.ramp_ch17)
        Me.GroupBox3.Controls.Add(Me.ramp_ch1)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.InfoText
        Me.GroupBox3.Location = New System.Drawing.Point(3, 106)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1374, 58)
        Me.GroupBox3.TabIndex = 16
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Ramp Side"
        '
        'ramp_ch32
        '
        Me.ramp_ch32.AutoSize = True
        Me.ramp_ch32.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch32.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch32.Location = New System.Drawing.Point(1311, 29)
        Me.ramp_ch32.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch32.Name = "ramp_ch32"
        Me.ramp_ch32.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch32.TabIndex = 15
        Me.ramp_ch32.Text = "32"
        Me.ramp_ch32.UseVisualStyleBackColor = True
        '
        'ramp_ch16
        '
        Me.ramp_ch16.AutoSize = True
        Me.ramp_ch16.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch16.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch16.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch16.Location = New System.Drawing.Point(649, 29)
        Me.ramp_ch16.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch16.Name = "ramp_ch16"
        Me.ramp_ch16.Size = New System.Drawing.Size(51, 21)
        Me.ramp_ch16.TabIndex = 15
        Me.ramp_ch16.Text = "16"
        Me.ramp_ch16.UseVisualStyleBackColor = True
        '
        'ramp_ch15
        '
        Me.ramp_ch15.AutoSize = True
        Me.ramp_ch15.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch15.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch15.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch15.Location = New System.Drawing.Point(605, 29)
        Me.ramp_ch15.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch15.Name = "ramp_ch15"
        Me.ramp_ch15.Size = New System.Drawing.Size(51, 21)
        Me.ramp_ch15.TabIndex = 14
        Me.ramp_ch15.Text = "15"
        Me.ramp_ch15.UseVisualStyleBackColor = True
        '
        'ramp_ch31
        '
        Me.ramp_ch31.AutoSize = True
        Me.ramp_ch31.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch31.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch31.Location = New System.Drawing.Point(1270, 29)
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
        Me.ramp_ch20.Location = New System.Drawing.Point(822, 29)
        Me.ramp_ch20.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch20.Name = "ramp_ch20"
        Me.ramp_ch20.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch20.TabIndex = 4
        Me.ramp_ch20.Text = "20"
        Me.ramp_ch20.UseVisualStyleBackColor = True
        '
        'ramp_ch14
        '
        Me.ramp_ch14.AutoSize = True
        Me.ramp_ch14.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch14.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch14.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch14.Location = New System.Drawing.Point(558, 29)
        Me.ramp_ch14.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch14.Name = "ramp_ch14"
        Me.ramp_ch14.Size = New System.Drawing.Size(51, 21)
        Me.ramp_ch14.TabIndex = 13
        Me.ramp_ch14.Text = "14"
        Me.ramp_ch14.UseVisualStyleBackColor = True
        '
        'ramp_ch30
        '
        Me.ramp_ch30.AutoSize = True
        Me.ramp_ch30.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch30.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch30.Location = New System.Drawing.Point(1229, 29)
        Me.ramp_ch30.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch30.Name = "ramp_ch30"
        Me.ramp_ch30.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch30.TabIndex = 13
        Me.ramp_ch30.Text = "30"
        Me.ramp_ch30.UseVisualStyleBackColor = True
        '
        'ramp_ch13
        '
        Me.ramp_ch13.AutoSize = True
        Me.ramp_ch13.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch13.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch13.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch13.Location = New System.Drawing.Point(511, 29)
        Me.ramp_ch13.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch13.Name = "ramp_ch13"
        Me.ramp_ch13.Size = New System.Drawing.Size(51, 21)
        Me.ramp_ch13.TabIndex = 12
        Me.ramp_ch13.Text = "13"
        Me.ramp_ch13.UseVisualStyleBackColor = True
        '
        'ramp_ch12
        '
        Me.ramp_ch12.AutoSize = True
        Me.ramp_ch12.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch12.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch12.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch12.Location = New System.Drawing.Point(464, 29)
        Me.ramp_ch12.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch12.Name = "ramp_ch12"
        Me.ramp_ch12.Size = New System.Drawing.Size(51, 21)
        Me.ramp_ch12.TabIndex = 11
        Me.ramp_ch12.Text = "12"
        Me.ramp_ch12.UseVisualStyleBackColor = True
        '
        'ramp_ch29
        '
        Me.ramp_ch29.AutoSize = True
        Me.ramp_ch29.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch29.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch29.Location = New System.Drawing.Point(1188, 29)
        Me.ramp_ch29.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch29.Name = "ramp_ch29"
        Me.ramp_ch29.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch29.TabIndex = 12
        Me.ramp_ch29.Text = "29"
        Me.ramp_ch29.UseVisualStyleBackColor = True
        '
        'ramp_ch11
        '
        Me.ramp_ch11.AutoSize = True
        Me.ramp_ch11.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch11.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch11.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch11.Location = New System.Drawing.Point(417, 29)
        Me.ramp_ch11.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch11.Name = "ramp_ch11"
        Me.ramp_ch11.Size = New System.Drawing.Size(51, 21)
        Me.ramp_ch11.TabIndex = 10
        Me.ramp_ch11.Text = "11"
        Me.ramp_ch11.UseVisualStyleBackColor = True
        '
        'ramp_ch10
        '
        Me.ramp_ch10.AutoSize = True
        Me.ramp_ch10.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch10.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch10.Location = New System.Drawing.Point(370, 29)
        Me.ramp_ch10.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch10.Name = "ramp_ch10"
        Me.ramp_ch10.Size = New System.Drawing.Size(51, 21)
        Me.ramp_ch10.TabIndex = 9
        Me.ramp_ch10.Text = "10"
        Me.ramp_ch10.UseVisualStyleBackColor = True
        '
        'ramp_ch28
        '
        Me.ramp_ch28.AutoSize = True
        Me.ramp_ch28.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch28.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch28.Location = New System.Drawing.Point(1147, 29)
        Me.ramp_ch28.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch28.Name = "ramp_ch28"
        Me.ramp_ch28.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch28.TabIndex = 11
        Me.ramp_ch28.Text = "28"
        Me.ramp_ch28.UseVisualStyleBackColor = True
        '
        'ramp_ch24
        '
        Me.ramp_ch24.AutoSize = True
        Me.ramp_ch24.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch24.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch24.Location = New System.Drawing.Point(986, 29)
        Me.ramp_ch24.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch24.Name = "ramp_ch24"
        Me.ramp_ch24.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch24.TabIndex = 7
        Me.ramp_ch24.Text = "24"
        Me.ramp_ch24.UseVisualStyleBackColor = True
        '
        'ramp_ch25
        '
        Me.ramp_ch25.AutoSize = True
        Me.ramp_ch25.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch25.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch25.Location = New System.Drawing.Point(1023, 29)
        Me.ramp_ch25.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch25.Name = "ramp_ch25"
        Me.ramp_ch25.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch25.TabIndex = 8
        Me.ramp_ch25.Text = "25"
        Me.ramp_ch25.UseVisualStyleBackColor = True
        '
        'ramp_ch27
        '
        Me.ramp_ch27.AutoSize = True
        Me.ramp_ch27.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch27.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch27.Location = New System.Drawing.Point(1109, 29)
        Me.ramp_ch27.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch27.Name = "ramp_ch27"
        Me.ramp_ch27.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch27.TabIndex = 10
        Me.ramp_ch27.Text = "27"
        Me.ramp_ch27.UseVisualStyleBackColor = True
        '
        'ramp_ch9
        '
        Me.ramp_ch9.AutoSize = True
        Me.ramp_ch9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch9.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch9.Location = New System.Drawing.Point(330, 29)
        Me.ramp_ch9.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch9.Name = "ramp_ch9"
        Me.ramp_ch9.Size = New System.Drawing.Size(42, 21)
        Me.ramp_ch9.TabIndex = 8
        Me.ramp_ch9.Text = "9"
        Me.ramp_ch9.UseVisualStyleBackColor = True
        '
        'ramp_ch23
        '
        Me.ramp_ch23.AutoSize = True
        Me.ramp_ch23.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch23.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch23.Location = New System.Drawing.Point(945, 29)
        Me.ramp_ch23.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch23.Name = "ramp_ch23"
        Me.ramp_ch23.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch23.TabIndex = 6
        Me.ramp_ch23.Text = "23"
        Me.ramp_ch23.UseVisualStyleBackColor = True
        '
        'ramp_ch26
        '
        Me.ramp_ch26.AutoSize = True
        Me.ramp_ch26.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch26.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch26.Location = New System.Drawing.Point(1068, 29)
        Me.ramp_ch26.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch26.Name = "ramp_ch26"
        Me.ramp_ch26.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch26.TabIndex = 9
        Me.ramp_ch26.Text = "26"
        Me.ramp_ch26.UseVisualStyleBackColor = True
        '
        'ramp_ch8
        '
        Me.ramp_ch8.AutoSize = True
        Me.ramp_ch8.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch8.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch8.Location = New System.Drawing.Point(290, 29)
        Me.ramp_ch8.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch8.Name = "ramp_ch8"
        Me.ramp_ch8.Size = New System.Drawing.Size(42, 21)
        Me.ramp_ch8.TabIndex = 7
        Me.ramp_ch8.Text = "8"
        Me.ramp_ch8.UseVisualStyleBackColor = True
        '
        'ramp_ch22
        '
        Me.ramp_ch22.AutoSize = True
        Me.ramp_ch22.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch22.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch22.Location = New System.Drawing.Point(904, 29)
        Me.ramp_ch22.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch22.Name = "ramp_ch22"
        Me.ramp_ch22.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch22.TabIndex = 5
        Me.ramp_ch22.Text = "22"
        Me.ramp_ch22.UseVisualStyleBackColor = True
        '
        'ramp_ch7
        '
        Me.ramp_ch7.AutoSize = True
        Me.ramp_ch7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch7.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch7.Location = New System.Drawing.Point(250, 29)
        Me.ramp_ch7.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch7.Name = "ramp_ch7"
        Me.ramp_ch7.Size = New System.Drawing.Size(42, 21)
        Me.ramp_ch7.TabIndex = 6
        Me.ramp_ch7.Text = "7"
        Me.ramp_ch7.UseVisualStyleBackColor = True
        '
        'ramp_ch21
        '
        Me.ramp_ch21.AutoSize = True
        Me.ramp_ch21.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch21.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch21.Location = New System.Drawing.Point(867, 29)
        Me.ramp_ch21.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch21.Name = "ramp_ch21"
        Me.ramp_ch21.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch21.TabIndex = 2
        Me.ramp_ch21.Text = "21"
        Me.ramp_ch21.UseVisualStyleBackColor = True
        '
        'ramp_ch6
        '
        Me.ramp_ch6.AutoSize = True
        Me.ramp_ch6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch6.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch6.Location = New System.Drawing.Point(210, 29)
        Me.ramp_ch6.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch6.Name = "ramp_ch6"
        Me.ramp_ch6.Size = New System.Drawing.Size(42, 21)
        Me.ramp_ch6.TabIndex = 5
        Me.ramp_ch6.Text = "6"
        Me.ramp_ch6.UseVisualStyleBackColor = True
        '
        'ramp_ch5
        '
        Me.ramp_ch5.AutoSize = True
        Me.ramp_ch5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch5.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch5.Location = New System.Drawing.Point(170, 29)
        Me.ramp_ch5.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch5.Name = "ramp_ch5"
        Me.ramp_ch5.Size = New System.Drawing.Size(42, 21)
        Me.ramp_ch5.TabIndex = 2
        Me.ramp_ch5.Text = "5"
        Me.ramp_ch5.UseVisualStyleBackColor = True
        '
        'ramp_ch4
        '
        Me.ramp_ch4.AutoSize = True
        Me.ramp_ch4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch4.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch4.Location = New System.Drawing.Point(130, 29)
        Me.ramp_ch4.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch4.Name = "ramp_ch4"
        Me.ramp_ch4.Size = New System.Drawing.Size(42, 21)
        Me.ramp_ch4.TabIndex = 4
        Me.ramp_ch4.Text = "4"
        Me.ramp_ch4.UseVisualStyleBackColor = True
        '
        'ramp_ch19
        '
        Me.ramp_ch19.AutoSize = True
        Me.ramp_ch19.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch19.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch19.Location = New System.Drawing.Point(781, 29)
        Me.ramp_ch19.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch19.Name = "ramp_ch19"
        Me.ramp_ch19.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch19.TabIndex = 3
        Me.ramp_ch19.Text = "19"
        Me.ramp_ch19.UseVisualStyleBackColor = True
        '
        'ramp_ch3
        '
        Me.ramp_ch3.AutoSize = True
        Me.ramp_ch3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch3.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch3.Location = New System.Drawing.Point(90, 29)
        Me.ramp_ch3.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch3.Name = "ramp_ch3"
        Me.ramp_ch3.Size = New System.Drawing.Size(42, 21)
        Me.ramp_ch3.TabIndex = 3
        Me.ramp_ch3.Text = "3"
        Me.ramp_ch3.UseVisualStyleBackColor = True
        '
        'ramp_ch18
        '
        Me.ramp_ch18.AutoSize = True
        Me.ramp_ch18.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch18.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch18.Location = New System.Drawing.Point(740, 29)
        Me.ramp_ch18.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch18.Name = "ramp_ch18"
        Me.ramp_ch18.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch18.TabIndex = 2
        Me.ramp_ch18.Text = "18"
        Me.ramp_ch18.UseVisualStyleBackColor = True
        '
        'ramp_ch2
        '
        Me.ramp_ch2.AutoSize = True
        Me.ramp_ch2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch2.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch2.Location = New System.Drawing.Point(50, 29)
        Me.ramp_ch2.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch2.Name = "ramp_ch2"
        Me.ramp_ch2.Size = New System.Drawing.Size(42, 21)
        Me.ramp_ch2.TabIndex = 2
        Me.ramp_ch2.Text = "2"
        Me.ramp_ch2.UseVisualStyleBackColor = True
        '
        'ramp_ch17
        '
        Me.ramp_ch17.AutoSize = True
        Me.ramp_ch17.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch17.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch17.Location = New System.Drawing.Point(702, 29)
        Me.ramp_ch17.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch17.Name = "ramp_ch17"
        Me.ramp_ch17.Size = New System.Drawing.Size(45, 20)
        Me.ramp_ch17.TabIndex = 1
        Me.ramp_ch17.Text = "17"
        Me.ramp_ch17.UseVisualStyleBackColor = True
        '
        'ramp_ch1
        '
        Me.ramp_ch1.AutoSize = True
        Me.ramp_ch1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ramp_ch1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ramp_ch1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ramp_ch1.Location = New System.Drawing.Point(12, 28)
        Me.ramp_ch1.Margin = New System.Windows.Forms.Padding(0)
        Me.ramp_ch1.Name = "ramp_ch1"
        Me.ramp_ch1.Size = New System.Drawing.Size(42, 21)
        Me.ramp_ch1.TabIndex = 1
        Me.ramp_ch1.Text = "1"
        Me.ramp_ch1.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(10, 221)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 14)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "Sequence 1 :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 314)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 14)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Sequence 3 :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(10, 271)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 14)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "Sequence 2 :"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(4, 367)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 14)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "Sequence 4 :"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(12, 413)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 14)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "Sequence 5 :"
        '
        'btnLoad1
        '
        Me.btnLoad1.BackColor = System.Drawing.Color.Teal
        Me.btnLoad1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad1.ForeColor = System.Drawing.Color.White
        Me.btnLoad1.Location = New System.Drawing.Point(1030, 211)
        Me.btnLoad1.Name = "btnLoad1"
        Me.btnLoad1.Size = New System.Drawing.Size(119, 35)
        Me.btnLoad1.TabIndex = 26
        Me.btnLoad1.Text = "Load Previous "
        Me.btnLoad1.UseVisualStyleBackColor = False
        '
        'btnNew1
        '
        Me.btnNew1.BackColor = System.Drawing.Color.Teal
        Me.btnNew1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew1.ForeColor = System.Drawing.Color.White
        Me.btnNew1.Location = New System.Drawing.Point(1278, 211)
        Me.btnNew1.Name = "btnNew1"
        Me.btnNew1.Size = New System.Drawing.Size(81, 35)
        Me.btnNew1.TabIndex = 27
        Me.btnNew1.Text = "Save "
        Me.btnNew1.UseVisualStyleBackColor = False
        '
        'btnClear1
        '
        Me.btnClear1.BackColor = System.Drawing.Color.Teal
        Me.btnClear1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear1.ForeColor = System.Drawing.Color.White
        Me.btnClear1.Location = New System.Drawing.Point(1165, 211)
        Me.btnClear1.Name = "btnClear1"
        Me.btnClear1.Size = New System.Drawing.Size(97, 35)
        Me.btnClear1.TabIndex = 30
        Me.btnClear1.Text = "Clear "
        Me.btnClear1.UseVisualStyleBackColor = False
        '
        'txtseq1
        '
        Me.txtseq1.BackColor = System.Drawing.Color.White
        Me.txtseq1.Location = New System.Drawing.Point(106, 211)
        Me.txtseq1.Multiline = True
        Me.txtseq1.Name = "txtseq1"
        Me.txtseq1.ReadOnly = True
        Me.txtseq1.Size = New System.Drawing.Size(885, 29)
        Me.txtseq1.TabIndex = 31
        '
        'txtseq2
        '
        Me.txtseq2.BackColor = System.Drawing.Color.White
        Me.txtseq2.Location = New System.Drawing.Point(106, 254)
        Me.txtseq2.Multiline = True
        Me.txtseq2.Name = "txtseq2"
        Me.txtseq2.ReadOnly = True
        Me.txtseq2.Size = New System.Drawing.Size(885, 29)
        Me.txtseq2.TabIndex = 32
        '
        'txtseq3
        '
        Me.txtseq3.BackColor = System.Drawing.Color.White
        Me.txtseq3.Location = New System.Drawing.Point(108, 302)
        Me.txtseq3.Multiline = True
        Me.txtseq3.Name = "txtseq3"
        Me.txtseq3.ReadOnly = True
        Me.txtseq3.Size = New System.Drawing.Size(885, 29)
        Me.txtseq3.TabIndex = 33
        '
        'txtseq4
        '
        Me.txtseq4.BackColor = System.Drawing.Color.White
        Me.txtseq4.Location = New System.Drawing.Point(106, 350)
        Me.txtseq4.Multiline = True
        Me.txtseq4.Name = "txtseq4"
        Me.txtseq4.ReadOnly = True
        Me.txtseq4.Size = New System.Drawing.Size(885, 29)
        Me.txtseq4.TabIndex = 34
        '
        'txtseq5
        '
        Me.txtseq5.BackColor = System.Drawing.Color.White
        Me.txtseq5.Location = New System.Drawing.Point(108, 398)
        Me.txtseq5.Multiline = True
        Me.txtseq5.Name = "txtseq5"
        Me.txtseq5.ReadOnly = True
        Me.txtseq5.Size = New System.Drawing.Size(885, 29)
        Me.txtseq5.TabIndex = 35
        '
        'txtseq6
        '
        Me.txtseq6.BackColor = System.Drawing.Color.White
        Me.txtseq6.Location = New System.Drawing.Point(108, 446)
        Me.txtseq6.Multiline = True
        Me.txtseq6.Name = "txtseq6"
        Me.txtseq6.ReadOnly = True
        Me.txtseq6.Size = New System.Drawing.Size(885, 29)
        Me.txtseq6.TabIndex = 36
        '
        'txtseq7
        '
        Me.txtseq7.BackColor = System.Drawing.Color.White
        Me.txtseq7.Location = New System.Drawing.Point(108, 494)
        Me.txtseq7.Multiline = True
        Me.txtseq7.Name = "txtseq7"
        Me.txtseq7.ReadOnly = True
        Me.txtseq7.Size = New System.Drawing.Size(885, 29)
        Me.txtseq7.TabIndex = 37
        '
        'txtseq8
        '
        Me.txtseq8.BackColor = System.Drawing.Color.White
        Me.txtseq8.Location = New System.Drawing.Point(108, 542)
        Me.txtseq8.Multiline = True
        Me.txtseq8.Name = "txtseq8"
        Me.txtseq8.ReadOnly = True
        Me.txtseq8.Size = New System.Drawing.Size(885, 29)
        Me.txtseq8.TabIndex = 38
        '
        'txtseq9
        '
        Me.txtseq9.BackColor = System.Drawing.Color.White
        Me.txtseq9.Location = New System.Drawing.Point(108, 590)
        Me.txtseq9.Multiline = True
        Me.txtseq9.Name = "txtseq9"
        Me.txtseq9.ReadOnly = True
        Me.txtseq9.Size = New System.Drawing.Size(885, 29)
        Me.txtseq9.TabIndex = 39
        '
        'txtseq10
        '
        Me.txtseq10.BackColor = System.Drawing.Color.White
        Me.txtseq10.Location = New System.Drawing.Point(106, 638)
        Me.txtseq10.Multiline = True
        Me.txtseq10.Name = "txtseq10"
        Me.txtseq10.ReadOnly = True
        Me.txtseq10.Size = New System.Drawing.Size(885, 29)
        Me.txtseq10.TabIndex = 40
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 457)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 14)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "Sequence 6:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 508)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 14)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "Sequence 7 :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 557)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 14)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "Sequence 8 :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(4, 604)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 14)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "Sequence 9 :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 653)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 14)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "Sequence  10 :"
        '
        'btnClear2
        '
        Me.btnClear2.BackColor = System.Drawing.Color.Teal
        Me.btnClear2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear2.ForeColor = System.Drawing.Color.White
        Me.btnClear2.Location = New System.Drawing.Point(1165, 261)
        Me.btnClear2.Name = "btnClear2"
        Me.btnClear2.Size = New System.Drawing.Size(97, 35)
        Me.btnClear2.TabIndex = 48
        Me.btnClear2.Text = "Clear "
        Me.btnClear2.UseVisualStyleBackColor = False
        '
        'btnNew2
        '
        Me.btnNew2.BackColor = System.Drawing.Color.Teal
        Me.btnNew2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew2.ForeColor = System.Drawing.Color.White
        Me.btnNew2.Location = New System.Drawing.Point(1278, 261)
        Me.btnNew2.Name = "btnNew2"
        Me.btnNew2.Size = New System.Drawing.Size(81, 35)
        Me.btnNew2.TabIndex = 47
        Me.btnNew2.Text = "Save "
        Me.btnNew2.UseVisualStyleBackColor = False
        '
        'btnLoad2
        '
        Me.btnLoad2.BackColor = System.Drawing.Color.Teal
        Me.btnLoad2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad2.ForeColor = System.Drawing.Color.White
        Me.btnLoad2.Location = New System.Drawing.Point(1030, 261)
        Me.btnLoad2.Name = "btnLoad2"
        Me.btnLoad2.Size = New System.Drawing.Size(119, 35)
        Me.btnLoad2.TabIndex = 46
        Me.btnLoad2.Text = "Load Previous "
        Me.btnLoad2.UseVisualStyleBackColor = False
        '
        'btnClear3
        '
        Me.btnClear3.BackColor = System.Drawing.Color.Teal
        Me.btnClear3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear3.ForeColor = System.Drawing.Color.White
        Me.btnClear3.Location = New System.Drawing.Point(1165, 309)
        Me.btnClear3.Name = "btnClear3"
        Me.btnClear3.Size = New System.Drawing.Size(97, 35)
        Me.btnClear3.TabIndex = 51
        Me.btnClear3.Text = "Clear "
        Me.btnClear3.UseVisualStyleBackColor = False
        '
        'btnNew3
        '
        Me.btnNew3.BackColor = System.Drawing.Color.Teal
        Me.btnNew3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew3.ForeColor = System.Drawing.Color.White
        Me.btnNew3.Location = New System.Drawing.Point(1278, 309)
        Me.btnNew3.Name = "btnNew3"
        Me.btnNew3.Size = New System.Drawing.Size(81, 35)
        Me.btnNew3.TabIndex = 50
        Me.btnNew3.Text = "Save "
        Me.btnNew3.UseVisualStyleBackColor = False
        '
        'btnLoad3
        '
        Me.btnLoad3.BackColor = System.Drawing.Color.Teal
        Me.btnLoad3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad3.ForeColor = System.Drawing.Color.White
        Me.btnLoad3.Location = New System.Drawing.Point(1030, 309)
        Me.btnLoad3.Name = "btnLoad3"
        Me.btnLoad3.Size = New System.Drawing.Size(119, 35)
        Me.btnLoad3.TabIndex = 49
        Me.btnLoad3.Text = "Load Previous "
        Me.btnLoad3.UseVisualStyleBackColor = False
        '
        'btnClear4
        '
        Me.btnClear4.BackColor = System.Drawing.Color.Teal
        Me.btnClear4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear4.ForeColor = System.Drawing.Color.White
        Me.btnClear4.Location = New System.Drawing.Point(1165, 357)
        Me.btnClear4.Name = "btnClear4"
        Me.btnClear4.Size = New System.Drawing.Size(97, 35)
        Me.btnClear4.TabIndex = 54
        Me.btnClear4.Text = "Clear "
        Me.btnClear4.UseVisualStyleBackColor = False
        '
        'btnNew4
        '
        Me.btnNew4.BackColor = System.Drawing.Color.Teal
        Me.btnNew4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew4.ForeColor = System.Drawing.Color.White
        Me.btnNew4.Location = New System.Drawing.Point(1278, 357)
        Me.btnNew4.Name = "btnNew4"
        Me.btnNew4.Size = New System.Drawing.Size(81, 35)
        Me.btnNew4.TabIndex = 53
        Me.btnNew4.Text = "Save "
        Me.btnNew4.UseVisualStyleBackColor = False
        '
        'btnLoad4
        '
        Me.btnLoad4.BackColor = System.Drawing.Color.Teal
        Me.btnLoad4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad4.ForeColor = System.Drawing.Color.White
        Me.btnLoad4.Location = New System.Drawing.Point(1030, 357)
        Me.btnLoad4.Name = "btnLoad4"
        Me.btnLoad4.Size = New System.Drawing.Size(119, 35)
        Me.btnLoad4.TabIndex = 52
        Me.btnLoad4.Text = "Load Previous "
        Me.btnLoad4.UseVisualStyleBackColor = False
        '
        'btnClear5
        '
        Me.btnClear5.BackColor = System.Drawing.Color.Teal
        Me.btnClear5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear5.ForeColor = System.Drawing.Color.White
        Me.btnClear5.Location = New System.Drawing.Point(1165, 403)
        Me.btnClear5.Name = "btnClear5"
        Me.btnClear5.Size = New System.Drawing.Size(97, 35)
        Me.btnClear5.TabIndex = 57
        Me.btnClear5.Text = "Clear "
        Me.btnClear5.UseVisualStyleBackColor = False
        '
        'btnNew5
        '
        Me.btnNew5.BackColor = System.Drawing.Color.Teal
        Me.btnNew5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew5.ForeColor = System.Drawing.Color.White
        Me.btnNew5.Location = New System.Drawing.Point(1278, 405)
        Me.btnNew5.Name = "btnNew5"
        Me.btnNew5.Size = New System.Drawing.Size(81, 35)
        Me.btnNew5.TabIndex = 56
        Me.btnNew5.Text = "Save "
        Me.btnNew5.UseVisualStyleBackColor = False
        '
        'btnLoad5
        '
        Me.btnLoad5.BackColor = System.Drawing.Color.Teal
        Me.btnLoad5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad5.ForeColor = System.Drawing.Color.White
        Me.btnLoad5.Location = New System.Drawing.Point(1030, 403)
        Me.btnLoad5.Name = "btnLoad5"
        Me.btnLoad5.Size = New System.Drawing.Size(119, 35)
        Me.btnLoad5.TabIndex = 55
        Me.btnLoad5.Text = "Load Previous "
        Me.btnLoad5.UseVisualStyleBackColor = False
        '
        'btnClear6
        '
        Me.btnClear6.BackColor = System.Drawing.Color.Teal
        Me.btnClear6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear6.ForeColor = System.Drawing.Color.White
        Me.btnClear6.Location = New System.Drawing.Point(1165, 453)
        Me.btnClear6.Name = "btnClear6"
        Me.btnClear6.Size = New System.Drawing.Size(97, 35)
        Me.btnClear6.TabIndex = 60
        Me.btnClear6.Text = "Clear "
        Me.btnClear6.UseVisualStyleBackColor = False
        '
        'btnNew6
        '
        Me.btnNew6.BackColor = System.Drawing.Color.Teal
        Me.btnNew6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew6.ForeColor = System.Drawing.Color.White
        Me.btnNew6.Location = New System.Drawing.Point(1277, 457)
        Me.btnNew6.Name = "btnNew6"
        Me.btnNew6.Size = New System.Drawing.Size(81, 35)
        Me.btnNew6.TabIndex = 59
        Me.btnNew6.Text = "Save "
        Me.btnNew6.UseVisualStyleBackColor = False
        '
        'btnLoad6
        '
        Me.btnLoad6.BackColor = System.Drawing.Color.Teal
        Me.btnLoad6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad6.ForeColor = System.Drawing.Color.White
        Me.btnLoad6.Location = New System.Drawing.Point(1030, 453)
        Me.btnLoad6.Name = "btnLoad6"
        Me.btnLoad6.Size = New System.Drawing.Size(119, 35)
        Me.btnLoad6.TabIndex = 58
        Me.btnLoad6.Text = "Load Previous "
        Me.btnLoad6.UseVisualStyleBackColor = False
        '
        'btnClear7
        '
        Me.btnClear7.BackColor = System.Drawing.Color.Teal
        Me.btnClear7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear7.ForeColor = System.Drawing.Color.White
        Me.btnClear7.Location = New System.Drawing.Point(1165, 498)
        Me.btnClear7.Name = "btnClear7"
        Me.btnClear7.Size = New System.Drawing.Size(97, 35)
        Me.btnClear7.TabIndex = 63
        Me.btnClear7.Text = "Clear "
        Me.btnClear7.UseVisualStyleBackColor = False
        '
        'btnNew7
        '
        Me.btnNew7.BackColor = System.Drawing.Color.Teal
        Me.btnNew7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew7.ForeColor = System.Drawing.Color.White
        Me.btnNew7.Location = New System.Drawing.Point(1278, 498)
        Me.btnNew7.Name = "btnNew7"
        Me.btnNew7.Size = New System.Drawing.Size(81, 35)
        Me.btnNew7.TabIndex = 62
        Me.btnNew7.Text = "Save "
        Me.btnNew7.UseVisualStyleBackColor = False
        '
        'btnLoad7
        '
        Me.btnLoad7.BackColor = System.Drawing.Color.Teal
        Me.btnLoad7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad7.ForeColor = System.Drawing.Color.White
        Me.btnLoad7.Location = New System.Drawing.Point(1030, 498)
        Me.btnLoad7.Name = "btnLoad7"
        Me.btnLoad7.Size = New System.Drawing.Size(119, 35)
        Me.btnLoad7.TabIndex = 61
        Me.btnLoad7.Text = "Load Previous "
        Me.btnLoad7.UseVisualStyleBackColor = False
        '
        'btnClear8
        '
        Me.btnClear8.BackColor = System.Drawing.Color.Teal
        Me.btnClear8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear8.ForeColor = System.Drawing.Color.White
        Me.btnClear8.Location = New System.Drawing.Point(1165, 549)
        Me.btnClear8.Name = "btnClear8"
        Me.btnClear8.Size = New System.Drawing.Size(97, 35)
        Me.btnClear8.TabIndex = 66
        Me.btnClear8.Text = "Clear "
        Me.btnClear8.UseVisualStyleBackColor = False
        '
        'btnNew8
        '
        Me.btnNew8.BackColor = System.Drawing.Color.Teal
        Me.btnNew8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew8.ForeColor = System.Drawing.Color.White
        Me.btnNew8.Location = New System.Drawing.Point(1278, 547)
        Me.btnNew8.Name = "btnNew8"
        Me.btnNew8.Size = New System.Drawing.Size(81, 35)
        Me.btnNew8.TabIndex = 65
        Me.btnNew8.Text = "Save "
        Me.btnNew8.UseVisualStyleBackColor = False
        '
        'btnLoad8
        '
        Me.btnLoad8.BackColor = System.Drawing.Color.Teal
        Me.btnLoad8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad8.ForeColor = System.Drawing.Color.White
        Me.btnLoad8.Location = New System.Drawing.Point(1030, 549)
        Me.btnLoad8.Name = "btnLoad8"
        Me.btnLoad8.Size = New System.Drawing.Size(119, 35)
        Me.btnLoad8.TabIndex = 64
        Me.btnLoad8.Text = "Load Previous "
        Me.btnLoad8.UseVisualStyleBackColor = False
        '
        'btnClear9
        '
        Me.btnClear9.BackColor = System.Drawing.Color.Teal
        Me.btnClear9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear9.ForeColor = System.Drawing.Color.White
        Me.btnClear9.Location = New System.Drawing.Point(1165, 594)
        Me.btnClear9.Name = "btnClear9"
        Me.btnClear9.Size = New System.Drawing.Size(97, 35)
        Me.btnClear9.TabIndex = 69
        Me.btnClear9.Text = "Clear "
        Me.btnClear9.UseVisualStyleBackColor = False
        '
        'btnNew9
        '
        Me.btnNew9.BackColor = System.Drawing.Color.Teal
        Me.btnNew9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew9.ForeColor = System.Drawing.Color.White
        Me.btnNew9.Location = New System.Drawing.Point(1278, 594)
        Me.btnNew9.Name = "btnNew9"
        Me.btnNew9.Size = New System.Drawing.Size(81, 35)
        Me.btnNew9.TabIndex = 68
        Me.btnNew9.Text = "Save "
        Me.btnNew9.UseVisualStyleBackColor = False
        '
        'btnLoad9
        '
        Me.btnLoad9.BackColor = System.Drawing.Color.Teal
        Me.btnLoad9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad9.ForeColor = System.Drawing.Color.White
        Me.btnLoad9.Location = New System.Drawing.Point(1030, 594)
        Me.btnLoad9.Name = "btnLoad9"
        Me.btnLoad9.Size = New System.Drawing.Size(119, 35)
        Me.btnLoad9.TabIndex = 67
        Me.btnLoad9.Text = "Load Previous "
        Me.btnLoad9.UseVisualStyleBackColor = False
        '
        'btnClear10
        '
        Me.btnClear10.BackColor = System.Drawing.Color.Teal
        Me.btnClear10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear10.ForeColor = System.Drawing.Color.White
        Me.btnClear10.Location = New System.Drawing.Point(1165, 635)
        Me.btnClear10.Name = "btnClear10"
        Me.btnClear10.Size = New System.Drawing.Size(97, 35)
        Me.btnClear10.TabIndex = 72
        Me.btnClear10.Text = "Clear "
        Me.btnClear10.UseVisualStyleBackColor = False
        '
        'btnNew10
        '
        Me.btnNew10.BackColor = System.Drawing.Color.Teal
        Me.btnNew10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew10.ForeColor = System.Drawing.Color.White
        Me.btnNew10.Location = New System.Drawing.Point(1278, 635)
        Me.btnNew10.Name = "btnNew10"
        Me.btnNew10.Size = New System.Drawing.Size(81, 35)
        Me.btnNew10.TabIndex = 71
        Me.btnNew10.Text = "Save "
        Me.btnNew10.UseVisualStyleBackColor = False
        '
        'btnLoad10
        '
        Me.btnLoad10.BackColor = System.Drawing.Color.Teal
        Me.btnLoad10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad10.ForeColor = System.Drawing.Color.White
        Me.btnLoad10.Location = New System.Drawing.Point(1030, 635)
        Me.btnLoad10.Name = "btnLoad10"
        Me.btnLoad10.Size = New System.Drawing.Size(119, 35)
        Me.btnLoad10.TabIndex = 70
        Me.btnLoad10.Text = "Load Previous "
        Me.btnLoad10.UseVisualStyleBackColor = False
        '
        'lblDefSeq
        '
        Me.lblDefSeq.BackColor = System.Drawing.Color.White
        Me.lblDefSeq.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefSeq.Location = New System.Drawing.Point(15, 173)
        Me.lblDefSeq.Name = "lblDefSeq"
        Me.lblDefSeq.Size = New System.Drawing.Size(1362, 23)
        Me.lblDefSeq.TabIndex = 73
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.MediumBlue
        Me.Button1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(1029, 666)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(119, 35)
        Me.Button1.TabIndex = 74
        Me.Button1.Text = "Proceed"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1370, 740)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblDefSeq)
        Me.Controls.Add(Me.btnClear10)
        Me.Controls.Add(Me.btnNew10)
        Me.Controls.Add(Me.btnLoad10)
        Me.Controls.Add(Me.btnClear9)
        Me.Controls.Add(Me.btnNew9)
        Me.Controls.Add(Me.btnLoad9)
        Me.Controls.Add(Me.btnClear8)
        Me.Controls.Add(Me.btnNew8)
        Me.Controls.Add(Me.btnLoad8)
        Me.Controls.Add(Me.btnClear7)
        Me.Controls.Add(Me.btnNew7)
        Me.Controls.Add(Me.btnLoad7)
        Me.Controls.Add(Me.btnClear6)
        Me.Controls.Add(Me.btnNew6)
        Me.Controls.Add(Me.btnLoad6)
        Me.Controls.Add(Me.btnClear5)
        Me.Controls.Add(Me.btnNew5)
        Me.Controls.Add(Me.btnLoad5)
        Me.Controls.Add(Me.btnClear4)
        Me.Controls.Add(Me.btnNew4)
        Me.Controls.Add(Me.btnLoad4)
        Me.Controls.Add(Me.btnClear3)
        Me.Controls.Add(Me.btnNew3)
        Me.Controls.Add(Me.btnLoad3)
        Me.Controls.Add(Me.btnClear2)
        Me.Controls.Add(Me.btnNew2)
        Me.Controls.Add(Me.btnLoad2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtseq10)
        Me.Controls.Add(Me.txtseq9)
        Me.Controls.Add(Me.txtseq8)
        Me.Controls.Add(Me.txtseq7)
        Me.Controls.Add(Me.txtseq6)
        Me.Controls.Add(Me.txtseq5)
        Me.Controls.Add(Me.txtseq4)
        Me.Controls.Add(Me.txtseq3)
        Me.Controls.Add(Me.txtseq2)
        Me.Controls.Add(Me.txtseq1)
        Me.Controls.Add(Me.btnClear1)
        Me.Controls.Add(Me.btnNew1)
        Me.Controls.Add(Me.btnLoad1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Form1"
        Me.Text = "Coke Oven "
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
