<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SalaryProcessing
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Button19 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.Button10 = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.Label47 = New System.Windows.Forms.Label
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.LType = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.LAmt = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.LRate = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.NYears = New System.Windows.Forms.NumericUpDown
        Me.Label17 = New System.Windows.Forms.Label
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker
        Me.Label18 = New System.Windows.Forms.Label
        Me.LPay = New System.Windows.Forms.TextBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Label41 = New System.Windows.Forms.Label
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        CType(Me.NYears, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Button9)
        Me.Panel10.Controls.Add(Me.TextBox22)
        Me.Panel10.Controls.Add(Me.Label12)
        Me.Panel10.Controls.Add(Me.Button10)
        Me.Panel10.Controls.Add(Me.TextBox30)
        Me.Panel10.Controls.Add(Me.Label11)
        Me.Panel10.Controls.Add(Me.TextBox29)
        Me.Panel10.Controls.Add(Me.Label37)
        Me.Panel10.Controls.Add(Me.TextBox28)
        Me.Panel10.Controls.Add(Me.Label36)
        Me.Panel10.Location = New System.Drawing.Point(250, 100)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(250, 140)
        Me.Panel10.TabIndex = 0
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(10, 8)
        Me.Label36.Name = "Label36"
        Me.Label36.TabIndex = 1
        Me.Label36.Text = "Bonus"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(110, 5)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Text = "0"
        Me.TextBox28.Size = New System.Drawing.Size(70, 20)
        Me.TextBox28.TabIndex = 2
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(10, 34)
        Me.Label37.Name = "Label37"
        Me.Label37.TabIndex = 3
        Me.Label37.Text = "Commision"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(110, 31)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Text = "0"
        Me.TextBox29.Size = New System.Drawing.Size(70, 20)
        Me.TextBox29.TabIndex = 4
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 60)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Total Earnings"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(110, 57)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Text = "0"
        Me.TextBox30.Size = New System.Drawing.Size(70, 20)
        Me.TextBox30.TabIndex = 6
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(185, 56)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(58, 23)
        Me.Button10.TabIndex = 7
        Me.Button10.Text = "Total"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 86)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "Net Pay"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(110, 83)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Text = "0"
        Me.TextBox22.Size = New System.Drawing.Size(70, 20)
        Me.TextBox22.TabIndex = 9
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(185, 82)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(58, 23)
        Me.Button9.TabIndex = 10
        Me.Button9.Text = "Net Pay"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Button18)
        Me.Panel11.Controls.Add(Me.Button17)
        Me.Panel11.Controls.Add(Me.TextBox39)
        Me.Panel11.Controls.Add(Me.Label46)
        Me.Panel11.Controls.Add(Me.TextBox35)
        Me.Panel11.Controls.Add(Me.Label50)
        Me.Panel11.Controls.Add(Me.TextBox42)
        Me.Panel11.Controls.Add(Me.Label49)
        Me.Panel11.Controls.Add(Me.TextBox41)
        Me.Panel11.Controls.Add(Me.Label48)
        Me.Panel11.Controls.Add(Me.TextBox40)
        Me.Panel11.Controls.Add(Me.Label47)
        Me.Panel11.Location = New System.Drawing.Point(510, 100)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(255, 170)
        Me.Panel11.TabIndex = 11
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(10, 8)
        Me.Label47.Name = "Label47"
        Me.Label47.TabIndex = 12
        Me.Label47.Text = "Loan"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(110, 5)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Text = "0"
        Me.TextBox40.Size = New System.Drawing.Size(130, 20)
        Me.TextBox40.TabIndex = 13
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(10, 34)
        Me.Label48.Name = "Label48"
        Me.Label48.TabIndex = 14
        Me.Label48.Text = "Telephone"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(110, 31)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Text = "0"
        Me.TextBox41.Size = New System.Drawing.Size(130, 20)
        Me.TextBox41.TabIndex = 15
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(10, 60)
        Me.Label49.Name = "Label49"
        Me.Label49.TabIndex = 16
        Me.Label49.Text = "Salary Advance"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(110, 57)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Text = "0"
        Me.TextBox42.Size = New System.Drawing.Size(130, 20)
        Me.TextBox42.TabIndex = 17
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(10, 86)
        Me.Label50.Name = "Label50"
        Me.Label50.TabIndex = 18
        Me.Label50.Text = "Others"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(110, 83)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Text = "0"
        Me.TextBox35.Size = New System.Drawing.Size(130, 20)
        Me.TextBox35.TabIndex = 19
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(10, 112)
        Me.Label46.Name = "Label46"
        Me.Label46.TabIndex = 20
        Me.Label46.Text = "Total Deduction"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(110, 109)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Text = "0"
        Me.TextBox39.Size = New System.Drawing.Size(130, 20)
        Me.TextBox39.TabIndex = 21
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(110, 138)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(60, 23)
        Me.Button17.TabIndex = 22
        Me.Button17.Text = "Total"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(180, 138)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(60, 23)
        Me.Button18.TabIndex = 23
        Me.Button18.Text = "Clear"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Button14)
        Me.Panel12.Controls.Add(Me.Button13)
        Me.Panel12.Controls.Add(Me.Button12)
        Me.Panel12.Controls.Add(Me.Button11)
        Me.Panel12.Controls.Add(Me.Button2)
        Me.Panel12.Controls.Add(Me.TextBox34)
        Me.Panel12.Controls.Add(Me.TextBox33)
        Me.Panel12.Controls.Add(Me.Label40)
        Me.Panel12.Controls.Add(Me.TextBox32)
        Me.Panel12.Controls.Add(Me.Label39)
        Me.Panel12.Controls.Add(Me.TextBox31)
        Me.Panel12.Controls.Add(Me.Label38)
        Me.Panel12.Location = New System.Drawing.Point(12, 450)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(755, 95)
        Me.Panel12.TabIndex = 24
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(10, 13)
        Me.Label38.Name = "Label38"
        Me.Label38.TabIndex = 25
        Me.Label38.Text = "OT Hours"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(80, 10)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(80, 20)
        Me.TextBox31.TabIndex = 26
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(180, 13)
        Me.Label39.Name = "Label39"
        Me.Label39.TabIndex = 27
        Me.Label39.Text = "OT Rate"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(250, 10)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(80, 20)
        Me.TextBox32.TabIndex = 28
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(350, 13)
        Me.Label40.Name = "Label40"
        Me.Label40.TabIndex = 29
        Me.Label40.Text = "OT Amount"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(430, 10)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(80, 20)
        Me.TextBox33.TabIndex = 30
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(540, 10)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(80, 20)
        Me.TextBox34.TabIndex = 31
        Me.TextBox34.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(10, 50)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 23)
        Me.Button2.TabIndex = 32
        Me.Button2.Text = "Calculate"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(100, 50)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(80, 23)
        Me.Button11.TabIndex = 33
        Me.Button11.Text = "Save"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(190, 50)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(80, 23)
        Me.Button12.TabIndex = 34
        Me.Button12.Text = "Clear"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(280, 50)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(80, 23)
        Me.Button13.TabIndex = 35
        Me.Button13.Text = "Next"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(370, 50)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(80, 23)
        Me.Button14.TabIndex = 36
        Me.Button14.Text = "Exit"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(22, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "Employee ID"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(122, 10)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(140, 20)
        Me.ComboBox1.TabIndex = 38
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(270, 9)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(60, 23)
        Me.Button19.TabIndex = 39
        Me.Button19.Text = "Show"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(420, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "Salary Date"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(520, 10)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker2.TabIndex = 41
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(22, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 42
        Me.Label3.Text = "Name"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(122, 36)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(200, 20)
        Me.TextBox1.TabIndex = 43
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(420, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "Department"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(520, 36)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(200, 20)
        Me.TextBox2.TabIndex = 45
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(22, 65)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 46
        Me.Label5.Text = "Profession"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(122, 62)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(200, 20)
        Me.TextBox3.TabIndex = 47
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(420, 65)
        Me.Label45.Name = "Label45"
        Me.Label45.TabIndex = 48
        Me.Label45.Text = "Branch"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(520, 62)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(200, 20)
        Me.TextBox45.TabIndex = 49
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(730, 62)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(30, 20)
        Me.TextBox46.TabIndex = 50
        Me.TextBox46.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(22, 103)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 51
        Me.Label6.Text = "Basic"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(122, 100)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(110, 20)
        Me.TextBox4.TabIndex = 52
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(22, 129)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 53
        Me.Label7.Text = "Housing"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(122, 126)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(110, 20)
        Me.TextBox5.TabIndex = 54
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(22, 155)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 55
        Me.Label8.Text = "Transport"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(122, 152)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(110, 20)
        Me.TextBox6.TabIndex = 56
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(22, 181)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 57
        Me.Label9.Text = "Fuel"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(122, 178)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(110, 20)
        Me.TextBox7.TabIndex = 58
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(22, 207)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 59
        Me.Label10.Text = "Other"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(122, 204)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(110, 20)
        Me.TextBox8.TabIndex = 60
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(22, 253)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 61
        Me.Label13.Text = "Loan Type"
        '
        'LType
        '
        Me.LType.Location = New System.Drawing.Point(122, 250)
        Me.LType.Name = "LType"
        Me.LType.Size = New System.Drawing.Size(140, 20)
        Me.LType.TabIndex = 62
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(22, 279)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 63
        Me.Label14.Text = "Loan Amount"
        '
        'LAmt
        '
        Me.LAmt.Location = New System.Drawing.Point(122, 276)
        Me.LAmt.Name = "LAmt"
        Me.LAmt.Size = New System.Drawing.Size(140, 20)
        Me.LAmt.TabIndex = 64
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(22, 305)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 65
        Me.Label15.Text = "Rate (%)"
        '
        'LRate
        '
        Me.LRate.Location = New System.Drawing.Point(122, 302)
        Me.LRate.Name = "LRate"
        Me.LRate.Size = New System.Drawing.Size(140, 20)
        Me.LRate.TabIndex = 66
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(22, 331)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 67
        Me.Label16.Text = "Years"
        '
        'NYears
        '
        Me.NYears.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NYears.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NYears.Location = New System.Drawing.Point(122, 328)
        Me.NYears.Name = "NYears"
        Me.NYears.Size = New System.Drawing.Size(140, 20)
        Me.NYears.TabIndex = 68
        Me.NYears.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(22, 357)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 69
        Me.Label17.Text = "Loan Date"
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Location = New System.Drawing.Point(122, 354)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker3.TabIndex = 70
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(22, 383)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 71
        Me.Label18.Text = "Instalment"
        '
        'LPay
        '
        Me.LPay.Location = New System.Drawing.Point(122, 380)
        Me.LPay.Name = "LPay"
        Me.LPay.Size = New System.Drawing.Size(140, 20)
        Me.LPay.TabIndex = 72
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(22, 410)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 73
        Me.Button6.Text = "Calculate"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(102, 410)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 74
        Me.Button7.Text = "Clear"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(182, 410)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 75
        Me.Button8.Text = "Apply"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(520, 283)
        Me.Label41.Name = "Label41"
        Me.Label41.TabIndex = 76
        Me.Label41.Text = "Opening"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(610, 280)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Text = "0"
        Me.TextBox36.Size = New System.Drawing.Size(80, 20)
        Me.TextBox36.TabIndex = 77
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(520, 309)
        Me.Label42.Name = "Label42"
        Me.Label42.TabIndex = 78
        Me.Label42.Text = "Taken"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(610, 306)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Text = "0"
        Me.TextBox37.Size = New System.Drawing.Size(80, 20)
        Me.TextBox37.TabIndex = 79
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(520, 335)
        Me.Label43.Name = "Label43"
        Me.Label43.TabIndex = 80
        Me.Label43.Text = "Paid"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(610, 332)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Text = "0"
        Me.TextBox38.Size = New System.Drawing.Size(80, 20)
        Me.TextBox38.TabIndex = 81
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(520, 361)
        Me.Label44.Name = "Label44"
        Me.Label44.TabIndex = 82
        Me.Label44.Text = "Closing"
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(610, 358)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Text = "0"
        Me.TextBox43.Size = New System.Drawing.Size(80, 20)
        Me.TextBox43.TabIndex = 83
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(695, 279)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(70, 23)
        Me.Button16.TabIndex = 84
        Me.Button16.Text = "Opening"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(695, 357)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(70, 23)
        Me.Button15.TabIndex = 85
        Me.Button15.Text = "Closing"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(610, 385)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(80, 20)
        Me.TextBox44.TabIndex = 86
        Me.TextBox44.Visible = False
        '
        'SalaryProcessing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(780, 560)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.TextBox36)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.LPay)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.DateTimePicker3)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.NYears)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.LRate)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.LAmt)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.LType)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox46)
        Me.Controls.Add(Me.TextBox45)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "SalaryProcessing"
        Me.Text = "SalaryProcessing"
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.NYears, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
End Class
