Partial Class frmSplice
	Inherits System.Windows.Forms.Form

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart2()
		'
		'Label113
		'
		Me.Label113.Location = New System.Drawing.Point(12, 75)
		Me.Label113.Name = "Label113"
		Me.Label113.Size = New System.Drawing.Size(13, 13)
		Me.Label113.TabIndex = 35
		Me.Label113.Text = "tf"
		'
		'Label114
		'
		Me.Label114.AutoSize = True
		Me.Label114.Location = New System.Drawing.Point(127, 50)
		Me.Label114.Name = "Label114"
		Me.Label114.Size = New System.Drawing.Size(23, 13)
		Me.Label114.TabIndex = 34
		Me.Label114.Text = "mm"
		'
		'Label115
		'
		Me.Label115.AutoSize = True
		Me.Label115.Location = New System.Drawing.Point(12, 25)
		Me.Label115.Name = "Label115"
		Me.Label115.Size = New System.Drawing.Size(13, 13)
		Me.Label115.TabIndex = 10
		Me.Label115.Text = "h"
		'
		'Label116
		'
		Me.Label116.AutoSize = True
		Me.Label116.Location = New System.Drawing.Point(127, 25)
		Me.Label116.Name = "Label116"
		Me.Label116.Size = New System.Drawing.Size(23, 13)
		Me.Label116.TabIndex = 32
		Me.Label116.Text = "mm"
		'
		'txtRSOverallDepth
		'
		Me.txtRSOverallDepth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtRSOverallDepth.Enabled = False
		Me.txtRSOverallDepth.Location = New System.Drawing.Point(47, 23)
		Me.txtRSOverallDepth.MaxLength = 8
		Me.txtRSOverallDepth.Multiline = True
		Me.txtRSOverallDepth.Name = "txtRSOverallDepth"
		Me.txtRSOverallDepth.ReadOnly = True
		Me.txtRSOverallDepth.Size = New System.Drawing.Size(74, 18)
		Me.txtRSOverallDepth.TabIndex = 24
		Me.txtRSOverallDepth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label117
		'
		Me.Label117.AutoSize = True
		Me.Label117.Location = New System.Drawing.Point(31, 49)
		Me.Label117.Name = "Label117"
		Me.Label117.Size = New System.Drawing.Size(10, 13)
		Me.Label117.TabIndex = 16
		Me.Label117.Text = ":"
		'
		'Label118
		'
		Me.Label118.AutoSize = True
		Me.Label118.Location = New System.Drawing.Point(31, 25)
		Me.Label118.Name = "Label118"
		Me.Label118.Size = New System.Drawing.Size(10, 13)
		Me.Label118.TabIndex = 15
		Me.Label118.Text = ":"
		'
		'txtRSWebThickness
		'
		Me.txtRSWebThickness.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtRSWebThickness.Enabled = False
		Me.txtRSWebThickness.Location = New System.Drawing.Point(47, 95)
		Me.txtRSWebThickness.MaxLength = 8
		Me.txtRSWebThickness.Multiline = True
		Me.txtRSWebThickness.Name = "txtRSWebThickness"
		Me.txtRSWebThickness.ReadOnly = True
		Me.txtRSWebThickness.Size = New System.Drawing.Size(74, 18)
		Me.txtRSWebThickness.TabIndex = 27
		Me.txtRSWebThickness.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label119
		'
		Me.Label119.AutoSize = True
		Me.Label119.Location = New System.Drawing.Point(12, 50)
		Me.Label119.Name = "Label119"
		Me.Label119.Size = New System.Drawing.Size(16, 13)
		Me.Label119.TabIndex = 9
		Me.Label119.Text = "bf"
		'
		'txtRSFlangeWidth
		'
		Me.txtRSFlangeWidth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtRSFlangeWidth.Enabled = False
		Me.txtRSFlangeWidth.Location = New System.Drawing.Point(47, 47)
		Me.txtRSFlangeWidth.MaxLength = 8
		Me.txtRSFlangeWidth.Multiline = True
		Me.txtRSFlangeWidth.Name = "txtRSFlangeWidth"
		Me.txtRSFlangeWidth.ReadOnly = True
		Me.txtRSFlangeWidth.Size = New System.Drawing.Size(74, 18)
		Me.txtRSFlangeWidth.TabIndex = 25
		Me.txtRSFlangeWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtRSFlangeThickness
		'
		Me.txtRSFlangeThickness.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtRSFlangeThickness.Enabled = False
		Me.txtRSFlangeThickness.Location = New System.Drawing.Point(47, 72)
		Me.txtRSFlangeThickness.MaxLength = 8
		Me.txtRSFlangeThickness.Multiline = True
		Me.txtRSFlangeThickness.Name = "txtRSFlangeThickness"
		Me.txtRSFlangeThickness.ReadOnly = True
		Me.txtRSFlangeThickness.Size = New System.Drawing.Size(74, 18)
		Me.txtRSFlangeThickness.TabIndex = 26
		Me.txtRSFlangeThickness.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'cmbRSSecDatabase
		'
		Me.cmbRSSecDatabase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbRSSecDatabase.FormattingEnabled = True
		Me.cmbRSSecDatabase.Location = New System.Drawing.Point(9, 55)
		Me.cmbRSSecDatabase.Name = "cmbRSSecDatabase"
		Me.cmbRSSecDatabase.Size = New System.Drawing.Size(106, 21)
		Me.cmbRSSecDatabase.TabIndex = 2
		'
		'cmbRSSecType
		'
		Me.cmbRSSecType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbRSSecType.FormattingEnabled = True
		Me.cmbRSSecType.Location = New System.Drawing.Point(139, 55)
		Me.cmbRSSecType.Name = "cmbRSSecType"
		Me.cmbRSSecType.Size = New System.Drawing.Size(106, 21)
		Me.cmbRSSecType.TabIndex = 4
		'
		'Label120
		'
		Me.Label120.AutoSize = True
		Me.Label120.Location = New System.Drawing.Point(136, 39)
		Me.Label120.Name = "Label120"
		Me.Label120.Size = New System.Drawing.Size(73, 13)
		Me.Label120.TabIndex = 3
		Me.Label120.Text = "Section T&ype:"
		'
		'cmbRSSecProfiles
		'
		Me.cmbRSSecProfiles.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbRSSecProfiles.FormattingEnabled = True
		Me.cmbRSSecProfiles.Location = New System.Drawing.Point(266, 55)
		Me.cmbRSSecProfiles.Name = "cmbRSSecProfiles"
		Me.cmbRSSecProfiles.Size = New System.Drawing.Size(106, 21)
		Me.cmbRSSecProfiles.TabIndex = 6
		'
		'Label121
		'
		Me.Label121.AutoSize = True
		Me.Label121.Location = New System.Drawing.Point(6, 39)
		Me.Label121.Name = "Label121"
		Me.Label121.Size = New System.Drawing.Size(95, 13)
		Me.Label121.TabIndex = 1
		Me.Label121.Text = "&Section Database:"
		'
		'Label122
		'
		Me.Label122.AutoSize = True
		Me.Label122.Location = New System.Drawing.Point(263, 39)
		Me.Label122.Name = "Label122"
		Me.Label122.Size = New System.Drawing.Size(78, 13)
		Me.Label122.TabIndex = 5
		Me.Label122.Text = "Section P&rofile:"
		'
		'gbLeftSectionDetails
		'
		Me.gbLeftSectionDetails.Controls.Add(Me.gbLeftMatProps)
		Me.gbLeftSectionDetails.Controls.Add(Me.cmbLSMatDatabase)
		Me.gbLeftSectionDetails.Controls.Add(Me.cmbLSMatGrade)
		Me.gbLeftSectionDetails.Controls.Add(Me.Label39)
		Me.gbLeftSectionDetails.Controls.Add(Me.Label40)
		Me.gbLeftSectionDetails.Controls.Add(Me.gbLeftSecProps)
		Me.gbLeftSectionDetails.Controls.Add(Me.cmbLSSecDatabase)
		Me.gbLeftSectionDetails.Controls.Add(Me.cmbLSSecType)
		Me.gbLeftSectionDetails.Controls.Add(Me.Label70)
		Me.gbLeftSectionDetails.Controls.Add(Me.cmbLSSecProfiles)
		Me.gbLeftSectionDetails.Controls.Add(Me.Label42)
		Me.gbLeftSectionDetails.Controls.Add(Me.Label43)
		Me.gbLeftSectionDetails.ForeColor = System.Drawing.Color.Navy
		Me.gbLeftSectionDetails.Location = New System.Drawing.Point(6, 6)
		Me.gbLeftSectionDetails.Name = "gbLeftSectionDetails"
		Me.gbLeftSectionDetails.Size = New System.Drawing.Size(388, 400)
		Me.gbLeftSectionDetails.TabIndex = 0
		Me.gbLeftSectionDetails.TabStop = False
		Me.gbLeftSectionDetails.Text = "Left Section"
		'
		'gbLeftMatProps
		'
		Me.gbLeftMatProps.Controls.Add(Me.Label88)
		Me.gbLeftMatProps.Controls.Add(Me.Label89)
		Me.gbLeftMatProps.Controls.Add(Me.Label90)
		Me.gbLeftMatProps.Controls.Add(Me.txtLSFu)
		Me.gbLeftMatProps.Controls.Add(Me.Label101)
		Me.gbLeftMatProps.Controls.Add(Me.Label102)
		Me.gbLeftMatProps.Controls.Add(Me.txtLSFy)
		Me.gbLeftMatProps.Controls.Add(Me.Label104)
		Me.gbLeftMatProps.ForeColor = System.Drawing.Color.Navy
		Me.gbLeftMatProps.Location = New System.Drawing.Point(11, 325)
		Me.gbLeftMatProps.Name = "gbLeftMatProps"
		Me.gbLeftMatProps.Size = New System.Drawing.Size(363, 61)
		Me.gbLeftMatProps.TabIndex = 0
		Me.gbLeftMatProps.TabStop = False
		Me.gbLeftMatProps.Text = "Material Properties"
		'
		'Label88
		'
		Me.Label88.AutoSize = True
		Me.Label88.Location = New System.Drawing.Point(176, 25)
		Me.Label88.Name = "Label88"
		Me.Label88.Size = New System.Drawing.Size(19, 13)
		Me.Label88.TabIndex = 3
		Me.Label88.Text = "Fu"
		'
		'Label89
		'
		Me.Label89.AutoSize = True
		Me.Label89.Location = New System.Drawing.Point(322, 26)
		Me.Label89.Name = "Label89"
		Me.Label89.Size = New System.Drawing.Size(29, 13)
		Me.Label89.TabIndex = 6
		Me.Label89.Text = "MPa"
		'
		'Label90
		'
		Me.Label90.AutoSize = True
		Me.Label90.Location = New System.Drawing.Point(195, 25)
		Me.Label90.Name = "Label90"
		Me.Label90.Size = New System.Drawing.Size(10, 13)
		Me.Label90.TabIndex = 4
		Me.Label90.Text = ":"
		'
		'txtLSFu
		'
		Me.txtLSFu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtLSFu.Enabled = False
		Me.txtLSFu.Location = New System.Drawing.Point(242, 23)
		Me.txtLSFu.MaxLength = 8
		Me.txtLSFu.Multiline = True
		Me.txtLSFu.Name = "txtLSFu"
		Me.txtLSFu.ReadOnly = True
		Me.txtLSFu.Size = New System.Drawing.Size(74, 18)
		Me.txtLSFu.TabIndex = 5
		Me.txtLSFu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label101
		'
		Me.Label101.AutoSize = True
		Me.Label101.Location = New System.Drawing.Point(12, 25)
		Me.Label101.Name = "Label101"
		Me.Label101.Size = New System.Drawing.Size(18, 13)
		Me.Label101.TabIndex = 0
		Me.Label101.Text = "Fy"
		'
		'Label102
		'
		Me.Label102.AutoSize = True
		Me.Label102.Location = New System.Drawing.Point(127, 25)
		Me.Label102.Name = "Label102"
		Me.Label102.Size = New System.Drawing.Size(29, 13)
		Me.Label102.TabIndex = 2
		Me.Label102.Text = "MPa"
		'
		'txtLSFy
		'
		Me.txtLSFy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtLSFy.Enabled = False
		Me.txtLSFy.Location = New System.Drawing.Point(45, 24)
		Me.txtLSFy.MaxLength = 8
		Me.txtLSFy.Multiline = True
		Me.txtLSFy.Name = "txtLSFy"
		Me.txtLSFy.ReadOnly = True
		Me.txtLSFy.Size = New System.Drawing.Size(74, 18)
		Me.txtLSFy.TabIndex = 1
		Me.txtLSFy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label104
		'
		Me.Label104.AutoSize = True
		Me.Label104.Location = New System.Drawing.Point(31, 25)
		Me.Label104.Name = "Label104"
		Me.Label104.Size = New System.Drawing.Size(10, 13)
		Me.Label104.TabIndex = 15
		Me.Label104.Text = ":"
		'
		'cmbLSMatDatabase
		'
		Me.cmbLSMatDatabase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbLSMatDatabase.FormattingEnabled = True
		Me.cmbLSMatDatabase.Location = New System.Drawing.Point(11, 290)
		Me.cmbLSMatDatabase.Name = "cmbLSMatDatabase"
		Me.cmbLSMatDatabase.Size = New System.Drawing.Size(106, 21)
		Me.cmbLSMatDatabase.TabIndex = 9
		'
		'cmbLSMatGrade
		'
		Me.cmbLSMatGrade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbLSMatGrade.FormattingEnabled = True
		Me.cmbLSMatGrade.IntegralHeight = False
		Me.cmbLSMatGrade.Location = New System.Drawing.Point(141, 290)
		Me.cmbLSMatGrade.Name = "cmbLSMatGrade"
		Me.cmbLSMatGrade.Size = New System.Drawing.Size(106, 21)
		Me.cmbLSMatGrade.TabIndex = 11
		'
		'Label39
		'
		Me.Label39.AutoSize = True
		Me.Label39.Location = New System.Drawing.Point(138, 274)
		Me.Label39.Name = "Label39"
		Me.Label39.Size = New System.Drawing.Size(79, 13)
		Me.Label39.TabIndex = 10
		Me.Label39.Text = "Material &Grade:"
		'
		'Label40
		'
		Me.Label40.AutoSize = True
		Me.Label40.Location = New System.Drawing.Point(8, 274)
		Me.Label40.Name = "Label40"
		Me.Label40.Size = New System.Drawing.Size(96, 13)
		Me.Label40.TabIndex = 8
		Me.Label40.Text = "&Material Database:"
		'
		'gbLeftSecProps
		'
		Me.gbLeftSecProps.Controls.Add(Me.Label184)
		Me.gbLeftSecProps.Controls.Add(Me.Label185)
		Me.gbLeftSecProps.Controls.Add(Me.lblk)
		Me.gbLeftSecProps.Controls.Add(Me.txtLSk)
		Me.gbLeftSecProps.Controls.Add(Me.Label80)
		Me.gbLeftSecProps.Controls.Add(Me.txtLSMinorModulus)
		Me.gbLeftSecProps.Controls.Add(Me.Label81)
		Me.gbLeftSecProps.Controls.Add(Me.txtLSMajorModulus)
		Me.gbLeftSecProps.Controls.Add(Me.Label82)
		Me.gbLeftSecProps.Controls.Add(Me.txtLSMinorInertia)
		Me.gbLeftSecProps.Controls.Add(Me.Label77)
		Me.gbLeftSecProps.Controls.Add(Me.Label78)
		Me.gbLeftSecProps.Controls.Add(Me.Label79)
		Me.gbLeftSecProps.Controls.Add(Me.Label38)
		Me.gbLeftSecProps.Controls.Add(Me.Label50)
		Me.gbLeftSecProps.Controls.Add(Me.Label51)
		Me.gbLeftSecProps.Controls.Add(Me.Label32)
		Me.gbLeftSecProps.Controls.Add(Me.Label37)
		Me.gbLeftSecProps.Controls.Add(Me.Label49)
		Me.gbLeftSecProps.Controls.Add(Me.Label74)
		Me.gbLeftSecProps.Controls.Add(Me.Label75)
		Me.gbLeftSecProps.Controls.Add(Me.txtLSMajorInertia)
		Me.gbLeftSecProps.Controls.Add(Me.Label76)
		Me.gbLeftSecProps.Controls.Add(Me.Label31)
		Me.gbLeftSecProps.Controls.Add(Me.Label48)
		Me.gbLeftSecProps.Controls.Add(Me.Label73)
		Me.gbLeftSecProps.Controls.Add(Me.Label69)
		Me.gbLeftSecProps.Controls.Add(Me.Label71)
		Me.gbLeftSecProps.Controls.Add(Me.txtLSRootRadius)
		Me.gbLeftSecProps.Controls.Add(Me.Label72)
		Me.gbLeftSecProps.Controls.Add(Me.Label45)
		Me.gbLeftSecProps.Controls.Add(Me.Label25)
		Me.gbLeftSecProps.Controls.Add(Me.Label44)
		Me.gbLeftSecProps.Controls.Add(Me.txtLSOverallDepth)
		Me.gbLeftSecProps.Controls.Add(Me.Label47)
		Me.gbLeftSecProps.Controls.Add(Me.Label46)
		Me.gbLeftSecProps.Controls.Add(Me.txtLSWebThickness)
		Me.gbLeftSecProps.Controls.Add(Me.Label26)
		Me.gbLeftSecProps.Controls.Add(Me.txtLSFlangeWidth)
		Me.gbLeftSecProps.Controls.Add(Me.txtLSFlangeThickness)
		Me.gbLeftSecProps.ForeColor = System.Drawing.Color.Navy
		Me.gbLeftSecProps.Location = New System.Drawing.Point(9, 89)
		Me.gbLeftSecProps.Name = "gbLeftSecProps"
		Me.gbLeftSecProps.Size = New System.Drawing.Size(363, 154)
		Me.gbLeftSecProps.TabIndex = 7
		Me.gbLeftSecProps.TabStop = False
		Me.gbLeftSecProps.Text = "Section Properties"
		'
		'Label184
		'
		Me.Label184.AutoSize = True
		Me.Label184.Location = New System.Drawing.Point(324, 25)
		Me.Label184.Name = "Label184"
		Me.Label184.Size = New System.Drawing.Size(23, 13)
		Me.Label184.TabIndex = 22
		Me.Label184.Text = "mm"
		'
		'Label185
		'
		Me.Label185.AutoSize = True
		Me.Label185.Location = New System.Drawing.Point(197, 25)
		Me.Label185.Name = "Label185"
		Me.Label185.Size = New System.Drawing.Size(10, 13)
		Me.Label185.TabIndex = 20
		Me.Label185.Text = ":"
		'
		'lblk
		'
		Me.lblk.AutoSize = True
		Me.lblk.Location = New System.Drawing.Point(178, 26)
		Me.lblk.Name = "lblk"
		Me.lblk.Size = New System.Drawing.Size(13, 13)
		Me.lblk.TabIndex = 19
		Me.lblk.Text = "k"
		'
		'txtLSk
		'
		Me.txtLSk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtLSk.Enabled = False
		Me.txtLSk.Location = New System.Drawing.Point(213, 24)
		Me.txtLSk.MaxLength = 8
		Me.txtLSk.Multiline = True
		Me.txtLSk.Name = "txtLSk"
		Me.txtLSk.ReadOnly = True
		Me.txtLSk.Size = New System.Drawing.Size(107, 18)
		Me.txtLSk.TabIndex = 21
		Me.txtLSk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label80
		'
		Me.Label80.AutoSize = True
		Me.Label80.Location = New System.Drawing.Point(178, 122)
		Me.Label80.Name = "Label80"
		Me.Label80.Size = New System.Drawing.Size(19, 13)
		Me.Label80.TabIndex = 37
		Me.Label80.Text = "Sy"
		'
		'txtLSMinorModulus
		'
		Me.txtLSMinorModulus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtLSMinorModulus.Enabled = False
		Me.txtLSMinorModulus.Location = New System.Drawing.Point(214, 121)
		Me.txtLSMinorModulus.MaxLength = 8
		Me.txtLSMinorModulus.Multiline = True
		Me.txtLSMinorModulus.Name = "txtLSMinorModulus"
		Me.txtLSMinorModulus.ReadOnly = True
		Me.txtLSMinorModulus.Size = New System.Drawing.Size(106, 18)
		Me.txtLSMinorModulus.TabIndex = 36
		Me.txtLSMinorModulus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label81
		'
		Me.Label81.AutoSize = True
		Me.Label81.Location = New System.Drawing.Point(324, 123)
		Me.Label81.Name = "Label81"
		Me.Label81.Size = New System.Drawing.Size(35, 13)
		Me.Label81.TabIndex = 38
		Me.Label81.Text = "mm^3"
		'
		'txtLSMajorModulus
		'
		Me.txtLSMajorModulus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtLSMajorModulus.Enabled = False
		Me.txtLSMajorModulus.Location = New System.Drawing.Point(214, 95)
		Me.txtLSMajorModulus.MaxLength = 8
		Me.txtLSMajorModulus.Multiline = True
		Me.txtLSMajorModulus.Name = "txtLSMajorModulus"
		Me.txtLSMajorModulus.ReadOnly = True
		Me.txtLSMajorModulus.Size = New System.Drawing.Size(106, 18)
		Me.txtLSMajorModulus.TabIndex = 32
		Me.txtLSMajorModulus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label82
		'
		Me.Label82.AutoSize = True
		Me.Label82.Location = New System.Drawing.Point(197, 122)
		Me.Label82.Name = "Label82"
		Me.Label82.Size = New System.Drawing.Size(10, 13)
		Me.Label82.TabIndex = 54
		Me.Label82.Text = ":"
		'
		'txtLSMinorInertia
		'
		Me.txtLSMinorInertia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtLSMinorInertia.Enabled = False
		Me.txtLSMinorInertia.Location = New System.Drawing.Point(214, 68)
		Me.txtLSMinorInertia.MaxLength = 8
		Me.txtLSMinorInertia.Multiline = True
		Me.txtLSMinorInertia.Name = "txtLSMinorInertia"
		Me.txtLSMinorInertia.ReadOnly = True
		Me.txtLSMinorInertia.Size = New System.Drawing.Size(106, 18)
		Me.txtLSMinorInertia.TabIndex = 28
		Me.txtLSMinorInertia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label77
		'
		Me.Label77.AutoSize = True
		Me.Label77.Location = New System.Drawing.Point(178, 96)
		Me.Label77.Name = "Label77"
		Me.Label77.Size = New System.Drawing.Size(19, 13)
		Me.Label77.TabIndex = 33
		Me.Label77.Text = "Sx"
		'
		'Label78
		'
		Me.Label78.AutoSize = True
		Me.Label78.Location = New System.Drawing.Point(324, 97)
		Me.Label78.Name = "Label78"
		Me.Label78.Size = New System.Drawing.Size(35, 13)
		Me.Label78.TabIndex = 34
		Me.Label78.Text = "mm^3"
		'
		'Label79
		'
		Me.Label79.AutoSize = True
		Me.Label79.Location = New System.Drawing.Point(197, 96)
		Me.Label79.Name = "Label79"
		Me.Label79.Size = New System.Drawing.Size(10, 13)
		Me.Label79.TabIndex = 51
		Me.Label79.Text = ":"
		'
		'Label38
		'
		Me.Label38.AutoSize = True
		Me.Label38.Location = New System.Drawing.Point(178, 70)
		Me.Label38.Name = "Label38"
		Me.Label38.Size = New System.Drawing.Size(15, 13)
		Me.Label38.TabIndex = 27
		Me.Label38.Text = "Iy"
		'
		'Label50
		'
		Me.Label50.AutoSize = True
		Me.Label50.Location = New System.Drawing.Point(324, 71)
		Me.Label50.Name = "Label50"
		Me.Label50.Size = New System.Drawing.Size(35, 13)
		Me.Label50.TabIndex = 30
		Me.Label50.Text = "mm^4"
		'
		'Label51
		'
		Me.Label51.AutoSize = True
		Me.Label51.Location = New System.Drawing.Point(197, 70)
		Me.Label51.Name = "Label51"
		Me.Label51.Size = New System.Drawing.Size(10, 13)
		Me.Label51.TabIndex = 29
		Me.Label51.Text = ":"
		'
		'Label32
		'
		Me.Label32.AutoSize = True
		Me.Label32.Location = New System.Drawing.Point(178, 47)
		Me.Label32.Name = "Label32"
		Me.Label32.Size = New System.Drawing.Size(15, 13)
		Me.Label32.TabIndex = 23
		Me.Label32.Text = "Ix"
		'
		'Label37
		'
		Me.Label37.AutoSize = True
		Me.Label37.Location = New System.Drawing.Point(324, 48)
		Me.Label37.Name = "Label37"
		Me.Label37.Size = New System.Drawing.Size(35, 13)
		Me.Label37.TabIndex = 26
		Me.Label37.Text = "mm^4"
		'
		'Label49
		'
		Me.Label49.AutoSize = True
		Me.Label49.Location = New System.Drawing.Point(197, 47)
		Me.Label49.Name = "Label49"
		Me.Label49.Size = New System.Drawing.Size(10, 13)
		Me.Label49.TabIndex = 24
		Me.Label49.Text = ":"
		'
		'Label74
		'
		Me.Label74.AutoSize = True
		Me.Label74.Location = New System.Drawing.Point(127, 122)
		Me.Label74.Name = "Label74"
		Me.Label74.Size = New System.Drawing.Size(23, 13)
		Me.Label74.TabIndex = 18
		Me.Label74.Text = "mm"
		'
		'Label75
		'
		Me.Label75.AutoSize = True
		Me.Label75.Location = New System.Drawing.Point(31, 121)
		Me.Label75.Name = "Label75"
		Me.Label75.Size = New System.Drawing.Size(10, 13)
		Me.Label75.TabIndex = 16
		Me.Label75.Text = ":"
		'
		'txtLSMajorInertia
		'
		Me.txtLSMajorInertia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtLSMajorInertia.Enabled = False
		Me.txtLSMajorInertia.Location = New System.Drawing.Point(214, 45)
		Me.txtLSMajorInertia.MaxLength = 8
		Me.txtLSMajorInertia.Multiline = True
		Me.txtLSMajorInertia.Name = "txtLSMajorInertia"
		Me.txtLSMajorInertia.ReadOnly = True
		Me.txtLSMajorInertia.Size = New System.Drawing.Size(106, 18)
		Me.txtLSMajorInertia.TabIndex = 25
		Me.txtLSMajorInertia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label76
		'
		Me.Label76.AutoSize = True
		Me.Label76.Location = New System.Drawing.Point(12, 122)
		Me.Label76.Name = "Label76"
		Me.Label76.Size = New System.Drawing.Size(10, 13)
		Me.Label76.TabIndex = 15
		Me.Label76.Text = "r"
		'
		'Label31
		'
		Me.Label31.AutoSize = True
		Me.Label31.Location = New System.Drawing.Point(127, 98)
		Me.Label31.Name = "Label31"
		Me.Label31.Size = New System.Drawing.Size(23, 13)
		Me.Label31.TabIndex = 14
		Me.Label31.Text = "mm"
		'
		'Label48
		'
		Me.Label48.AutoSize = True
		Me.Label48.Location = New System.Drawing.Point(31, 97)
		Me.Label48.Name = "Label48"
		Me.Label48.Size = New System.Drawing.Size(10, 13)
		Me.Label48.TabIndex = 12
		Me.Label48.Text = ":"
		'
		'Label73
		'
		Me.Label73.AutoSize = True
		Me.Label73.Location = New System.Drawing.Point(12, 98)
		Me.Label73.Name = "Label73"
		Me.Label73.Size = New System.Drawing.Size(18, 13)
		Me.Label73.TabIndex = 11
		Me.Label73.Text = "tw"
		'
		'Label69
		'
		Me.Label69.AutoSize = True
		Me.Label69.Location = New System.Drawing.Point(127, 74)
		Me.Label69.Name = "Label69"
		Me.Label69.Size = New System.Drawing.Size(23, 13)
		Me.Label69.TabIndex = 10
		Me.Label69.Text = "mm"
		'
		'Label71
		'
		Me.Label71.AutoSize = True
		Me.Label71.Location = New System.Drawing.Point(31, 73)
		Me.Label71.Name = "Label71"
		Me.Label71.Size = New System.Drawing.Size(10, 13)
		Me.Label71.TabIndex = 8
		Me.Label71.Text = ":"
		'
		'txtLSRootRadius
		'
		Me.txtLSRootRadius.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtLSRootRadius.Enabled = False
		Me.txtLSRootRadius.Location = New System.Drawing.Point(47, 119)
		Me.txtLSRootRadius.MaxLength = 8
		Me.txtLSRootRadius.Multiline = True
		Me.txtLSRootRadius.Name = "txtLSRootRadius"
		Me.txtLSRootRadius.ReadOnly = True
		Me.txtLSRootRadius.Size = New System.Drawing.Size(74, 18)
		Me.txtLSRootRadius.TabIndex = 17
		Me.txtLSRootRadius.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label72
		'
		Me.Label72.AutoSize = True
		Me.Label72.Location = New System.Drawing.Point(12, 74)
		Me.Label72.Name = "Label72"
		Me.Label72.Size = New System.Drawing.Size(13, 13)
		Me.Label72.TabIndex = 7
		Me.Label72.Text = "tf"
		'
		'Label45
		'
		Me.Label45.AutoSize = True
		Me.Label45.Location = New System.Drawing.Point(127, 49)
		Me.Label45.Name = "Label45"
		Me.Label45.Size = New System.Drawing.Size(23, 13)
		Me.Label45.TabIndex = 6
		Me.Label45.Text = "mm"
		'
		'Label25
		'
		Me.Label25.AutoSize = True
		Me.Label25.Location = New System.Drawing.Point(12, 25)
		Me.Label25.Name = "Label25"
		Me.Label25.Size = New System.Drawing.Size(13, 13)
		Me.Label25.TabIndex = 0
		Me.Label25.Text = "h"
		'
		'Label44
		'
		Me.Label44.AutoSize = True
		Me.Label44.Location = New System.Drawing.Point(127, 25)
		Me.Label44.Name = "Label44"
		Me.Label44.Size = New System.Drawing.Size(23, 13)
		Me.Label44.TabIndex = 2
		Me.Label44.Text = "mm"
		'
		'txtLSOverallDepth
		'
		Me.txtLSOverallDepth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtLSOverallDepth.Enabled = False
		Me.txtLSOverallDepth.Location = New System.Drawing.Point(47, 24)
		Me.txtLSOverallDepth.MaxLength = 8
		Me.txtLSOverallDepth.Multiline = True
		Me.txtLSOverallDepth.Name = "txtLSOverallDepth"
		Me.txtLSOverallDepth.ReadOnly = True
		Me.txtLSOverallDepth.Size = New System.Drawing.Size(74, 18)
		Me.txtLSOverallDepth.TabIndex = 1
		Me.txtLSOverallDepth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label47
		'
		Me.Label47.AutoSize = True
		Me.Label47.Location = New System.Drawing.Point(31, 48)
		Me.Label47.Name = "Label47"
		Me.Label47.Size = New System.Drawing.Size(10, 13)
		Me.Label47.TabIndex = 4
		Me.Label47.Text = ":"
		'
		'Label46
		'
		Me.Label46.AutoSize = True
		Me.Label46.Location = New System.Drawing.Point(31, 25)
		Me.Label46.Name = "Label46"
		Me.Label46.Size = New System.Drawing.Size(10, 13)
		Me.Label46.TabIndex = 15
		Me.Label46.Text = ":"
		'
		'txtLSWebThickness
		'
		Me.txtLSWebThickness.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtLSWebThickness.Enabled = False
		Me.txtLSWebThickness.Location = New System.Drawing.Point(47, 95)
		Me.txtLSWebThickness.MaxLength = 8
		Me.txtLSWebThickness.Multiline = True
		Me.txtLSWebThickness.Name = "txtLSWebThickness"
		Me.txtLSWebThickness.ReadOnly = True
		Me.txtLSWebThickness.Size = New System.Drawing.Size(74, 18)
		Me.txtLSWebThickness.TabIndex = 13
		Me.txtLSWebThickness.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label26
		'
		Me.Label26.AutoSize = True
		Me.Label26.Location = New System.Drawing.Point(12, 49)
		Me.Label26.Name = "Label26"
		Me.Label26.Size = New System.Drawing.Size(16, 13)
		Me.Label26.TabIndex = 3
		Me.Label26.Text = "bf"
		'
		'txtLSFlangeWidth
		'
		Me.txtLSFlangeWidth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtLSFlangeWidth.Enabled = False
		Me.txtLSFlangeWidth.Location = New System.Drawing.Point(47, 47)
		Me.txtLSFlangeWidth.MaxLength = 8
		Me.txtLSFlangeWidth.Multiline = True
		Me.txtLSFlangeWidth.Name = "txtLSFlangeWidth"
		Me.txtLSFlangeWidth.ReadOnly = True
		Me.txtLSFlangeWidth.Size = New System.Drawing.Size(74, 18)
		Me.txtLSFlangeWidth.TabIndex = 5
		Me.txtLSFlangeWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtLSFlangeThickness
		'
		Me.txtLSFlangeThickness.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtLSFlangeThickness.Enabled = False
		Me.txtLSFlangeThickness.Location = New System.Drawing.Point(47, 71)
		Me.txtLSFlangeThickness.MaxLength = 8
		Me.txtLSFlangeThickness.Multiline = True
		Me.txtLSFlangeThickness.Name = "txtLSFlangeThickness"
		Me.txtLSFlangeThickness.ReadOnly = True
		Me.txtLSFlangeThickness.Size = New System.Drawing.Size(74, 18)
		Me.txtLSFlangeThickness.TabIndex = 9
		Me.txtLSFlangeThickness.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'cmbLSSecDatabase
		'
		Me.cmbLSSecDatabase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbLSSecDatabase.FormattingEnabled = True
		Me.cmbLSSecDatabase.Location = New System.Drawing.Point(9, 55)
		Me.cmbLSSecDatabase.Name = "cmbLSSecDatabase"
		Me.cmbLSSecDatabase.Size = New System.Drawing.Size(106, 21)
		Me.cmbLSSecDatabase.TabIndex = 1
		'
		'cmbLSSecType
		'
		Me.cmbLSSecType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbLSSecType.FormattingEnabled = True
		Me.cmbLSSecType.Location = New System.Drawing.Point(139, 55)
		Me.cmbLSSecType.Name = "cmbLSSecType"
		Me.cmbLSSecType.Size = New System.Drawing.Size(106, 21)
		Me.cmbLSSecType.TabIndex = 3
		'
		'Label70
		'
		Me.Label70.AutoSize = True
		Me.Label70.Location = New System.Drawing.Point(136, 39)
		Me.Label70.Name = "Label70"
		Me.Label70.Size = New System.Drawing.Size(73, 13)
		Me.Label70.TabIndex = 2
		Me.Label70.Text = "Section &Type:"
		'
		'cmbLSSecProfiles
		'
		Me.cmbLSSecProfiles.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbLSSecProfiles.FormattingEnabled = True
		Me.cmbLSSecProfiles.Location = New System.Drawing.Point(266, 55)
		Me.cmbLSSecProfiles.Name = "cmbLSSecProfiles"
		Me.cmbLSSecProfiles.Size = New System.Drawing.Size(106, 21)
		Me.cmbLSSecProfiles.TabIndex = 5
		'
		'Label42
		'
		Me.Label42.AutoSize = True
		Me.Label42.Location = New System.Drawing.Point(6, 39)
		Me.Label42.Name = "Label42"
		Me.Label42.Size = New System.Drawing.Size(95, 13)
		Me.Label42.TabIndex = 0
		Me.Label42.Text = "Section &Database:"
		'
		'Label43
		'
		Me.Label43.AutoSize = True
		Me.Label43.Location = New System.Drawing.Point(263, 39)
		Me.Label43.Name = "Label43"
		Me.Label43.Size = New System.Drawing.Size(78, 13)
		Me.Label43.TabIndex = 4
		Me.Label43.Text = "Section &Profile:"
		'
		'tabPlates
		'
		Me.tabPlates.BackColor = System.Drawing.SystemColors.Control
		Me.tabPlates.Controls.Add(Me.gbWebPlates)
		Me.tabPlates.Controls.Add(Me.gbFlangePlates)
		Me.tabPlates.Location = New System.Drawing.Point(4, 22)
		Me.tabPlates.Name = "tabPlates"
		Me.tabPlates.Size = New System.Drawing.Size(798, 427)
		Me.tabPlates.TabIndex = 2
		Me.tabPlates.Text = "Plates"
		'
		'gbWebPlates
		'
		Me.gbWebPlates.Controls.Add(Me.cbConsiderWPBothSides)
		Me.gbWebPlates.Controls.Add(Me.gbWPRightSection)
		Me.gbWebPlates.Controls.Add(Me.cbWPCopyLS)
		Me.gbWebPlates.Controls.Add(Me.cbConsiderWebPlates)
		Me.gbWebPlates.Controls.Add(Me.gbWPMatProps)
		Me.gbWebPlates.Controls.Add(Me.cmbWPMatDB)
		Me.gbWebPlates.Controls.Add(Me.cmbWPMatGrade)
		Me.gbWebPlates.Controls.Add(Me.Label129)
		Me.gbWebPlates.Controls.Add(Me.Label130)
		Me.gbWebPlates.Controls.Add(Me.gbWPLeftSection)
		Me.gbWebPlates.ForeColor = System.Drawing.Color.Navy
		Me.gbWebPlates.Location = New System.Drawing.Point(456, 6)
		Me.gbWebPlates.Name = "gbWebPlates"
		Me.gbWebPlates.Size = New System.Drawing.Size(334, 400)
		Me.gbWebPlates.TabIndex = 1
		Me.gbWebPlates.TabStop = False
		Me.gbWebPlates.Text = "Web Plates"
		'
		'cbConsiderWPBothSides
		'
		Me.cbConsiderWPBothSides.AutoSize = True
		Me.cbConsiderWPBothSides.ForeColor = System.Drawing.Color.Purple
		Me.cbConsiderWPBothSides.Location = New System.Drawing.Point(182, 19)
		Me.cbConsiderWPBothSides.Name = "cbConsiderWPBothSides"
		Me.cbConsiderWPBothSides.Size = New System.Drawing.Size(136, 17)
		Me.cbConsiderWPBothSides.TabIndex = 1
		Me.cbConsiderWPBothSides.Text = "Consider on &Both Sides"
		Me.cbConsiderWPBothSides.UseVisualStyleBackColor = True
		'
		'gbWPRightSection
		'
		Me.gbWPRightSection.Controls.Add(Me.Label158)
		Me.gbWPRightSection.Controls.Add(Me.Label159)
		Me.gbWPRightSection.Controls.Add(Me.Label160)
		Me.gbWPRightSection.Controls.Add(Me.Label178)
		Me.gbWPRightSection.Controls.Add(Me.Label179)
		Me.gbWPRightSection.Controls.Add(Me.Label180)
		Me.gbWPRightSection.Controls.Add(Me.txtWPRSLength)
		Me.gbWPRightSection.Controls.Add(Me.Label181)
		Me.gbWPRightSection.Controls.Add(Me.Label182)
		Me.gbWPRightSection.Controls.Add(Me.Label183)
		Me.gbWPRightSection.Controls.Add(Me.txtWPRSHeight)
		Me.gbWPRightSection.Controls.Add(Me.txtWPRSThickness)
		Me.gbWPRightSection.ForeColor = System.Drawing.Color.Navy
		Me.gbWPRightSection.Location = New System.Drawing.Point(9, 171)
		Me.gbWPRightSection.Name = "gbWPRightSection"
		Me.gbWPRightSection.Size = New System.Drawing.Size(311, 101)
		Me.gbWPRightSection.TabIndex = 4
		Me.gbWPRightSection.TabStop = False
		Me.gbWPRightSection.Text = "Right Section"
		'
		'Label158
		'
		Me.Label158.AutoSize = True
		Me.Label158.Location = New System.Drawing.Point(207, 75)
		Me.Label158.Name = "Label158"
		Me.Label158.Size = New System.Drawing.Size(23, 13)
		Me.Label158.TabIndex = 11
		Me.Label158.Text = "mm"
		'
		'Label159
		'
		Me.Label159.AutoSize = True
		Me.Label159.Location = New System.Drawing.Point(111, 74)
		Me.Label159.Name = "Label159"
		Me.Label159.Size = New System.Drawing.Size(10, 13)
		Me.Label159.TabIndex = 9
		Me.Label159.Text = ":"
		'
		'Label160
		'
		Me.Label160.AutoSize = True
		Me.Label160.Location = New System.Drawing.Point(12, 75)
		Me.Label160.Name = "Label160"
		Me.Label160.Size = New System.Drawing.Size(56, 13)
		Me.Label160.TabIndex = 8
		Me.Label160.Text = "Thickness"
		'
		'Label178
		'
		Me.Label178.AutoSize = True
		Me.Label178.Location = New System.Drawing.Point(207, 50)
		Me.Label178.Name = "Label178"
		Me.Label178.Size = New System.Drawing.Size(23, 13)
		Me.Label178.TabIndex = 7
		Me.Label178.Text = "mm"
		'
		'Label179
		'
		Me.Label179.AutoSize = True
		Me.Label179.Location = New System.Drawing.Point(12, 25)
		Me.Label179.Name = "Label179"
		Me.Label179.Size = New System.Drawing.Size(40, 13)
		Me.Label179.TabIndex = 0
		Me.Label179.Text = "Length"
		'
		'Label180
		'
		Me.Label180.AutoSize = True
		Me.Label180.Location = New System.Drawing.Point(207, 25)
		Me.Label180.Name = "Label180"
		Me.Label180.Size = New System.Drawing.Size(23, 13)
		Me.Label180.TabIndex = 3
		Me.Label180.Text = "mm"
		'
		'txtWPRSLength
		'
		Me.txtWPRSLength.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtWPRSLength.Location = New System.Drawing.Point(127, 23)
		Me.txtWPRSLength.MaxLength = 8
		Me.txtWPRSLength.Multiline = True
		Me.txtWPRSLength.Name = "txtWPRSLength"
		Me.txtWPRSLength.Size = New System.Drawing.Size(74, 18)
		Me.txtWPRSLength.TabIndex = 2
		'
		'Label181
		'
		Me.Label181.AutoSize = True
		Me.Label181.Location = New System.Drawing.Point(111, 49)
		Me.Label181.Name = "Label181"
		Me.Label181.Size = New System.Drawing.Size(10, 13)
		Me.Label181.TabIndex = 5
		Me.Label181.Text = ":"
		'
		'Label182
		'
		Me.Label182.AutoSize = True
		Me.Label182.Location = New System.Drawing.Point(111, 25)
		Me.Label182.Name = "Label182"
		Me.Label182.Size = New System.Drawing.Size(10, 13)
		Me.Label182.TabIndex = 1
		Me.Label182.Text = ":"
		'
		'Label183
		'
		Me.Label183.AutoSize = True
		Me.Label183.Location = New System.Drawing.Point(12, 50)
		Me.Label183.Name = "Label183"
		Me.Label183.Size = New System.Drawing.Size(38, 13)
		Me.Label183.TabIndex = 4
		Me.Label183.Text = "Height"
		'
		'txtWPRSHeight
		'
		Me.txtWPRSHeight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtWPRSHeight.Location = New System.Drawing.Point(127, 47)
		Me.txtWPRSHeight.MaxLength = 8
		Me.txtWPRSHeight.Multiline = True
		Me.txtWPRSHeight.Name = "txtWPRSHeight"
		Me.txtWPRSHeight.Size = New System.Drawing.Size(74, 18)
		Me.txtWPRSHeight.TabIndex = 6
		'
		'txtWPRSThickness
		'
		Me.txtWPRSThickness.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtWPRSThickness.Location = New System.Drawing.Point(127, 72)
		Me.txtWPRSThickness.MaxLength = 8
		Me.txtWPRSThickness.Multiline = True
		Me.txtWPRSThickness.Name = "txtWPRSThickness"
		Me.txtWPRSThickness.Size = New System.Drawing.Size(74, 18)
		Me.txtWPRSThickness.TabIndex = 10
		'
		'cbWPCopyLS
		'
		Me.cbWPCopyLS.AutoSize = True
		Me.cbWPCopyLS.ForeColor = System.Drawing.Color.Purple
		Me.cbWPCopyLS.Location = New System.Drawing.Point(9, 148)
		Me.cbWPCopyLS.Name = "cbWPCopyLS"
		Me.cbWPCopyLS.Size = New System.Drawing.Size(133, 17)
		Me.cbWPCopyLS.TabIndex = 3
		Me.cbWPCopyLS.Text = "&Copy from Left Section"
		Me.cbWPCopyLS.UseVisualStyleBackColor = True
		'
		'cbConsiderWebPlates
		'
		Me.cbConsiderWebPlates.AutoSize = True
		Me.cbConsiderWebPlates.ForeColor = System.Drawing.Color.Purple
		Me.cbConsiderWebPlates.Location = New System.Drawing.Point(7, 19)
		Me.cbConsiderWebPlates.Name = "cbConsiderWebPlates"
		Me.cbConsiderWebPlates.Size = New System.Drawing.Size(125, 17)
		Me.cbConsiderWebPlates.TabIndex = 0
		Me.cbConsiderWebPlates.Text = "Consider &Web Plates"
		Me.cbConsiderWebPlates.UseVisualStyleBackColor = True
		'
		'gbWPMatProps
		'
		Me.gbWPMatProps.Controls.Add(Me.Label123)
		Me.gbWPMatProps.Controls.Add(Me.Label124)
		Me.gbWPMatProps.Controls.Add(Me.Label125)
		Me.gbWPMatProps.Controls.Add(Me.txtWPFu)
		Me.gbWPMatProps.Controls.Add(Me.Label126)
		Me.gbWPMatProps.Controls.Add(Me.Label127)
		Me.gbWPMatProps.Controls.Add(Me.txtWPFy)
		Me.gbWPMatProps.Controls.Add(Me.Label128)
		Me.gbWPMatProps.ForeColor = System.Drawing.Color.Navy
		Me.gbWPMatProps.Location = New System.Drawing.Point(9, 339)
		Me.gbWPMatProps.Name = "gbWPMatProps"
		Me.gbWPMatProps.Size = New System.Drawing.Size(319, 55)
		Me.gbWPMatProps.TabIndex = 9
		Me.gbWPMatProps.TabStop = False
		Me.gbWPMatProps.Text = "Material Properties"
		'
		'Label123
		'
		Me.Label123.AutoSize = True
		Me.Label123.Location = New System.Drawing.Point(167, 25)
		Me.Label123.Name = "Label123"
		Me.Label123.Size = New System.Drawing.Size(19, 13)
		Me.Label123.TabIndex = 4
		Me.Label123.Text = "Fu"
		'
		'Label124
		'
		Me.Label124.AutoSize = True
		Me.Label124.Location = New System.Drawing.Point(280, 26)
		Me.Label124.Name = "Label124"
		Me.Label124.Size = New System.Drawing.Size(29, 13)
		Me.Label124.TabIndex = 7
		Me.Label124.Text = "MPa"
		'
		'Label125
		'
		Me.Label125.AutoSize = True
		Me.Label125.Location = New System.Drawing.Point(186, 25)
		Me.Label125.Name = "Label125"
		Me.Label125.Size = New System.Drawing.Size(10, 13)
		Me.Label125.TabIndex = 5
		Me.Label125.Text = ":"
		'
		'txtWPFu
		'
		Me.txtWPFu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtWPFu.Enabled = False
		Me.txtWPFu.Location = New System.Drawing.Point(200, 23)
		Me.txtWPFu.MaxLength = 8
		Me.txtWPFu.Multiline = True
		Me.txtWPFu.Name = "txtWPFu"
		Me.txtWPFu.ReadOnly = True
		Me.txtWPFu.Size = New System.Drawing.Size(74, 18)
		Me.txtWPFu.TabIndex = 6
		Me.txtWPFu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label126
		'
		Me.Label126.AutoSize = True
		Me.Label126.Location = New System.Drawing.Point(12, 25)
		Me.Label126.Name = "Label126"
		Me.Label126.Size = New System.Drawing.Size(18, 13)
		Me.Label126.TabIndex = 0
		Me.Label126.Text = "Fy"
		'
		'Label127
		'
		Me.Label127.AutoSize = True
		Me.Label127.Location = New System.Drawing.Point(125, 25)
		Me.Label127.Name = "Label127"
		Me.Label127.Size = New System.Drawing.Size(29, 13)
		Me.Label127.TabIndex = 3
		Me.Label127.Text = "MPa"
		'
		'txtWPFy
		'
		Me.txtWPFy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtWPFy.Enabled = False
		Me.txtWPFy.Location = New System.Drawing.Point(45, 23)
		Me.txtWPFy.MaxLength = 8
		Me.txtWPFy.Multiline = True
		Me.txtWPFy.Name = "txtWPFy"
		Me.txtWPFy.ReadOnly = True
		Me.txtWPFy.Size = New System.Drawing.Size(74, 18)
		Me.txtWPFy.TabIndex = 2
		Me.txtWPFy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label128
		'
		Me.Label128.AutoSize = True
		Me.Label128.Location = New System.Drawing.Point(31, 25)
		Me.Label128.Name = "Label128"
		Me.Label128.Size = New System.Drawing.Size(10, 13)
		Me.Label128.TabIndex = 1
		Me.Label128.Text = ":"
		'
		'cmbWPMatDB
		'
		Me.cmbWPMatDB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbWPMatDB.DropDownWidth = 106
		Me.cmbWPMatDB.FormattingEnabled = True
		Me.cmbWPMatDB.Location = New System.Drawing.Point(9, 299)
		Me.cmbWPMatDB.Name = "cmbWPMatDB"
		Me.cmbWPMatDB.Size = New System.Drawing.Size(106, 21)
		Me.cmbWPMatDB.TabIndex = 6
		'
		'cmbWPMatGrade
		'
		Me.cmbWPMatGrade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbWPMatGrade.DropDownWidth = 106
		Me.cmbWPMatGrade.FormattingEnabled = True
		Me.cmbWPMatGrade.IntegralHeight = False
		Me.cmbWPMatGrade.Location = New System.Drawing.Point(142, 299)
		Me.cmbWPMatGrade.Name = "cmbWPMatGrade"
		Me.cmbWPMatGrade.Size = New System.Drawing.Size(106, 21)
		Me.cmbWPMatGrade.TabIndex = 8
		'
		'Label129
		'
		Me.Label129.AutoSize = True
		Me.Label129.Location = New System.Drawing.Point(139, 283)
		Me.Label129.Name = "Label129"
		Me.Label129.Size = New System.Drawing.Size(79, 13)
		Me.Label129.TabIndex = 7
		Me.Label129.Text = "Material G&rade:"
		'
		'Label130
		'
		Me.Label130.AutoSize = True
		Me.Label130.Location = New System.Drawing.Point(6, 283)
		Me.Label130.Name = "Label130"
		Me.Label130.Size = New System.Drawing.Size(96, 13)
		Me.Label130.TabIndex = 5
		Me.Label130.Text = "&Material Database:"
		'
		'gbWPLeftSection
		'
		Me.gbWPLeftSection.Controls.Add(Me.Label149)
		Me.gbWPLeftSection.Controls.Add(Me.Label150)
		Me.gbWPLeftSection.Controls.Add(Me.Label151)
		Me.gbWPLeftSection.Controls.Add(Me.Label152)
		Me.gbWPLeftSection.Controls.Add(Me.Label153)
		Me.gbWPLeftSection.Controls.Add(Me.Label154)
		Me.gbWPLeftSection.Controls.Add(Me.txtWPLSLength)
		Me.gbWPLeftSection.Controls.Add(Me.Label155)
		Me.gbWPLeftSection.Controls.Add(Me.Label156)
		Me.gbWPLeftSection.Controls.Add(Me.Label157)
		Me.gbWPLeftSection.Controls.Add(Me.txtWPLSHeight)
		Me.gbWPLeftSection.Controls.Add(Me.txtWPLSThickness)
		Me.gbWPLeftSection.ForeColor = System.Drawing.Color.Navy
		Me.gbWPLeftSection.Location = New System.Drawing.Point(7, 42)
		Me.gbWPLeftSection.Name = "gbWPLeftSection"
		Me.gbWPLeftSection.Size = New System.Drawing.Size(311, 101)
		Me.gbWPLeftSection.TabIndex = 2
		Me.gbWPLeftSection.TabStop = False
		Me.gbWPLeftSection.Text = "Left Section"
		'
		'Label149
		'
		Me.Label149.AutoSize = True
		Me.Label149.Location = New System.Drawing.Point(207, 75)
		Me.Label149.Name = "Label149"
		Me.Label149.Size = New System.Drawing.Size(23, 13)
		Me.Label149.TabIndex = 11
		Me.Label149.Text = "mm"
		'
		'Label150
		'
		Me.Label150.AutoSize = True
		Me.Label150.Location = New System.Drawing.Point(111, 74)
		Me.Label150.Name = "Label150"
		Me.Label150.Size = New System.Drawing.Size(10, 13)
		Me.Label150.TabIndex = 9
		Me.Label150.Text = ":"
		'
		'Label151
		'
		Me.Label151.AutoSize = True
		Me.Label151.Location = New System.Drawing.Point(12, 75)
		Me.Label151.Name = "Label151"
		Me.Label151.Size = New System.Drawing.Size(56, 13)
		Me.Label151.TabIndex = 8
		Me.Label151.Text = "Thickness"
		'
		'Label152
		'
		Me.Label152.AutoSize = True
		Me.Label152.Location = New System.Drawing.Point(207, 50)
		Me.Label152.Name = "Label152"
		Me.Label152.Size = New System.Drawing.Size(23, 13)
		Me.Label152.TabIndex = 7
		Me.Label152.Text = "mm"
		'
		'Label153
		'
		Me.Label153.AutoSize = True
		Me.Label153.Location = New System.Drawing.Point(12, 25)
		Me.Label153.Name = "Label153"
		Me.Label153.Size = New System.Drawing.Size(40, 13)
		Me.Label153.TabIndex = 0
		Me.Label153.Text = "Length"
		'
		'Label154
		'
		Me.Label154.AutoSize = True
		Me.Label154.Location = New System.Drawing.Point(207, 25)
		Me.Label154.Name = "Label154"
		Me.Label154.Size = New System.Drawing.Size(23, 13)
		Me.Label154.TabIndex = 3
		Me.Label154.Text = "mm"
		'
		'txtWPLSLength
		'
		Me.txtWPLSLength.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtWPLSLength.Location = New System.Drawing.Point(127, 23)
		Me.txtWPLSLength.MaxLength = 8
		Me.txtWPLSLength.Multiline = True
		Me.txtWPLSLength.Name = "txtWPLSLength"
		Me.txtWPLSLength.Size = New System.Drawing.Size(74, 18)
		Me.txtWPLSLength.TabIndex = 2
		'
		'Label155
		'
		Me.Label155.AutoSize = True
		Me.Label155.Location = New System.Drawing.Point(111, 49)
		Me.Label155.Name = "Label155"
		Me.Label155.Size = New System.Drawing.Size(10, 13)
		Me.Label155.TabIndex = 5
		Me.Label155.Text = ":"
		'
		'Label156
		'
		Me.Label156.AutoSize = True
	End Sub
End Class
