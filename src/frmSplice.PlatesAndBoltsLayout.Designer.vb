Partial Class frmSplice
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Label156
        '
        Me.Label156.Location = New System.Drawing.Point(111, 25)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(10, 13)
        Me.Label156.TabIndex = 1
        Me.Label156.Text = ":"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(12, 50)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(38, 13)
        Me.Label157.TabIndex = 4
        Me.Label157.Text = "Height"
        '
        'txtWPLSHeight
        '
        Me.txtWPLSHeight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWPLSHeight.Location = New System.Drawing.Point(127, 47)
        Me.txtWPLSHeight.MaxLength = 8
        Me.txtWPLSHeight.Multiline = True
        Me.txtWPLSHeight.Name = "txtWPLSHeight"
        Me.txtWPLSHeight.Size = New System.Drawing.Size(74, 18)
        Me.txtWPLSHeight.TabIndex = 6
        '
        'txtWPLSThickness
        '
        Me.txtWPLSThickness.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWPLSThickness.Location = New System.Drawing.Point(127, 72)
        Me.txtWPLSThickness.MaxLength = 8
        Me.txtWPLSThickness.Multiline = True
        Me.txtWPLSThickness.Name = "txtWPLSThickness"
        Me.txtWPLSThickness.Size = New System.Drawing.Size(74, 18)
        Me.txtWPLSThickness.TabIndex = 10
        '
        'gbFlangePlates
        '
        Me.gbFlangePlates.Controls.Add(Me.cbIFPCopyLS)
        Me.gbFlangePlates.Controls.Add(Me.gbIFPRightSection)
        Me.gbFlangePlates.Controls.Add(Me.gbIFPLeftSection)
        Me.gbFlangePlates.Controls.Add(Me.cbOFPCopyLS)
        Me.gbFlangePlates.Controls.Add(Me.cbConsiderInnerFlangePlates)
        Me.gbFlangePlates.Controls.Add(Me.gbOFPRightSection)
        Me.gbFlangePlates.Controls.Add(Me.cbConsiderOuterFlangePlates)
        Me.gbFlangePlates.Controls.Add(Me.cmbFPMatGrade)
        Me.gbFlangePlates.Controls.Add(Me.gbFPMatProps)
        Me.gbFlangePlates.Controls.Add(Me.Label167)
        Me.gbFlangePlates.Controls.Add(Me.cmbFPMatDB)
        Me.gbFlangePlates.Controls.Add(Me.gbOFPLeftSection)
        Me.gbFlangePlates.Controls.Add(Me.Label168)
        Me.gbFlangePlates.ForeColor = System.Drawing.Color.Navy
        Me.gbFlangePlates.Location = New System.Drawing.Point(8, 6)
        Me.gbFlangePlates.Name = "gbFlangePlates"
        Me.gbFlangePlates.Size = New System.Drawing.Size(442, 400)
        Me.gbFlangePlates.TabIndex = 0
        Me.gbFlangePlates.TabStop = False
        Me.gbFlangePlates.Text = "Flange Plates"
        '
        'cbIFPCopyLS
        '
        Me.cbIFPCopyLS.AutoSize = True
        Me.cbIFPCopyLS.ForeColor = System.Drawing.Color.Purple
        Me.cbIFPCopyLS.Location = New System.Drawing.Point(223, 148)
        Me.cbIFPCopyLS.Name = "cbIFPCopyLS"
        Me.cbIFPCopyLS.Size = New System.Drawing.Size(133, 17)
        Me.cbIFPCopyLS.TabIndex = 6
        Me.cbIFPCopyLS.Text = "Copy from Left &Section"
        Me.cbIFPCopyLS.UseVisualStyleBackColor = True
        '
        'gbIFPRightSection
        '
        Me.gbIFPRightSection.Controls.Add(Me.Label131)
        Me.gbIFPRightSection.Controls.Add(Me.Label132)
        Me.gbIFPRightSection.Controls.Add(Me.Label133)
        Me.gbIFPRightSection.Controls.Add(Me.Label134)
        Me.gbIFPRightSection.Controls.Add(Me.Label135)
        Me.gbIFPRightSection.Controls.Add(Me.Label136)
        Me.gbIFPRightSection.Controls.Add(Me.txtIFPRSLength)
        Me.gbIFPRightSection.Controls.Add(Me.Label137)
        Me.gbIFPRightSection.Controls.Add(Me.Label138)
        Me.gbIFPRightSection.Controls.Add(Me.Label139)
        Me.gbIFPRightSection.Controls.Add(Me.txtIFPRSWidth)
        Me.gbIFPRightSection.Controls.Add(Me.txtIFPRSThickness)
        Me.gbIFPRightSection.ForeColor = System.Drawing.Color.Navy
        Me.gbIFPRightSection.Location = New System.Drawing.Point(223, 171)
        Me.gbIFPRightSection.Name = "gbIFPRightSection"
        Me.gbIFPRightSection.Size = New System.Drawing.Size(206, 100)
        Me.gbIFPRightSection.TabIndex = 7
        Me.gbIFPRightSection.TabStop = False
        Me.gbIFPRightSection.Text = "Right Section"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(171, 75)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(23, 13)
        Me.Label131.TabIndex = 11
        Me.Label131.Text = "mm"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(75, 74)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(10, 13)
        Me.Label132.TabIndex = 9
        Me.Label132.Text = ":"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(12, 74)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(56, 13)
        Me.Label133.TabIndex = 8
        Me.Label133.Text = "Thickness"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(171, 49)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(23, 13)
        Me.Label134.TabIndex = 7
        Me.Label134.Text = "mm"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(12, 25)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(40, 13)
        Me.Label135.TabIndex = 0
        Me.Label135.Text = "Length"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(171, 24)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(23, 13)
        Me.Label136.TabIndex = 3
        Me.Label136.Text = "mm"
        '
        'txtIFPRSLength
        '
        Me.txtIFPRSLength.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIFPRSLength.Location = New System.Drawing.Point(91, 23)
        Me.txtIFPRSLength.MaxLength = 8
        Me.txtIFPRSLength.Multiline = True
        Me.txtIFPRSLength.Name = "txtIFPRSLength"
        Me.txtIFPRSLength.Size = New System.Drawing.Size(74, 18)
        Me.txtIFPRSLength.TabIndex = 2
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(75, 48)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(10, 13)
        Me.Label137.TabIndex = 5
        Me.Label137.Text = ":"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(75, 24)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(10, 13)
        Me.Label138.TabIndex = 1
        Me.Label138.Text = ":"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(12, 49)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(35, 13)
        Me.Label139.TabIndex = 4
        Me.Label139.Text = "Width"
        '
        'txtIFPRSWidth
        '
        Me.txtIFPRSWidth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIFPRSWidth.Location = New System.Drawing.Point(91, 47)
        Me.txtIFPRSWidth.MaxLength = 8
        Me.txtIFPRSWidth.Multiline = True
        Me.txtIFPRSWidth.Name = "txtIFPRSWidth"
        Me.txtIFPRSWidth.Size = New System.Drawing.Size(74, 18)
        Me.txtIFPRSWidth.TabIndex = 6
        '
        'txtIFPRSThickness
        '
        Me.txtIFPRSThickness.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIFPRSThickness.Location = New System.Drawing.Point(91, 72)
        Me.txtIFPRSThickness.MaxLength = 8
        Me.txtIFPRSThickness.Multiline = True
        Me.txtIFPRSThickness.Name = "txtIFPRSThickness"
        Me.txtIFPRSThickness.Size = New System.Drawing.Size(74, 18)
        Me.txtIFPRSThickness.TabIndex = 10
        '
        'gbIFPLeftSection
        '
        Me.gbIFPLeftSection.Controls.Add(Me.Label140)
        Me.gbIFPLeftSection.Controls.Add(Me.Label141)
        Me.gbIFPLeftSection.Controls.Add(Me.Label142)
        Me.gbIFPLeftSection.Controls.Add(Me.Label143)
        Me.gbIFPLeftSection.Controls.Add(Me.Label144)
        Me.gbIFPLeftSection.Controls.Add(Me.Label145)
        Me.gbIFPLeftSection.Controls.Add(Me.txtIFPLSLength)
        Me.gbIFPLeftSection.Controls.Add(Me.Label146)
        Me.gbIFPLeftSection.Controls.Add(Me.Label147)
        Me.gbIFPLeftSection.Controls.Add(Me.Label148)
        Me.gbIFPLeftSection.Controls.Add(Me.txtIFPLSWidth)
        Me.gbIFPLeftSection.Controls.Add(Me.txtIFPLSThickness)
        Me.gbIFPLeftSection.ForeColor = System.Drawing.Color.Navy
        Me.gbIFPLeftSection.Location = New System.Drawing.Point(11, 171)
        Me.gbIFPLeftSection.Name = "gbIFPLeftSection"
        Me.gbIFPLeftSection.Size = New System.Drawing.Size(206, 100)
        Me.gbIFPLeftSection.TabIndex = 5
        Me.gbIFPLeftSection.TabStop = False
        Me.gbIFPLeftSection.Text = "Left Section"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(171, 75)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(23, 13)
        Me.Label140.TabIndex = 11
        Me.Label140.Text = "mm"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(75, 74)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(10, 13)
        Me.Label141.TabIndex = 9
        Me.Label141.Text = ":"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(12, 74)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(56, 13)
        Me.Label142.TabIndex = 8
        Me.Label142.Text = "Thickness"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(171, 49)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(23, 13)
        Me.Label143.TabIndex = 7
        Me.Label143.Text = "mm"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(12, 25)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(40, 13)
        Me.Label144.TabIndex = 0
        Me.Label144.Text = "Length"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(171, 24)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(23, 13)
        Me.Label145.TabIndex = 3
        Me.Label145.Text = "mm"
        '
        'txtIFPLSLength
        '
        Me.txtIFPLSLength.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIFPLSLength.Location = New System.Drawing.Point(91, 23)
        Me.txtIFPLSLength.MaxLength = 8
        Me.txtIFPLSLength.Multiline = True
        Me.txtIFPLSLength.Name = "txtIFPLSLength"
        Me.txtIFPLSLength.Size = New System.Drawing.Size(74, 18)
        Me.txtIFPLSLength.TabIndex = 2
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(75, 48)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(10, 13)
        Me.Label146.TabIndex = 5
        Me.Label146.Text = ":"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(75, 24)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(10, 13)
        Me.Label147.TabIndex = 1
        Me.Label147.Text = ":"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(12, 49)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(35, 13)
        Me.Label148.TabIndex = 4
        Me.Label148.Text = "Width"
        '
        'txtIFPLSWidth
        '
        Me.txtIFPLSWidth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIFPLSWidth.Location = New System.Drawing.Point(91, 47)
        Me.txtIFPLSWidth.MaxLength = 8
        Me.txtIFPLSWidth.Multiline = True
        Me.txtIFPLSWidth.Name = "txtIFPLSWidth"
        Me.txtIFPLSWidth.Size = New System.Drawing.Size(74, 18)
        Me.txtIFPLSWidth.TabIndex = 6
        '
        'txtIFPLSThickness
        '
        Me.txtIFPLSThickness.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIFPLSThickness.Location = New System.Drawing.Point(91, 72)
        Me.txtIFPLSThickness.MaxLength = 8
        Me.txtIFPLSThickness.Multiline = True
        Me.txtIFPLSThickness.Name = "txtIFPLSThickness"
        Me.txtIFPLSThickness.Size = New System.Drawing.Size(74, 18)
        Me.txtIFPLSThickness.TabIndex = 10
        '
        'cbOFPCopyLS
        '
        Me.cbOFPCopyLS.AutoSize = True
        Me.cbOFPCopyLS.ForeColor = System.Drawing.Color.Purple
        Me.cbOFPCopyLS.Location = New System.Drawing.Point(223, 19)
        Me.cbOFPCopyLS.Name = "cbOFPCopyLS"
        Me.cbOFPCopyLS.Size = New System.Drawing.Size(133, 17)
        Me.cbOFPCopyLS.TabIndex = 2
        Me.cbOFPCopyLS.Text = "Copy from &Left Section"
        Me.cbOFPCopyLS.UseVisualStyleBackColor = True
        '
        'cbConsiderInnerFlangePlates
        '
        Me.cbConsiderInnerFlangePlates.AutoSize = True
        Me.cbConsiderInnerFlangePlates.ForeColor = System.Drawing.Color.Purple
        Me.cbConsiderInnerFlangePlates.Location = New System.Drawing.Point(11, 148)
        Me.cbConsiderInnerFlangePlates.Name = "cbConsiderInnerFlangePlates"
        Me.cbConsiderInnerFlangePlates.Size = New System.Drawing.Size(117, 17)
        Me.cbConsiderInnerFlangePlates.TabIndex = 4
        Me.cbConsiderInnerFlangePlates.Text = "&Inner Flange Plates"
        Me.cbConsiderInnerFlangePlates.UseVisualStyleBackColor = True
        '
        'gbOFPRightSection
        '
        Me.gbOFPRightSection.Controls.Add(Me.Label169)
        Me.gbOFPRightSection.Controls.Add(Me.Label170)
        Me.gbOFPRightSection.Controls.Add(Me.Label171)
        Me.gbOFPRightSection.Controls.Add(Me.Label172)
        Me.gbOFPRightSection.Controls.Add(Me.Label173)
        Me.gbOFPRightSection.Controls.Add(Me.Label174)
        Me.gbOFPRightSection.Controls.Add(Me.txtOFPRSLength)
        Me.gbOFPRightSection.Controls.Add(Me.Label175)
        Me.gbOFPRightSection.Controls.Add(Me.Label176)
        Me.gbOFPRightSection.Controls.Add(Me.Label177)
        Me.gbOFPRightSection.Controls.Add(Me.txtOFPRSWidth)
        Me.gbOFPRightSection.Controls.Add(Me.txtOFPRSThickness)
        Me.gbOFPRightSection.ForeColor = System.Drawing.Color.Navy
        Me.gbOFPRightSection.Location = New System.Drawing.Point(223, 42)
        Me.gbOFPRightSection.Name = "gbOFPRightSection"
        Me.gbOFPRightSection.Size = New System.Drawing.Size(206, 100)
        Me.gbOFPRightSection.TabIndex = 3
        Me.gbOFPRightSection.TabStop = False
        Me.gbOFPRightSection.Text = "Right Section"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(171, 75)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(23, 13)
        Me.Label169.TabIndex = 11
        Me.Label169.Text = "mm"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(75, 74)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(10, 13)
        Me.Label170.TabIndex = 9
        Me.Label170.Text = ":"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(12, 74)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(56, 13)
        Me.Label171.TabIndex = 8
        Me.Label171.Text = "Thickness"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(171, 49)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(23, 13)
        Me.Label172.TabIndex = 7
        Me.Label172.Text = "mm"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(12, 25)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(40, 13)
        Me.Label173.TabIndex = 0
        Me.Label173.Text = "Length"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Location = New System.Drawing.Point(171, 24)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(23, 13)
        Me.Label174.TabIndex = 3
        Me.Label174.Text = "mm"
        '
        'txtOFPRSLength
        '
        Me.txtOFPRSLength.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOFPRSLength.Location = New System.Drawing.Point(91, 23)
        Me.txtOFPRSLength.MaxLength = 8
        Me.txtOFPRSLength.Multiline = True
        Me.txtOFPRSLength.Name = "txtOFPRSLength"
        Me.txtOFPRSLength.Size = New System.Drawing.Size(74, 18)
        Me.txtOFPRSLength.TabIndex = 2
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(75, 48)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(10, 13)
        Me.Label175.TabIndex = 5
        Me.Label175.Text = ":"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Location = New System.Drawing.Point(75, 24)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(10, 13)
        Me.Label176.TabIndex = 1
        Me.Label176.Text = ":"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Location = New System.Drawing.Point(12, 49)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(35, 13)
        Me.Label177.TabIndex = 4
        Me.Label177.Text = "Width"
        '
        'txtOFPRSWidth
        '
        Me.txtOFPRSWidth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOFPRSWidth.Location = New System.Drawing.Point(91, 47)
        Me.txtOFPRSWidth.MaxLength = 8
        Me.txtOFPRSWidth.Multiline = True
        Me.txtOFPRSWidth.Name = "txtOFPRSWidth"
        Me.txtOFPRSWidth.Size = New System.Drawing.Size(74, 18)
        Me.txtOFPRSWidth.TabIndex = 6
        '
        'txtOFPRSThickness
        '
        Me.txtOFPRSThickness.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOFPRSThickness.Location = New System.Drawing.Point(91, 72)
        Me.txtOFPRSThickness.MaxLength = 8
        Me.txtOFPRSThickness.Multiline = True
        Me.txtOFPRSThickness.Name = "txtOFPRSThickness"
        Me.txtOFPRSThickness.Size = New System.Drawing.Size(74, 18)
        Me.txtOFPRSThickness.TabIndex = 10
        '
        'cbConsiderOuterFlangePlates
        '
        Me.cbConsiderOuterFlangePlates.AutoSize = True
        Me.cbConsiderOuterFlangePlates.ForeColor = System.Drawing.Color.Purple
        Me.cbConsiderOuterFlangePlates.Location = New System.Drawing.Point(11, 19)
        Me.cbConsiderOuterFlangePlates.Name = "cbConsiderOuterFlangePlates"
        Me.cbConsiderOuterFlangePlates.Size = New System.Drawing.Size(119, 17)
        Me.cbConsiderOuterFlangePlates.TabIndex = 0
        Me.cbConsiderOuterFlangePlates.Text = "&Outer Flange Plates"
        Me.cbConsiderOuterFlangePlates.UseVisualStyleBackColor = True
        '
        'cmbFPMatGrade
        '
        Me.cmbFPMatGrade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFPMatGrade.DropDownWidth = 106
        Me.cmbFPMatGrade.FormattingEnabled = True
        Me.cmbFPMatGrade.IntegralHeight = False
        Me.cmbFPMatGrade.Location = New System.Drawing.Point(11, 340)
        Me.cmbFPMatGrade.Name = "cmbFPMatGrade"
        Me.cmbFPMatGrade.Size = New System.Drawing.Size(106, 21)
        Me.cmbFPMatGrade.TabIndex = 11
        '
        'gbFPMatProps
        '
        Me.gbFPMatProps.Controls.Add(Me.Label161)
        Me.gbFPMatProps.Controls.Add(Me.Label162)
        Me.gbFPMatProps.Controls.Add(Me.Label163)
        Me.gbFPMatProps.Controls.Add(Me.txtFPFu)
        Me.gbFPMatProps.Controls.Add(Me.Label164)
        Me.gbFPMatProps.Controls.Add(Me.Label165)
        Me.gbFPMatProps.Controls.Add(Me.txtFPFy)
        Me.gbFPMatProps.Controls.Add(Me.Label166)
        Me.gbFPMatProps.ForeColor = System.Drawing.Color.Navy
        Me.gbFPMatProps.Location = New System.Drawing.Point(149, 281)
        Me.gbFPMatProps.Name = "gbFPMatProps"
        Me.gbFPMatProps.Size = New System.Drawing.Size(280, 80)
        Me.gbFPMatProps.TabIndex = 12
        Me.gbFPMatProps.TabStop = False
        Me.gbFPMatProps.Text = "Material Properties"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(21, 54)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(19, 13)
        Me.Label161.TabIndex = 3
        Me.Label161.Text = "Fu"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(134, 54)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(29, 13)
        Me.Label162.TabIndex = 6
        Me.Label162.Text = "MPa"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(40, 54)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(10, 13)
        Me.Label163.TabIndex = 4
        Me.Label163.Text = ":"
        '
        'txtFPFu
        '
        Me.txtFPFu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFPFu.Enabled = False
        Me.txtFPFu.Location = New System.Drawing.Point(54, 52)
        Me.txtFPFu.MaxLength = 8
        Me.txtFPFu.Multiline = True
        Me.txtFPFu.Name = "txtFPFu"
        Me.txtFPFu.ReadOnly = True
        Me.txtFPFu.Size = New System.Drawing.Size(74, 18)
        Me.txtFPFu.TabIndex = 5
        Me.txtFPFu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(21, 25)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(18, 13)
        Me.Label164.TabIndex = 0
        Me.Label164.Text = "Fy"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(134, 26)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(29, 13)
        Me.Label165.TabIndex = 2
        Me.Label165.Text = "MPa"
        '
        'txtFPFy
        '
        Me.txtFPFy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFPFy.Enabled = False
        Me.txtFPFy.Location = New System.Drawing.Point(54, 24)
        Me.txtFPFy.MaxLength = 8
        Me.txtFPFy.Multiline = True
        Me.txtFPFy.Name = "txtFPFy"
        Me.txtFPFy.ReadOnly = True
        Me.txtFPFy.Size = New System.Drawing.Size(74, 18)
        Me.txtFPFy.TabIndex = 1
        Me.txtFPFy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(40, 25)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(10, 13)
        Me.Label166.TabIndex = 15
        Me.Label166.Text = ":"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(8, 324)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(79, 13)
        Me.Label167.TabIndex = 10
        Me.Label167.Text = "Material &Grade:"
        '
        'cmbFPMatDB
        '
        Me.cmbFPMatDB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFPMatDB.DropDownWidth = 106
        Me.cmbFPMatDB.FormattingEnabled = True
        Me.cmbFPMatDB.Location = New System.Drawing.Point(11, 299)
        Me.cmbFPMatDB.Name = "cmbFPMatDB"
        Me.cmbFPMatDB.Size = New System.Drawing.Size(106, 21)
        Me.cmbFPMatDB.TabIndex = 9
        '
        'gbOFPLeftSection
        '
        Me.gbOFPLeftSection.Controls.Add(Me.Label187)
        Me.gbOFPLeftSection.Controls.Add(Me.Label188)
        Me.gbOFPLeftSection.Controls.Add(Me.Label189)
        Me.gbOFPLeftSection.Controls.Add(Me.Label190)
        Me.gbOFPLeftSection.Controls.Add(Me.Label191)
        Me.gbOFPLeftSection.Controls.Add(Me.Label192)
        Me.gbOFPLeftSection.Controls.Add(Me.Label193)
        Me.gbOFPLeftSection.Controls.Add(Me.Label194)
        Me.gbOFPLeftSection.Controls.Add(Me.Label195)
        Me.gbOFPLeftSection.Controls.Add(Me.txtOFPLSLength)
        Me.gbOFPLeftSection.Controls.Add(Me.txtOFPLSWidth)
        Me.gbOFPLeftSection.Controls.Add(Me.txtOFPLSThickness)
        Me.gbOFPLeftSection.ForeColor = System.Drawing.Color.Navy
        Me.gbOFPLeftSection.Location = New System.Drawing.Point(11, 42)
        Me.gbOFPLeftSection.Name = "gbOFPLeftSection"
        Me.gbOFPLeftSection.Size = New System.Drawing.Size(206, 100)
        Me.gbOFPLeftSection.TabIndex = 1
        Me.gbOFPLeftSection.TabStop = False
        Me.gbOFPLeftSection.Text = "Left Section"
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Location = New System.Drawing.Point(171, 75)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(23, 13)
        Me.Label187.TabIndex = 11
        Me.Label187.Text = "mm"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Location = New System.Drawing.Point(75, 74)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(10, 13)
        Me.Label188.TabIndex = 9
        Me.Label188.Text = ":"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Location = New System.Drawing.Point(12, 74)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(56, 13)
        Me.Label189.TabIndex = 8
        Me.Label189.Text = "Thickness"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Location = New System.Drawing.Point(171, 49)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(23, 13)
        Me.Label190.TabIndex = 7
        Me.Label190.Text = "mm"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Location = New System.Drawing.Point(12, 25)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(40, 13)
        Me.Label191.TabIndex = 0
        Me.Label191.Text = "Length"
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Location = New System.Drawing.Point(171, 24)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(23, 13)
        Me.Label192.TabIndex = 3
        Me.Label192.Text = "mm"
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Location = New System.Drawing.Point(75, 48)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(10, 13)
        Me.Label193.TabIndex = 5
        Me.Label193.Text = ":"
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Location = New System.Drawing.Point(75, 24)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(10, 13)
        Me.Label194.TabIndex = 1
        Me.Label194.Text = ":"
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Location = New System.Drawing.Point(12, 49)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(35, 13)
        Me.Label195.TabIndex = 4
        Me.Label195.Text = "Width"
        '
        'txtOFPLSLength
        '
        Me.txtOFPLSLength.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOFPLSLength.Location = New System.Drawing.Point(91, 23)
        Me.txtOFPLSLength.MaxLength = 8
        Me.txtOFPLSLength.Multiline = True
        Me.txtOFPLSLength.Name = "txtOFPLSLength"
        Me.txtOFPLSLength.Size = New System.Drawing.Size(74, 18)
        Me.txtOFPLSLength.TabIndex = 6
        '
        'txtOFPLSWidth
        '
        Me.txtOFPLSWidth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOFPLSWidth.Location = New System.Drawing.Point(91, 47)
        Me.txtOFPLSWidth.MaxLength = 8
        Me.txtOFPLSWidth.Multiline = True
        Me.txtOFPLSWidth.Name = "txtOFPLSWidth"
        Me.txtOFPLSWidth.Size = New System.Drawing.Size(74, 18)
        Me.txtOFPLSWidth.TabIndex = 6
        '
        'txtOFPLSThickness
        '
        Me.txtOFPLSThickness.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOFPLSThickness.Location = New System.Drawing.Point(91, 72)
        Me.txtOFPLSThickness.MaxLength = 8
        Me.txtOFPLSThickness.Multiline = True
        Me.txtOFPLSThickness.Name = "txtOFPLSThickness"
        Me.txtOFPLSThickness.Size = New System.Drawing.Size(74, 18)
        Me.txtOFPLSThickness.TabIndex = 10
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(8, 283)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(96, 13)
        Me.Label168.TabIndex = 8
        Me.Label168.Text = "Material &Database:"
        '
        'tabBolts
        '
        Me.tabBolts.BackColor = System.Drawing.SystemColors.Control
        Me.tabBolts.Controls.Add(Me.gbWPBolts)
        Me.tabBolts.Controls.Add(Me.gbFPBolts)
        Me.tabBolts.ForeColor = System.Drawing.Color.Navy
        Me.tabBolts.Location = New System.Drawing.Point(4, 22)
        Me.tabBolts.Name = "tabBolts"
        Me.tabBolts.Size = New System.Drawing.Size(798, 427)
        Me.tabBolts.TabIndex = 4
        Me.tabBolts.Text = "Bolts"
        '
        'gbWPBolts
        '
        Me.gbWPBolts.Controls.Add(Me.gbWPLSBolts)
        Me.gbWPBolts.Controls.Add(Me.Label198)
        Me.gbWPBolts.Controls.Add(Me.gbWPRSBolts)
        Me.gbWPBolts.Controls.Add(Me.lblWPBoltFu)
        Me.gbWPBolts.Controls.Add(Me.Label204)
        Me.gbWPBolts.Controls.Add(Me.Label205)
        Me.gbWPBolts.Controls.Add(Me.Label220)
        Me.gbWPBolts.Controls.Add(Me.Label223)
        Me.gbWPBolts.Controls.Add(Me.Label224)
        Me.gbWPBolts.Controls.Add(Me.Label225)
        Me.gbWPBolts.Controls.Add(Me.Label226)
        Me.gbWPBolts.Controls.Add(Me.Label227)
        Me.gbWPBolts.Controls.Add(Me.Label228)
        Me.gbWPBolts.Controls.Add(Me.lblWPBoltFy)
        Me.gbWPBolts.Controls.Add(Me.Label230)
        Me.gbWPBolts.Controls.Add(Me.Label231)
        Me.gbWPBolts.Controls.Add(Me.Label232)
        Me.gbWPBolts.Controls.Add(Me.Label233)
        Me.gbWPBolts.Controls.Add(Me.Label234)
        Me.gbWPBolts.Controls.Add(Me.Label235)
        Me.gbWPBolts.Controls.Add(Me.Label236)
        Me.gbWPBolts.Controls.Add(Me.Label237)
        Me.gbWPBolts.Controls.Add(Me.Label238)
        Me.gbWPBolts.Controls.Add(Me.Label239)
        Me.gbWPBolts.Controls.Add(Me.Label240)
        Me.gbWPBolts.Controls.Add(Me.Label241)
        Me.gbWPBolts.Controls.Add(Me.Label242)
        Me.gbWPBolts.Controls.Add(Me.cbCopyWPLSBolts)
        Me.gbWPBolts.Controls.Add(Me.Label243)
        Me.gbWPBolts.Controls.Add(Me.Label244)
        Me.gbWPBolts.Controls.Add(Me.Label245)
        Me.gbWPBolts.Controls.Add(Me.Label246)
        Me.gbWPBolts.Controls.Add(Me.Label247)
        Me.gbWPBolts.Controls.Add(Me.Label248)
        Me.gbWPBolts.Controls.Add(Me.Label249)
        Me.gbWPBolts.Controls.Add(Me.Label250)
        Me.gbWPBolts.Controls.Add(Me.Label251)
        Me.gbWPBolts.Controls.Add(Me.Label252)
        Me.gbWPBolts.ForeColor = System.Drawing.Color.Navy
        Me.gbWPBolts.Location = New System.Drawing.Point(402, 11)
        Me.gbWPBolts.Name = "gbWPBolts"
        Me.gbWPBolts.Size = New System.Drawing.Size(379, 405)
        Me.gbWPBolts.TabIndex = 0
        Me.gbWPBolts.TabStop = False
        Me.gbWPBolts.Text = "Bolts for Web Plates"
        '
        'gbWPLSBolts
        '
        Me.gbWPLSBolts.Controls.Add(Me.txtWPLSPitch)
        Me.gbWPLSBolts.Controls.Add(Me.txtWPLSGaugeOuter)
        Me.gbWPLSBolts.Controls.Add(Me.txtWPLSGaugeInner)
        Me.gbWPLSBolts.Controls.Add(Me.cmbWPLSBoltDia)
        Me.gbWPLSBolts.Controls.Add(Me.txtWPLSEndDistance)
        Me.gbWPLSBolts.Controls.Add(Me.txtWPLSEdgeDistance)
        Me.gbWPLSBolts.Controls.Add(Me.nudWPLSNbc)
        Me.gbWPLSBolts.Controls.Add(Me.nudWPLSNbr)
        Me.gbWPLSBolts.Controls.Add(Me.cmbWPLSBoltDB)
        Me.gbWPLSBolts.Controls.Add(Me.txtWPLSFnt)
        Me.gbWPLSBolts.Controls.Add(Me.cmbWPLSShearPlane)
        Me.gbWPLSBolts.Controls.Add(Me.cmbWPLSCounterSunk)
        Me.gbWPLSBolts.Controls.Add(Me.txtWPLSFnv)
        Me.gbWPLSBolts.Controls.Add(Me.cmbWPLSBoltGrade)
        Me.gbWPLSBolts.ForeColor = System.Drawing.Color.Navy
        Me.gbWPLSBolts.Location = New System.Drawing.Point(147, 27)
        Me.gbWPLSBolts.Name = "gbWPLSBolts"
        Me.gbWPLSBolts.Size = New System.Drawing.Size(100, 370)
        Me.gbWPLSBolts.TabIndex = 1
        Me.gbWPLSBolts.TabStop = False
        Me.gbWPLSBolts.Text = "Left Section"
        '
        'txtWPLSPitch
        '
        Me.txtWPLSPitch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWPLSPitch.Location = New System.Drawing.Point(8, 245)
        Me.txtWPLSPitch.MaxLength = 8
        Me.txtWPLSPitch.Multiline = True
        Me.txtWPLSPitch.Name = "txtWPLSPitch"
        Me.txtWPLSPitch.Size = New System.Drawing.Size(85, 18)
        Me.txtWPLSPitch.TabIndex = 9
        '
        'txtWPLSGaugeOuter
        '
        Me.txtWPLSGaugeOuter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWPLSGaugeOuter.Enabled = False
        Me.txtWPLSGaugeOuter.Location = New System.Drawing.Point(8, 197)
        Me.txtWPLSGaugeOuter.MaxLength = 8
        Me.txtWPLSGaugeOuter.Multiline = True
        Me.txtWPLSGaugeOuter.Name = "txtWPLSGaugeOuter"
        Me.txtWPLSGaugeOuter.Size = New System.Drawing.Size(85, 18)
        Me.txtWPLSGaugeOuter.TabIndex = 7
        '
        'txtWPLSGaugeInner
        '
        Me.txtWPLSGaugeInner.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWPLSGaugeInner.Location = New System.Drawing.Point(8, 221)
        Me.txtWPLSGaugeInner.MaxLength = 8
        Me.txtWPLSGaugeInner.Multiline = True
        Me.txtWPLSGaugeInner.Name = "txtWPLSGaugeInner"
        Me.txtWPLSGaugeInner.Size = New System.Drawing.Size(85, 18)
        Me.txtWPLSGaugeInner.TabIndex = 8
        '
        'cmbWPLSBoltDia
        '
        Me.cmbWPLSBoltDia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWPLSBoltDia.FormattingEnabled = True
        Me.cmbWPLSBoltDia.IntegralHeight = False
        Me.cmbWPLSBoltDia.Items.AddRange(New Object() {"M3", "M3.5", "M4", "M5", "M6", "M7", "M8", "M10", "M12", "M14", "M16", "M18", "M20", "M22", "M24", "M27", "M30", "M33", "M36", "M39"})
        Me.cmbWPLSBoltDia.Location = New System.Drawing.Point(8, 20)
        Me.cmbWPLSBoltDia.Name = "cmbWPLSBoltDia"
        Me.cmbWPLSBoltDia.Size = New System.Drawing.Size(85, 21)
        Me.cmbWPLSBoltDia.TabIndex = 0
        '
        'txtWPLSEndDistance
        '
        Me.txtWPLSEndDistance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWPLSEndDistance.Location = New System.Drawing.Point(8, 174)
        Me.txtWPLSEndDistance.MaxLength = 8
        Me.txtWPLSEndDistance.Multiline = True
        Me.txtWPLSEndDistance.Name = "txtWPLSEndDistance"
        Me.txtWPLSEndDistance.Size = New System.Drawing.Size(85, 18)
        Me.txtWPLSEndDistance.TabIndex = 6
        '
        'txtWPLSEdgeDistance
        '
        Me.txtWPLSEdgeDistance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWPLSEdgeDistance.Location = New System.Drawing.Point(8, 150)
        Me.txtWPLSEdgeDistance.MaxLength = 8
        Me.txtWPLSEdgeDistance.Multiline = True
        Me.txtWPLSEdgeDistance.Name = "txtWPLSEdgeDistance"
        Me.txtWPLSEdgeDistance.Size = New System.Drawing.Size(85, 18)
        Me.txtWPLSEdgeDistance.TabIndex = 5
        '
        'nudWPLSNbc
        '
        Me.nudWPLSNbc.Location = New System.Drawing.Point(8, 72)
        Me.nudWPLSNbc.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.nudWPLSNbc.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nudWPLSNbc.Name = "nudWPLSNbc"
        Me.nudWPLSNbc.Size = New System.Drawing.Size(85, 20)
        Me.nudWPLSNbc.TabIndex = 2
        Me.nudWPLSNbc.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'nudWPLSNbr
        '
        Me.nudWPLSNbr.Location = New System.Drawing.Point(8, 46)
        Me.nudWPLSNbr.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nudWPLSNbr.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nudWPLSNbr.Name = "nudWPLSNbr"
        Me.nudWPLSNbr.Size = New System.Drawing.Size(85, 20)
        Me.nudWPLSNbr.TabIndex = 1
        Me.nudWPLSNbr.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'cmbWPLSBoltDB
        '
        Me.cmbWPLSBoltDB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWPLSBoltDB.DropDownWidth = 76
        Me.cmbWPLSBoltDB.FormattingEnabled = True
        Me.cmbWPLSBoltDB.Location = New System.Drawing.Point(8, 269)
        Me.cmbWPLSBoltDB.Name = "cmbWPLSBoltDB"
        Me.cmbWPLSBoltDB.Size = New System.Drawing.Size(85, 21)
        Me.cmbWPLSBoltDB.TabIndex = 10
        '
        'txtWPLSFnt
        '
        Me.txtWPLSFnt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWPLSFnt.Enabled = False
        Me.txtWPLSFnt.Location = New System.Drawing.Point(8, 344)
        Me.txtWPLSFnt.MaxLength = 8
        Me.txtWPLSFnt.Multiline = True
        Me.txtWPLSFnt.Name = "txtWPLSFnt"
        Me.txtWPLSFnt.ReadOnly = True
        Me.txtWPLSFnt.Size = New System.Drawing.Size(85, 18)
        Me.txtWPLSFnt.TabIndex = 13
        Me.txtWPLSFnt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbWPLSShearPlane
        '
        Me.cmbWPLSShearPlane.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWPLSShearPlane.FormattingEnabled = True
        Me.cmbWPLSShearPlane.IntegralHeight = False
        Me.cmbWPLSShearPlane.Items.AddRange(New Object() {"Yes", "No"})
        Me.cmbWPLSShearPlane.Location = New System.Drawing.Point(8, 123)
        Me.cmbWPLSShearPlane.Name = "cmbWPLSShearPlane"
        Me.cmbWPLSShearPlane.Size = New System.Drawing.Size(85, 21)
        Me.cmbWPLSShearPlane.TabIndex = 4
        '
        'cmbWPLSCounterSunk
        '
        Me.cmbWPLSCounterSunk.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWPLSCounterSunk.FormattingEnabled = True
        Me.cmbWPLSCounterSunk.IntegralHeight = False
        Me.cmbWPLSCounterSunk.Items.AddRange(New Object() {"Yes", "No"})
        Me.cmbWPLSCounterSunk.Location = New System.Drawing.Point(8, 97)
        Me.cmbWPLSCounterSunk.Name = "cmbWPLSCounterSunk"
        Me.cmbWPLSCounterSunk.Size = New System.Drawing.Size(85, 21)
        Me.cmbWPLSCounterSunk.TabIndex = 3
        '
        'txtWPLSFnv
        '
        Me.txtWPLSFnv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWPLSFnv.Enabled = False
        Me.txtWPLSFnv.Location = New System.Drawing.Point(8, 321)
        Me.txtWPLSFnv.MaxLength = 8
        Me.txtWPLSFnv.Multiline = True
        Me.txtWPLSFnv.Name = "txtWPLSFnv"
        Me.txtWPLSFnv.ReadOnly = True
        Me.txtWPLSFnv.Size = New System.Drawing.Size(85, 18)
        Me.txtWPLSFnv.TabIndex = 12
        Me.txtWPLSFnv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbWPLSBoltGrade
        '
        Me.cmbWPLSBoltGrade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWPLSBoltGrade.DropDownWidth = 76
        Me.cmbWPLSBoltGrade.FormattingEnabled = True
        Me.cmbWPLSBoltGrade.Location = New System.Drawing.Point(8, 296)
        Me.cmbWPLSBoltGrade.Name = "cmbWPLSBoltGrade"
        Me.cmbWPLSBoltGrade.Size = New System.Drawing.Size(85, 21)
        Me.cmbWPLSBoltGrade.TabIndex = 11
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Location = New System.Drawing.Point(350, 373)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(29, 13)
        Me.Label198.TabIndex = 37
        Me.Label198.Text = "MPa"
        '
        'gbWPRSBolts
        '
        Me.gbWPRSBolts.Controls.Add(Me.txtWPRSPitch)
        Me.gbWPRSBolts.Controls.Add(Me.txtWPRSEdgeDistance)
        Me.gbWPRSBolts.Controls.Add(Me.txtWPRSGaugeInner)
        Me.gbWPRSBolts.Controls.Add(Me.cmbWPRSBoltDia)
        Me.gbWPRSBolts.Controls.Add(Me.txtWPRSGaugeOuter)
        Me.gbWPRSBolts.Controls.Add(Me.cmbWPRSCounterSunk)
        Me.gbWPRSBolts.Controls.Add(Me.txtWPRSEndDistance)
        Me.gbWPRSBolts.Controls.Add(Me.cmbWPRSShearPlane)
        Me.gbWPRSBolts.Controls.Add(Me.nudWPRSNbr)
        Me.gbWPRSBolts.Controls.Add(Me.nudWPRSNbc)
        Me.gbWPRSBolts.Controls.Add(Me.txtWPRSFnt)
        Me.gbWPRSBolts.Controls.Add(Me.cmbWPRSBoltDB)
        Me.gbWPRSBolts.Controls.Add(Me.txtWPRSFnv)
        Me.gbWPRSBolts.Controls.Add(Me.cmbWPRSBoltGrade)
        Me.gbWPRSBolts.ForeColor = System.Drawing.Color.Navy
        Me.gbWPRSBolts.Location = New System.Drawing.Point(250, 27)
        Me.gbWPRSBolts.Name = "gbWPRSBolts"
        Me.gbWPRSBolts.Size = New System.Drawing.Size(100, 370)
        Me.gbWPRSBolts.TabIndex = 2
        Me.gbWPRSBolts.TabStop = False
        Me.gbWPRSBolts.Text = "Right Section"
        '
        'txtWPRSPitch
        '
        Me.txtWPRSPitch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWPRSPitch.Location = New System.Drawing.Point(6, 245)
        Me.txtWPRSPitch.MaxLength = 8
        Me.txtWPRSPitch.Multiline = True
        Me.txtWPRSPitch.Name = "txtWPRSPitch"
        Me.txtWPRSPitch.Size = New System.Drawing.Size(85, 18)
        Me.txtWPRSPitch.TabIndex = 9
        '
        'txtWPRSEdgeDistance
        '
        Me.txtWPRSEdgeDistance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWPRSEdgeDistance.Location = New System.Drawing.Point(6, 150)
        Me.txtWPRSEdgeDistance.MaxLength = 8
        Me.txtWPRSEdgeDistance.Multiline = True
        Me.txtWPRSEdgeDistance.Name = "txtWPRSEdgeDistance"
        Me.txtWPRSEdgeDistance.Size = New System.Drawing.Size(85, 18)
        Me.txtWPRSEdgeDistance.TabIndex = 5
        '
        'txtWPRSGaugeInner
        '
        Me.txtWPRSGaugeInner.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWPRSGaugeInner.Location = New System.Drawing.Point(6, 221)
        Me.txtWPRSGaugeInner.MaxLength = 8
        Me.txtWPRSGaugeInner.Multiline = True
        Me.txtWPRSGaugeInner.Name = "txtWPRSGaugeInner"
        Me.txtWPRSGaugeInner.Size = New System.Drawing.Size(85, 18)
        Me.txtWPRSGaugeInner.TabIndex = 8
        '
        'cmbWPRSBoltDia
        '
        Me.cmbWPRSBoltDia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWPRSBoltDia.FormattingEnabled = True
        Me.cmbWPRSBoltDia.IntegralHeight = False
        Me.cmbWPRSBoltDia.Items.AddRange(New Object() {"M3", "M3.5", "M4", "M5", "M6", "M7", "M8", "M10", "M12", "M14", "M16", "M18", "M20", "M22", "M24", "M27", "M30", "M33", "M36", "M39"})
        Me.cmbWPRSBoltDia.Location = New System.Drawing.Point(6, 20)
        Me.cmbWPRSBoltDia.Name = "cmbWPRSBoltDia"
        Me.cmbWPRSBoltDia.Size = New System.Drawing.Size(85, 21)
        Me.cmbWPRSBoltDia.TabIndex = 0
        '
        'txtWPRSGaugeOuter
        '
        Me.txtWPRSGaugeOuter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWPRSGaugeOuter.Enabled = False
        Me.txtWPRSGaugeOuter.Location = New System.Drawing.Point(6, 197)
        Me.txtWPRSGaugeOuter.MaxLength = 8
        Me.txtWPRSGaugeOuter.Multiline = True
        Me.txtWPRSGaugeOuter.Name = "txtWPRSGaugeOuter"
        Me.txtWPRSGaugeOuter.Size = New System.Drawing.Size(85, 18)
        Me.txtWPRSGaugeOuter.TabIndex = 7
        '
        'cmbWPRSCounterSunk
        '
        Me.cmbWPRSCounterSunk.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWPRSCounterSunk.FormattingEnabled = True
        Me.cmbWPRSCounterSunk.IntegralHeight = False
        Me.cmbWPRSCounterSunk.Items.AddRange(New Object() {"Yes", "No"})
        Me.cmbWPRSCounterSunk.Location = New System.Drawing.Point(6, 97)
        Me.cmbWPRSCounterSunk.Name = "cmbWPRSCounterSunk"
        Me.cmbWPRSCounterSunk.Size = New System.Drawing.Size(85, 21)
        Me.cmbWPRSCounterSunk.TabIndex = 3
        '
        'txtWPRSEndDistance
        '
        Me.txtWPRSEndDistance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWPRSEndDistance.Location = New System.Drawing.Point(6, 174)
        Me.txtWPRSEndDistance.MaxLength = 8
        Me.txtWPRSEndDistance.Multiline = True
        Me.txtWPRSEndDistance.Name = "txtWPRSEndDistance"
        Me.txtWPRSEndDistance.Size = New System.Drawing.Size(85, 18)
        Me.txtWPRSEndDistance.TabIndex = 6
        '
        'cmbWPRSShearPlane
        '
        Me.cmbWPRSShearPlane.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWPRSShearPlane.FormattingEnabled = True
        Me.cmbWPRSShearPlane.IntegralHeight = False
        Me.cmbWPRSShearPlane.Items.AddRange(New Object() {"Yes", "No"})
        Me.cmbWPRSShearPlane.Location = New System.Drawing.Point(6, 123)
        Me.cmbWPRSShearPlane.Name = "cmbWPRSShearPlane"
        Me.cmbWPRSShearPlane.Size = New System.Drawing.Size(85, 21)
        Me.cmbWPRSShearPlane.TabIndex = 4
        '
        'nudWPRSNbr
        '
        Me.nudWPRSNbr.Location = New System.Drawing.Point(6, 46)
        Me.nudWPRSNbr.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nudWPRSNbr.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nudWPRSNbr.Name = "nudWPRSNbr"
        Me.nudWPRSNbr.Size = New System.Drawing.Size(85, 20)
        Me.nudWPRSNbr.TabIndex = 1
        Me.nudWPRSNbr.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'nudWPRSNbc
        '
        Me.nudWPRSNbc.Location = New System.Drawing.Point(6, 72)
    End Sub

End Class
