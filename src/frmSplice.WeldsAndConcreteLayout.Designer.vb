Partial Class frmSplice
    Inherits System.Windows.Forms.Form

    'NOTE: the following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Label256
        '
        Me.Label256.Size = New System.Drawing.Size(23, 13)
        Me.Label256.TabIndex = 7
        Me.Label256.Text = "mm"
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.Location = New System.Drawing.Point(12, 25)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(40, 13)
        Me.Label257.TabIndex = 0
        Me.Label257.Text = "Length"
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.Location = New System.Drawing.Point(207, 25)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(23, 13)
        Me.Label258.TabIndex = 3
        Me.Label258.Text = "mm"
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(127, 23)
        Me.TextBox1.MaxLength = 8
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(74, 18)
        Me.TextBox1.TabIndex = 2
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Location = New System.Drawing.Point(111, 49)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(10, 13)
        Me.Label259.TabIndex = 5
        Me.Label259.Text = ":"
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.Location = New System.Drawing.Point(111, 25)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(10, 13)
        Me.Label260.TabIndex = 1
        Me.Label260.Text = ":"
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.Location = New System.Drawing.Point(12, 50)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(38, 13)
        Me.Label261.TabIndex = 4
        Me.Label261.Text = "Height"
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Location = New System.Drawing.Point(127, 47)
        Me.TextBox2.MaxLength = 8
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(74, 18)
        Me.TextBox2.TabIndex = 6
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Location = New System.Drawing.Point(127, 72)
        Me.TextBox3.MaxLength = 8
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(74, 18)
        Me.TextBox3.TabIndex = 10
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.ForeColor = System.Drawing.Color.Purple
        Me.CheckBox2.Location = New System.Drawing.Point(9, 148)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(133, 17)
        Me.CheckBox2.TabIndex = 3
        Me.CheckBox2.Text = "&Copy from Left Section"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.ForeColor = System.Drawing.Color.Purple
        Me.CheckBox3.Location = New System.Drawing.Point(7, 19)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(125, 17)
        Me.CheckBox3.TabIndex = 0
        Me.CheckBox3.Text = "Consider &Web Plates"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label262)
        Me.GroupBox4.Controls.Add(Me.Label263)
        Me.GroupBox4.Controls.Add(Me.Label264)
        Me.GroupBox4.Controls.Add(Me.TextBox4)
        Me.GroupBox4.Controls.Add(Me.Label265)
        Me.GroupBox4.Controls.Add(Me.Label266)
        Me.GroupBox4.Controls.Add(Me.TextBox5)
        Me.GroupBox4.Controls.Add(Me.Label267)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox4.Location = New System.Drawing.Point(9, 339)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(319, 55)
        Me.GroupBox4.TabIndex = 9
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Material Properties"
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.Location = New System.Drawing.Point(167, 25)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(19, 13)
        Me.Label262.TabIndex = 4
        Me.Label262.Text = "Fu"
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.Location = New System.Drawing.Point(280, 26)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(29, 13)
        Me.Label263.TabIndex = 7
        Me.Label263.Text = "MPa"
        '
        'Label264
        '
        Me.Label264.AutoSize = True
        Me.Label264.Location = New System.Drawing.Point(186, 25)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(10, 13)
        Me.Label264.TabIndex = 5
        Me.Label264.Text = ":"
        '
        'TextBox4
        '
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.Enabled = False
        Me.TextBox4.Location = New System.Drawing.Point(200, 23)
        Me.TextBox4.MaxLength = 8
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(74, 18)
        Me.TextBox4.TabIndex = 6
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label265
        '
        Me.Label265.AutoSize = True
        Me.Label265.Location = New System.Drawing.Point(12, 25)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(18, 13)
        Me.Label265.TabIndex = 0
        Me.Label265.Text = "Fy"
        '
        'Label266
        '
        Me.Label266.AutoSize = True
        Me.Label266.Location = New System.Drawing.Point(125, 25)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(29, 13)
        Me.Label266.TabIndex = 3
        Me.Label266.Text = "MPa"
        '
        'TextBox5
        '
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox5.Enabled = False
        Me.TextBox5.Location = New System.Drawing.Point(45, 23)
        Me.TextBox5.MaxLength = 8
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(74, 18)
        Me.TextBox5.TabIndex = 2
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label267
        '
        Me.Label267.AutoSize = True
        Me.Label267.Location = New System.Drawing.Point(31, 25)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(10, 13)
        Me.Label267.TabIndex = 1
        Me.Label267.Text = ":"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.DropDownWidth = 106
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(9, 299)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(106, 21)
        Me.ComboBox3.TabIndex = 6
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.DropDownWidth = 106
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.IntegralHeight = False
        Me.ComboBox4.Location = New System.Drawing.Point(142, 299)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(106, 21)
        Me.ComboBox4.TabIndex = 8
        '
        'Label268
        '
        Me.Label268.AutoSize = True
        Me.Label268.Location = New System.Drawing.Point(139, 283)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(79, 13)
        Me.Label268.TabIndex = 7
        Me.Label268.Text = "Material G&rade:"
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.Location = New System.Drawing.Point(6, 283)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(96, 13)
        Me.Label269.TabIndex = 5
        Me.Label269.Text = "&Material Database:"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label270)
        Me.GroupBox5.Controls.Add(Me.Label271)
        Me.GroupBox5.Controls.Add(Me.Label272)
        Me.GroupBox5.Controls.Add(Me.Label273)
        Me.GroupBox5.Controls.Add(Me.Label274)
        Me.GroupBox5.Controls.Add(Me.Label275)
        Me.GroupBox5.Controls.Add(Me.TextBox6)
        Me.GroupBox5.Controls.Add(Me.Label276)
        Me.GroupBox5.Controls.Add(Me.Label277)
        Me.GroupBox5.Controls.Add(Me.Label278)
        Me.GroupBox5.Controls.Add(Me.TextBox7)
        Me.GroupBox5.Controls.Add(Me.TextBox8)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox5.Location = New System.Drawing.Point(7, 42)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(311, 101)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Left Section"
        '
        'Label270
        '
        Me.Label270.AutoSize = True
        Me.Label270.Location = New System.Drawing.Point(207, 75)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(23, 13)
        Me.Label270.TabIndex = 11
        Me.Label270.Text = "mm"
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.Location = New System.Drawing.Point(111, 74)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(10, 13)
        Me.Label271.TabIndex = 9
        Me.Label271.Text = ":"
        '
        'Label272
        '
        Me.Label272.AutoSize = True
        Me.Label272.Location = New System.Drawing.Point(12, 75)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(56, 13)
        Me.Label272.TabIndex = 8
        Me.Label272.Text = "Thickness"
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.Location = New System.Drawing.Point(207, 50)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(23, 13)
        Me.Label273.TabIndex = 7
        Me.Label273.Text = "mm"
        '
        'Label274
        '
        Me.Label274.AutoSize = True
        Me.Label274.Location = New System.Drawing.Point(12, 25)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(40, 13)
        Me.Label274.TabIndex = 0
        Me.Label274.Text = "Length"
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.Location = New System.Drawing.Point(207, 25)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(23, 13)
        Me.Label275.TabIndex = 3
        Me.Label275.Text = "mm"
        '
        'TextBox6
        '
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox6.Location = New System.Drawing.Point(127, 23)
        Me.TextBox6.MaxLength = 8
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(74, 18)
        Me.TextBox6.TabIndex = 2
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.Location = New System.Drawing.Point(111, 49)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(10, 13)
        Me.Label276.TabIndex = 5
        Me.Label276.Text = ":"
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.Location = New System.Drawing.Point(111, 25)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(10, 13)
        Me.Label277.TabIndex = 1
        Me.Label277.Text = ":"
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.Location = New System.Drawing.Point(12, 50)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(38, 13)
        Me.Label278.TabIndex = 4
        Me.Label278.Text = "Height"
        '
        'TextBox7
        '
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox7.Location = New System.Drawing.Point(127, 47)
        Me.TextBox7.MaxLength = 8
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(74, 18)
        Me.TextBox7.TabIndex = 6
        '
        'TextBox8
        '
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox8.Location = New System.Drawing.Point(127, 72)
        Me.TextBox8.MaxLength = 8
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(74, 18)
        Me.TextBox8.TabIndex = 10
        '
        'gbFPWelds
        '
        Me.gbFPWelds.Controls.Add(Me.CheckBox4)
        Me.gbFPWelds.Controls.Add(Me.GroupBox7)
        Me.gbFPWelds.Controls.Add(Me.GroupBox8)
        Me.gbFPWelds.Controls.Add(Me.CheckBox5)
        Me.gbFPWelds.Controls.Add(Me.CheckBox6)
        Me.gbFPWelds.Controls.Add(Me.GroupBox9)
        Me.gbFPWelds.Controls.Add(Me.cbOFPLSWelds)
        Me.gbFPWelds.Controls.Add(Me.ComboBox5)
        Me.gbFPWelds.Controls.Add(Me.GroupBox10)
        Me.gbFPWelds.Controls.Add(Me.Label312)
        Me.gbFPWelds.Controls.Add(Me.ComboBox6)
        Me.gbFPWelds.Controls.Add(Me.GroupBox11)
        Me.gbFPWelds.Controls.Add(Me.Label322)
        Me.gbFPWelds.ForeColor = System.Drawing.Color.Navy
        Me.gbFPWelds.Location = New System.Drawing.Point(8, 13)
        Me.gbFPWelds.Name = "gbFPWelds"
        Me.gbFPWelds.Size = New System.Drawing.Size(442, 400)
        Me.gbFPWelds.TabIndex = 2
        Me.gbFPWelds.TabStop = False
        Me.gbFPWelds.Text = "Flange Plates"
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.ForeColor = System.Drawing.Color.Purple
        Me.CheckBox4.Location = New System.Drawing.Point(223, 148)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(133, 17)
        Me.CheckBox4.TabIndex = 6
        Me.CheckBox4.Text = "Copy from Left &Section"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label279)
        Me.GroupBox7.Controls.Add(Me.Label280)
        Me.GroupBox7.Controls.Add(Me.Label281)
        Me.GroupBox7.Controls.Add(Me.Label282)
        Me.GroupBox7.Controls.Add(Me.Label283)
        Me.GroupBox7.Controls.Add(Me.Label284)
        Me.GroupBox7.Controls.Add(Me.TextBox9)
        Me.GroupBox7.Controls.Add(Me.Label285)
        Me.GroupBox7.Controls.Add(Me.Label286)
        Me.GroupBox7.Controls.Add(Me.Label287)
        Me.GroupBox7.Controls.Add(Me.TextBox10)
        Me.GroupBox7.Controls.Add(Me.TextBox11)
        Me.GroupBox7.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox7.Location = New System.Drawing.Point(223, 171)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(206, 100)
        Me.GroupBox7.TabIndex = 7
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Right Section"
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.Location = New System.Drawing.Point(171, 75)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(23, 13)
        Me.Label279.TabIndex = 11
        Me.Label279.Text = "mm"
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.Location = New System.Drawing.Point(75, 74)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(10, 13)
        Me.Label280.TabIndex = 9
        Me.Label280.Text = ":"
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.Location = New System.Drawing.Point(12, 74)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(56, 13)
        Me.Label281.TabIndex = 8
        Me.Label281.Text = "Thickness"
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.Location = New System.Drawing.Point(171, 49)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(23, 13)
        Me.Label282.TabIndex = 7
        Me.Label282.Text = "mm"
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.Location = New System.Drawing.Point(12, 25)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(40, 13)
        Me.Label283.TabIndex = 0
        Me.Label283.Text = "Length"
        '
        'Label284
        '
        Me.Label284.AutoSize = True
        Me.Label284.Location = New System.Drawing.Point(171, 24)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(23, 13)
        Me.Label284.TabIndex = 3
        Me.Label284.Text = "mm"
        '
        'TextBox9
        '
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox9.Location = New System.Drawing.Point(91, 23)
        Me.TextBox9.MaxLength = 8
        Me.TextBox9.Multiline = True
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(74, 18)
        Me.TextBox9.TabIndex = 2
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.Location = New System.Drawing.Point(75, 48)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(10, 13)
        Me.Label285.TabIndex = 5
        Me.Label285.Text = ":"
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.Location = New System.Drawing.Point(75, 24)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(10, 13)
        Me.Label286.TabIndex = 1
        Me.Label286.Text = ":"
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.Location = New System.Drawing.Point(12, 49)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(35, 13)
        Me.Label287.TabIndex = 4
        Me.Label287.Text = "Width"
        '
        'TextBox10
        '
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox10.Location = New System.Drawing.Point(91, 47)
        Me.TextBox10.MaxLength = 8
        Me.TextBox10.Multiline = True
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(74, 18)
        Me.TextBox10.TabIndex = 6
        '
        'TextBox11
        '
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox11.Location = New System.Drawing.Point(91, 72)
        Me.TextBox11.MaxLength = 8
        Me.TextBox11.Multiline = True
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(74, 18)
        Me.TextBox11.TabIndex = 10
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label288)
        Me.GroupBox8.Controls.Add(Me.Label289)
        Me.GroupBox8.Controls.Add(Me.Label290)
        Me.GroupBox8.Controls.Add(Me.Label291)
        Me.GroupBox8.Controls.Add(Me.Label292)
        Me.GroupBox8.Controls.Add(Me.Label293)
        Me.GroupBox8.Controls.Add(Me.TextBox12)
        Me.GroupBox8.Controls.Add(Me.Label294)
        Me.GroupBox8.Controls.Add(Me.Label295)
        Me.GroupBox8.Controls.Add(Me.Label296)
        Me.GroupBox8.Controls.Add(Me.TextBox13)
        Me.GroupBox8.Controls.Add(Me.TextBox14)
        Me.GroupBox8.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox8.Location = New System.Drawing.Point(11, 171)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(206, 100)
        Me.GroupBox8.TabIndex = 5
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Left Section"
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.Location = New System.Drawing.Point(171, 75)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(23, 13)
        Me.Label288.TabIndex = 11
        Me.Label288.Text = "mm"
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.Location = New System.Drawing.Point(75, 74)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(10, 13)
        Me.Label289.TabIndex = 9
        Me.Label289.Text = ":"
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.Location = New System.Drawing.Point(12, 74)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(56, 13)
        Me.Label290.TabIndex = 8
        Me.Label290.Text = "Thickness"
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.Location = New System.Drawing.Point(171, 49)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(23, 13)
        Me.Label291.TabIndex = 7
        Me.Label291.Text = "mm"
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Location = New System.Drawing.Point(12, 25)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(40, 13)
        Me.Label292.TabIndex = 0
        Me.Label292.Text = "Length"
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Location = New System.Drawing.Point(171, 24)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(23, 13)
        Me.Label293.TabIndex = 3
        Me.Label293.Text = "mm"
        '
        'TextBox12
        '
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox12.Location = New System.Drawing.Point(91, 23)
        Me.TextBox12.MaxLength = 8
        Me.TextBox12.Multiline = True
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(74, 18)
        Me.TextBox12.TabIndex = 2
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Location = New System.Drawing.Point(75, 48)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(10, 13)
        Me.Label294.TabIndex = 5
        Me.Label294.Text = ":"
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Location = New System.Drawing.Point(75, 24)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(10, 13)
        Me.Label295.TabIndex = 1
        Me.Label295.Text = ":"
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.Location = New System.Drawing.Point(12, 49)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(35, 13)
        Me.Label296.TabIndex = 4
        Me.Label296.Text = "Width"
        '
        'TextBox13
        '
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox13.Location = New System.Drawing.Point(91, 47)
        Me.TextBox13.MaxLength = 8
        Me.TextBox13.Multiline = True
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(74, 18)
        Me.TextBox13.TabIndex = 6
        '
        'TextBox14
        '
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox14.Location = New System.Drawing.Point(91, 72)
        Me.TextBox14.MaxLength = 8
        Me.TextBox14.Multiline = True
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(74, 18)
        Me.TextBox14.TabIndex = 10
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.ForeColor = System.Drawing.Color.Purple
        Me.CheckBox5.Location = New System.Drawing.Point(223, 19)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(133, 17)
        Me.CheckBox5.TabIndex = 2
        Me.CheckBox5.Text = "Copy from &Left Section"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.ForeColor = System.Drawing.Color.Purple
        Me.CheckBox6.Location = New System.Drawing.Point(11, 148)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(117, 17)
        Me.CheckBox6.TabIndex = 4
        Me.CheckBox6.Text = "&Inner Flange Plates"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label297)
        Me.GroupBox9.Controls.Add(Me.Label298)
        Me.GroupBox9.Controls.Add(Me.Label299)
        Me.GroupBox9.Controls.Add(Me.Label300)
        Me.GroupBox9.Controls.Add(Me.Label301)
        Me.GroupBox9.Controls.Add(Me.Label302)
        Me.GroupBox9.Controls.Add(Me.TextBox15)
        Me.GroupBox9.Controls.Add(Me.Label303)
        Me.GroupBox9.Controls.Add(Me.Label304)
        Me.GroupBox9.Controls.Add(Me.Label305)
        Me.GroupBox9.Controls.Add(Me.TextBox16)
        Me.GroupBox9.Controls.Add(Me.TextBox17)
        Me.GroupBox9.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox9.Location = New System.Drawing.Point(223, 42)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(206, 100)
        Me.GroupBox9.TabIndex = 3
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Right Section"
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.Location = New System.Drawing.Point(171, 75)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(23, 13)
        Me.Label297.TabIndex = 11
        Me.Label297.Text = "mm"
        '
        'Label298
        '
        Me.Label298.AutoSize = True
        Me.Label298.Location = New System.Drawing.Point(75, 74)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(10, 13)
        Me.Label298.TabIndex = 9
        Me.Label298.Text = ":"
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.Location = New System.Drawing.Point(12, 74)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(56, 13)
        Me.Label299.TabIndex = 8
        Me.Label299.Text = "Thickness"
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Location = New System.Drawing.Point(171, 49)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(23, 13)
        Me.Label300.TabIndex = 7
        Me.Label300.Text = "mm"
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Location = New System.Drawing.Point(12, 25)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(40, 13)
        Me.Label301.TabIndex = 0
        Me.Label301.Text = "Length"
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.Location = New System.Drawing.Point(171, 24)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(23, 13)
        Me.Label302.TabIndex = 3
        Me.Label302.Text = "mm"
        '
        'TextBox15
        '
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox15.Location = New System.Drawing.Point(91, 23)
        Me.TextBox15.MaxLength = 8
        Me.TextBox15.Multiline = True
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(74, 18)
        Me.TextBox15.TabIndex = 2
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.Location = New System.Drawing.Point(75, 48)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(10, 13)
        Me.Label303.TabIndex = 5
        Me.Label303.Text = ":"
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.Location = New System.Drawing.Point(75, 24)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(10, 13)
        Me.Label304.TabIndex = 1
        Me.Label304.Text = ":"
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Location = New System.Drawing.Point(12, 49)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(35, 13)
        Me.Label305.TabIndex = 4
        Me.Label305.Text = "Width"
        '
        'TextBox16
        '
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox16.Location = New System.Drawing.Point(91, 47)
        Me.TextBox16.MaxLength = 8
        Me.TextBox16.Multiline = True
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(74, 18)
        Me.TextBox16.TabIndex = 6
        '
        'TextBox17
        '
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox17.Location = New System.Drawing.Point(91, 72)
        Me.TextBox17.MaxLength = 8
        Me.TextBox17.Multiline = True
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(74, 18)
        Me.TextBox17.TabIndex = 10
        '
        'cbOFPLSWelds
        '
        Me.cbOFPLSWelds.AutoSize = True
        Me.cbOFPLSWelds.ForeColor = System.Drawing.Color.Purple
        Me.cbOFPLSWelds.Location = New System.Drawing.Point(11, 19)
        Me.cbOFPLSWelds.Name = "cbOFPLSWelds"
        Me.cbOFPLSWelds.Size = New System.Drawing.Size(119, 17)
        Me.cbOFPLSWelds.TabIndex = 0
        Me.cbOFPLSWelds.Text = "&Outer Flange Plates"
        Me.cbOFPLSWelds.UseVisualStyleBackColor = True
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.DropDownWidth = 106
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.IntegralHeight = False
        Me.ComboBox5.Location = New System.Drawing.Point(11, 340)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(106, 21)
        Me.ComboBox5.TabIndex = 11
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label306)
        Me.GroupBox10.Controls.Add(Me.Label307)
        Me.GroupBox10.Controls.Add(Me.Label308)
        Me.GroupBox10.Controls.Add(Me.TextBox18)
        Me.GroupBox10.Controls.Add(Me.Label309)
        Me.GroupBox10.Controls.Add(Me.Label310)
        Me.GroupBox10.Controls.Add(Me.TextBox19)
        Me.GroupBox10.Controls.Add(Me.Label311)
        Me.GroupBox10.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox10.Location = New System.Drawing.Point(149, 281)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(280, 80)
        Me.GroupBox10.TabIndex = 12
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Material Properties"
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Location = New System.Drawing.Point(21, 54)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(19, 13)
        Me.Label306.TabIndex = 3
        Me.Label306.Text = "Fu"
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Location = New System.Drawing.Point(134, 54)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(29, 13)
        Me.Label307.TabIndex = 6
        Me.Label307.Text = "MPa"
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.Location = New System.Drawing.Point(40, 54)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(10, 13)
        Me.Label308.TabIndex = 4
        Me.Label308.Text = ":"
        '
        'TextBox18
        '
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox18.Enabled = False
        Me.TextBox18.Location = New System.Drawing.Point(54, 52)
        Me.TextBox18.MaxLength = 8
        Me.TextBox18.Multiline = True
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(74, 18)
        Me.TextBox18.TabIndex = 5
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.Location = New System.Drawing.Point(21, 25)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(18, 13)
        Me.Label309.TabIndex = 0
        Me.Label309.Text = "Fy"
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Location = New System.Drawing.Point(134, 26)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(29, 13)
        Me.Label310.TabIndex = 2
        Me.Label310.Text = "MPa"
        '
        'TextBox19
        '
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox19.Enabled = False
        Me.TextBox19.Location = New System.Drawing.Point(54, 24)
        Me.TextBox19.MaxLength = 8
        Me.TextBox19.Multiline = True
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(74, 18)
        Me.TextBox19.TabIndex = 1
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Location = New System.Drawing.Point(40, 25)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(10, 13)
        Me.Label311.TabIndex = 15
        Me.Label311.Text = ":"
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Location = New System.Drawing.Point(8, 324)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(79, 13)
        Me.Label312.TabIndex = 10
        Me.Label312.Text = "Material &Grade:"
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.DropDownWidth = 106
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(11, 299)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(106, 21)
        Me.ComboBox6.TabIndex = 9
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label313)
        Me.GroupBox11.Controls.Add(Me.Label314)
        Me.GroupBox11.Controls.Add(Me.Label315)
        Me.GroupBox11.Controls.Add(Me.Label316)
        Me.GroupBox11.Controls.Add(Me.Label317)
        Me.GroupBox11.Controls.Add(Me.Label318)
        Me.GroupBox11.Controls.Add(Me.Label319)
        Me.GroupBox11.Controls.Add(Me.Label320)
        Me.GroupBox11.Controls.Add(Me.Label321)
        Me.GroupBox11.Controls.Add(Me.TextBox20)
        Me.GroupBox11.Controls.Add(Me.TextBox21)
        Me.GroupBox11.Controls.Add(Me.TextBox22)
        Me.GroupBox11.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox11.Location = New System.Drawing.Point(11, 42)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(206, 100)
        Me.GroupBox11.TabIndex = 1
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Left Section"
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.Location = New System.Drawing.Point(171, 75)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(23, 13)
        Me.Label313.TabIndex = 11
        Me.Label313.Text = "mm"
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.Label314.Location = New System.Drawing.Point(75, 74)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(10, 13)
        Me.Label314.TabIndex = 9
        Me.Label314.Text = ":"
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.Location = New System.Drawing.Point(12, 74)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(56, 13)
        Me.Label315.TabIndex = 8
        Me.Label315.Text = "Thickness"
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.Location = New System.Drawing.Point(171, 49)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(23, 13)
        Me.Label316.TabIndex = 7
        Me.Label316.Text = "mm"
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Location = New System.Drawing.Point(12, 25)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(40, 13)
        Me.Label317.TabIndex = 0
        Me.Label317.Text = "Length"
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Location = New System.Drawing.Point(171, 24)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(23, 13)
        Me.Label318.TabIndex = 3
        Me.Label318.Text = "mm"
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.Location = New System.Drawing.Point(75, 48)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(10, 13)
        Me.Label319.TabIndex = 5
        Me.Label319.Text = ":"
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Location = New System.Drawing.Point(75, 24)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(10, 13)
        Me.Label320.TabIndex = 1
        Me.Label320.Text = ":"
        '
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.Location = New System.Drawing.Point(12, 49)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(35, 13)
        Me.Label321.TabIndex = 4
        Me.Label321.Text = "Width"
        '
        'TextBox20
        '
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox20.Location = New System.Drawing.Point(91, 23)
        Me.TextBox20.MaxLength = 8
        Me.TextBox20.Multiline = True
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(74, 18)
        Me.TextBox20.TabIndex = 6
        '
        'TextBox21
        '
        Me.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox21.Location = New System.Drawing.Point(91, 47)
        Me.TextBox21.MaxLength = 8
        Me.TextBox21.Multiline = True
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(74, 18)
        Me.TextBox21.TabIndex = 6
        '
        'TextBox22
        '
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox22.Location = New System.Drawing.Point(91, 72)
        Me.TextBox22.MaxLength = 8
        Me.TextBox22.Multiline = True
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(74, 18)
        Me.TextBox22.TabIndex = 10
        '
        'Label322
        '
        Me.Label322.AutoSize = True
        Me.Label322.Location = New System.Drawing.Point(8, 283)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(96, 13)
        Me.Label322.TabIndex = 8
        Me.Label322.Text = "Material &Database:"
        '
        'tabConcrete
        '
        Me.tabConcrete.BackColor = System.Drawing.SystemColors.Control
        Me.tabConcrete.Controls.Add(Me.txtTp)
        Me.tabConcrete.Controls.Add(Me.txtDp)
        Me.tabConcrete.Controls.Add(Me.Label3)
        Me.tabConcrete.Controls.Add(Me.txtBp)
        Me.tabConcrete.Controls.Add(Me.Label63)
        Me.tabConcrete.Controls.Add(Me.Label64)
        Me.tabConcrete.Controls.Add(Me.Label65)
        Me.tabConcrete.Controls.Add(Me.cmbFPBoltGrade)
        Me.tabConcrete.Controls.Add(Me.Label66)
        Me.tabConcrete.Controls.Add(Me.Label67)
        Me.tabConcrete.Controls.Add(Me.Label68)
        Me.tabConcrete.Controls.Add(Me.gbBoltArrangement)
        Me.tabConcrete.Controls.Add(Me.Label4)
        Me.tabConcrete.Controls.Add(Me.txtPedestalDepth)
        Me.tabConcrete.Controls.Add(Me.txtPedestalWidth)
        Me.tabConcrete.Controls.Add(Me.txtGroutThick)
        Me.tabConcrete.Controls.Add(Me.Label62)
        Me.tabConcrete.Controls.Add(Me.Label60)
        Me.tabConcrete.Controls.Add(Me.Label57)
        Me.tabConcrete.Controls.Add(Me.Label61)
        Me.tabConcrete.Controls.Add(Me.Label59)
        Me.tabConcrete.Controls.Add(Me.Label58)
        Me.tabConcrete.Controls.Add(Me.cmbConcGrade)
        Me.tabConcrete.Controls.Add(Me.Label55)
        Me.tabConcrete.Controls.Add(Me.Label56)
        Me.tabConcrete.Location = New System.Drawing.Point(4, 22)
        Me.tabConcrete.Name = "tabConcrete"
        Me.tabConcrete.Padding = New System.Windows.Forms.Padding(3)
        Me.tabConcrete.Size = New System.Drawing.Size(798, 427)
        Me.tabConcrete.TabIndex = 0
        Me.tabConcrete.Text = "Concrete"
        '
        'txtTp
        '
        Me.txtTp.Enabled = False
        Me.txtTp.Location = New System.Drawing.Point(631, 286)
        Me.txtTp.MaxLength = 8
        Me.txtTp.Name = "txtTp"
        Me.txtTp.Size = New System.Drawing.Size(76, 20)
        Me.txtTp.TabIndex = 56
        '
        'txtDp
        '
        Me.txtDp.Location = New System.Drawing.Point(631, 260)
        Me.txtDp.MaxLength = 8
        Me.txtDp.Name = "txtDp"
        Me.txtDp.Size = New System.Drawing.Size(76, 20)
        Me.txtDp.TabIndex = 57
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(410, 206)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 13)
        Me.Label3.TabIndex = 46
        Me.Label3.Text = "&Class of the Bolts"
        '
        'txtBp
        '
        Me.txtBp.Location = New System.Drawing.Point(631, 235)
        Me.txtBp.MaxLength = 4
        Me.txtBp.Name = "txtBp"
        Me.txtBp.Size = New System.Drawing.Size(76, 20)
        Me.txtBp.TabIndex = 58
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Enabled = False
        Me.Label63.Location = New System.Drawing.Point(615, 289)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(10, 13)
        Me.Label63.TabIndex = 53
        Me.Label63.Text = ":"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(615, 263)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(10, 13)
        Me.Label64.TabIndex = 54
        Me.Label64.Text = ":"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(615, 238)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(10, 13)
        Me.Label65.TabIndex = 55
        Me.Label65.Text = ":"
        '
        'cmbFPBoltGrade
        '
        Me.cmbFPBoltGrade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFPBoltGrade.FormattingEnabled = True
        Me.cmbFPBoltGrade.IntegralHeight = False
        Me.cmbFPBoltGrade.Items.AddRange(New Object() {"3.6", "4.6", "4.8", "5.6", "5.8", "6.8", "8.8", "9.8", "10.9", "12.9"})
        Me.cmbFPBoltGrade.Location = New System.Drawing.Point(631, 203)
        Me.cmbFPBoltGrade.Name = "cmbFPBoltGrade"
        Me.cmbFPBoltGrade.Size = New System.Drawing.Size(76, 21)
        Me.cmbFPBoltGrade.TabIndex = 49
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Enabled = False
        Me.Label66.Location = New System.Drawing.Point(410, 289)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(158, 13)
        Me.Label66.TabIndex = 50
        Me.Label66.Text = "Thickness of the Base Plate (tp)"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(410, 263)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(143, 13)
        Me.Label67.TabIndex = 51
        Me.Label67.Text = "Depth of the Base Plate (Dp)"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(410, 238)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(141, 13)
        Me.Label68.TabIndex = 52
        Me.Label68.Text = "Width of the Base Plate (Bp)"
        '
        'gbBoltArrangement
        '
        Me.gbBoltArrangement.Controls.Add(Me.txtP1)
        Me.gbBoltArrangement.Controls.Add(Me.txtE1)
        Me.gbBoltArrangement.Controls.Add(Me.txtP2)
        Me.gbBoltArrangement.Controls.Add(Me.txtE2)
        Me.gbBoltArrangement.Controls.Add(Me.Label27)
        Me.gbBoltArrangement.Controls.Add(Me.Label28)
        Me.gbBoltArrangement.Controls.Add(Me.Label29)
        Me.gbBoltArrangement.Controls.Add(Me.Label30)
        Me.gbBoltArrangement.Controls.Add(Me.Label33)
        Me.gbBoltArrangement.Controls.Add(Me.Label34)
        Me.gbBoltArrangement.Controls.Add(Me.Label35)
        Me.gbBoltArrangement.Controls.Add(Me.Label36)
        Me.gbBoltArrangement.ForeColor = System.Drawing.Color.Navy
        Me.gbBoltArrangement.Location = New System.Drawing.Point(353, 33)
        Me.gbBoltArrangement.Name = "gbBoltArrangement"
        Me.gbBoltArrangement.Size = New System.Drawing.Size(397, 134)
        Me.gbBoltArrangement.TabIndex = 47
        Me.gbBoltArrangement.TabStop = False
        Me.gbBoltArrangement.Text = "Bolt &Arrangement"
        '
        'txtP1
        '
        Me.txtP1.Location = New System.Drawing.Point(261, 50)
        Me.txtP1.MaxLength = 4
        Me.txtP1.Name = "txtP1"
        Me.txtP1.Size = New System.Drawing.Size(76, 20)
        Me.txtP1.TabIndex = 5
        '
        'txtE1
        '
        Me.txtE1.Location = New System.Drawing.Point(261, 24)
        Me.txtE1.MaxLength = 4
        Me.txtE1.Name = "txtE1"
        Me.txtE1.Size = New System.Drawing.Size(76, 20)
        Me.txtE1.TabIndex = 2
        '
        'txtP2
        '
        Me.txtP2.Location = New System.Drawing.Point(261, 102)
        Me.txtP2.MaxLength = 4
        Me.txtP2.Name = "txtP2"
    End Sub

End Class
