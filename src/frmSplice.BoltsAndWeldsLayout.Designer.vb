Partial Class frmSplice
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'nudWPRSNbc
        '
        Me.nudWPRSNbc.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.nudWPRSNbc.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nudWPRSNbc.Name = "nudWPRSNbc"
        Me.nudWPRSNbc.Size = New System.Drawing.Size(85, 20)
        Me.nudWPRSNbc.TabIndex = 2
        Me.nudWPRSNbc.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'txtWPRSFnt
        '
        Me.txtWPRSFnt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWPRSFnt.Enabled = False
        Me.txtWPRSFnt.Location = New System.Drawing.Point(6, 344)
        Me.txtWPRSFnt.MaxLength = 8
        Me.txtWPRSFnt.Multiline = True
        Me.txtWPRSFnt.Name = "txtWPRSFnt"
        Me.txtWPRSFnt.ReadOnly = True
        Me.txtWPRSFnt.Size = New System.Drawing.Size(85, 18)
        Me.txtWPRSFnt.TabIndex = 13
        Me.txtWPRSFnt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbWPRSBoltDB
        '
        Me.cmbWPRSBoltDB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWPRSBoltDB.DropDownWidth = 76
        Me.cmbWPRSBoltDB.FormattingEnabled = True
        Me.cmbWPRSBoltDB.Location = New System.Drawing.Point(6, 269)
        Me.cmbWPRSBoltDB.Name = "cmbWPRSBoltDB"
        Me.cmbWPRSBoltDB.Size = New System.Drawing.Size(85, 21)
        Me.cmbWPRSBoltDB.TabIndex = 10
        '
        'txtWPRSFnv
        '
        Me.txtWPRSFnv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWPRSFnv.Enabled = False
        Me.txtWPRSFnv.Location = New System.Drawing.Point(6, 321)
        Me.txtWPRSFnv.MaxLength = 8
        Me.txtWPRSFnv.Multiline = True
        Me.txtWPRSFnv.Name = "txtWPRSFnv"
        Me.txtWPRSFnv.ReadOnly = True
        Me.txtWPRSFnv.Size = New System.Drawing.Size(85, 18)
        Me.txtWPRSFnv.TabIndex = 12
        Me.txtWPRSFnv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbWPRSBoltGrade
        '
        Me.cmbWPRSBoltGrade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWPRSBoltGrade.DropDownWidth = 76
        Me.cmbWPRSBoltGrade.FormattingEnabled = True
        Me.cmbWPRSBoltGrade.Location = New System.Drawing.Point(6, 296)
        Me.cmbWPRSBoltGrade.Name = "cmbWPRSBoltGrade"
        Me.cmbWPRSBoltGrade.Size = New System.Drawing.Size(85, 21)
        Me.cmbWPRSBoltGrade.TabIndex = 11
        '
        'lblWPBoltFu
        '
        Me.lblWPBoltFu.AutoSize = True
        Me.lblWPBoltFu.Location = New System.Drawing.Point(14, 375)
        Me.lblWPBoltFu.Name = "lblWPBoltFu"
        Me.lblWPBoltFu.Size = New System.Drawing.Size(22, 13)
        Me.lblWPBoltFu.TabIndex = 35
        Me.lblWPBoltFu.Text = "Fnt"
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Location = New System.Drawing.Point(350, 179)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(23, 13)
        Me.Label204.TabIndex = 15
        Me.Label204.Text = "mm"
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Location = New System.Drawing.Point(350, 203)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(23, 13)
        Me.Label205.TabIndex = 18
        Me.Label205.Text = "mm"
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Enabled = False
        Me.Label220.Location = New System.Drawing.Point(350, 226)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(23, 13)
        Me.Label220.TabIndex = 21
        Me.Label220.Text = "mm"
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Location = New System.Drawing.Point(350, 250)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(23, 13)
        Me.Label223.TabIndex = 24
        Me.Label223.Text = "mm"
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Location = New System.Drawing.Point(350, 274)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(23, 13)
        Me.Label224.TabIndex = 27
        Me.Label224.Text = "mm"
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Location = New System.Drawing.Point(350, 350)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(29, 13)
        Me.Label225.TabIndex = 34
        Me.Label225.Text = "MPa"
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Location = New System.Drawing.Point(134, 326)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(10, 13)
        Me.Label226.TabIndex = 31
        Me.Label226.Text = ":"
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Location = New System.Drawing.Point(134, 373)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(10, 13)
        Me.Label227.TabIndex = 36
        Me.Label227.Text = ":"
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Location = New System.Drawing.Point(134, 299)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(10, 13)
        Me.Label228.TabIndex = 29
        Me.Label228.Text = ":"
        '
        'lblWPBoltFy
        '
        Me.lblWPBoltFy.AutoSize = True
        Me.lblWPBoltFy.Location = New System.Drawing.Point(14, 350)
        Me.lblWPBoltFy.Name = "lblWPBoltFy"
        Me.lblWPBoltFy.Size = New System.Drawing.Size(25, 13)
        Me.lblWPBoltFy.TabIndex = 32
        Me.lblWPBoltFy.Text = "Fnv"
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Location = New System.Drawing.Point(14, 326)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(60, 13)
        Me.Label230.TabIndex = 30
        Me.Label230.Text = "Bolt &Grade:"
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Location = New System.Drawing.Point(134, 348)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(10, 13)
        Me.Label231.TabIndex = 33
        Me.Label231.Text = ":"
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Location = New System.Drawing.Point(14, 299)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(96, 13)
        Me.Label232.TabIndex = 28
        Me.Label232.Text = "Material &Database:"
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Location = New System.Drawing.Point(134, 274)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(10, 13)
        Me.Label233.TabIndex = 26
        Me.Label233.Text = ":"
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Location = New System.Drawing.Point(134, 250)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(10, 13)
        Me.Label234.TabIndex = 23
        Me.Label234.Text = ":"
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Enabled = False
        Me.Label235.Location = New System.Drawing.Point(134, 226)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(10, 13)
        Me.Label235.TabIndex = 20
        Me.Label235.Text = ":"
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Location = New System.Drawing.Point(134, 203)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(10, 13)
        Me.Label236.TabIndex = 17
        Me.Label236.Text = ":"
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.Location = New System.Drawing.Point(134, 179)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(10, 13)
        Me.Label237.TabIndex = 14
        Me.Label237.Text = ":"
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Location = New System.Drawing.Point(134, 153)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(10, 13)
        Me.Label238.TabIndex = 12
        Me.Label238.Text = ":"
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Location = New System.Drawing.Point(134, 50)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(10, 13)
        Me.Label239.TabIndex = 4
        Me.Label239.Text = ":"
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Location = New System.Drawing.Point(134, 127)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(10, 13)
        Me.Label240.TabIndex = 10
        Me.Label240.Text = ":"
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Location = New System.Drawing.Point(134, 101)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(10, 13)
        Me.Label241.TabIndex = 8
        Me.Label241.Text = ":"
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Location = New System.Drawing.Point(134, 75)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(10, 13)
        Me.Label242.TabIndex = 6
        Me.Label242.Text = ":"
        '
        'cbCopyWPLSBolts
        '
        Me.cbCopyWPLSBolts.AutoSize = True
        Me.cbCopyWPLSBolts.ForeColor = System.Drawing.Color.Purple
        Me.cbCopyWPLSBolts.Location = New System.Drawing.Point(9, 27)
        Me.cbCopyWPLSBolts.Name = "cbCopyWPLSBolts"
        Me.cbCopyWPLSBolts.Size = New System.Drawing.Size(135, 17)
        Me.cbCopyWPLSBolts.TabIndex = 0
        Me.cbCopyWPLSBolts.Text = "Same for Right Section"
        Me.cbCopyWPLSBolts.UseVisualStyleBackColor = True
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Location = New System.Drawing.Point(14, 50)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(105, 13)
        Me.Label243.TabIndex = 3
        Me.Label243.Text = "&Diameter of the Bolts"
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.Location = New System.Drawing.Point(14, 75)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(87, 13)
        Me.Label244.TabIndex = 5
        Me.Label244.Text = "No. of Bolt &Rows"
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.Location = New System.Drawing.Point(14, 101)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(100, 13)
        Me.Label245.TabIndex = 7
        Me.Label245.Text = "&No. of Bolt Columns"
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.Location = New System.Drawing.Point(14, 127)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(105, 13)
        Me.Label246.TabIndex = 9
        Me.Label246.Text = "Counter &Sunk Type?"
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Location = New System.Drawing.Point(14, 274)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(125, 13)
        Me.Label247.TabIndex = 25
        Me.Label247.Text = "Pitch (Between Columns)"
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Location = New System.Drawing.Point(14, 250)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(76, 13)
        Me.Label248.TabIndex = 22
        Me.Label248.Text = "Rows Spacing"
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Enabled = False
        Me.Label249.Location = New System.Drawing.Point(14, 226)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(104, 13)
        Me.Label249.TabIndex = 19
        Me.Label249.Text = "Gauge (Outer Rows)"
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.Location = New System.Drawing.Point(14, 203)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(120, 13)
        Me.Label250.TabIndex = 16
        Me.Label250.Text = "End Distance (Columns)"
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Location = New System.Drawing.Point(14, 179)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(113, 13)
        Me.Label251.TabIndex = 13
        Me.Label251.Text = "Edge Distance (Rows)"
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.Location = New System.Drawing.Point(14, 153)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(65, 13)
        Me.Label252.TabIndex = 11
        Me.Label252.Text = "Shear Plane"
        '
        'gbFPBolts
        '
        Me.gbFPBolts.Controls.Add(Me.gbFPLSBolts)
        Me.gbFPBolts.Controls.Add(Me.Label211)
        Me.gbFPBolts.Controls.Add(Me.gbFPRSBolts)
        Me.gbFPBolts.Controls.Add(Me.lblFPBoltFu)
        Me.gbFPBolts.Controls.Add(Me.Label222)
        Me.gbFPBolts.Controls.Add(Me.Label221)
        Me.gbFPBolts.Controls.Add(Me.lblGaugeOuterRowsUnit)
        Me.gbFPBolts.Controls.Add(Me.Label213)
        Me.gbFPBolts.Controls.Add(Me.Label210)
        Me.gbFPBolts.Controls.Add(Me.Label214)
        Me.gbFPBolts.Controls.Add(Me.Label219)
        Me.gbFPBolts.Controls.Add(Me.Label212)
        Me.gbFPBolts.Controls.Add(Me.Label218)
        Me.gbFPBolts.Controls.Add(Me.lblFPBoltFy)
        Me.gbFPBolts.Controls.Add(Me.Label216)
        Me.gbFPBolts.Controls.Add(Me.Label215)
        Me.gbFPBolts.Controls.Add(Me.Label217)
        Me.gbFPBolts.Controls.Add(Me.Label209)
        Me.gbFPBolts.Controls.Add(Me.Label206)
        Me.gbFPBolts.Controls.Add(Me.lblGaugeOuterRowsCol)
        Me.gbFPBolts.Controls.Add(Me.Label202)
        Me.gbFPBolts.Controls.Add(Me.Label200)
        Me.gbFPBolts.Controls.Add(Me.Label12)
        Me.gbFPBolts.Controls.Add(Me.Label2)
        Me.gbFPBolts.Controls.Add(Me.Label10)
        Me.gbFPBolts.Controls.Add(Me.Label8)
        Me.gbFPBolts.Controls.Add(Me.Label6)
        Me.gbFPBolts.Controls.Add(Me.cbCopyFPLSBolts)
        Me.gbFPBolts.Controls.Add(Me.Label1)
        Me.gbFPBolts.Controls.Add(Me.Label5)
        Me.gbFPBolts.Controls.Add(Me.Label7)
        Me.gbFPBolts.Controls.Add(Me.Label9)
        Me.gbFPBolts.Controls.Add(Me.Label208)
        Me.gbFPBolts.Controls.Add(Me.Label207)
        Me.gbFPBolts.Controls.Add(Me.lblGaugeOuterRows)
        Me.gbFPBolts.Controls.Add(Me.Label203)
        Me.gbFPBolts.Controls.Add(Me.Label201)
        Me.gbFPBolts.Controls.Add(Me.Label11)
        Me.gbFPBolts.ForeColor = System.Drawing.Color.Navy
        Me.gbFPBolts.Location = New System.Drawing.Point(12, 11)
        Me.gbFPBolts.Name = "gbFPBolts"
        Me.gbFPBolts.Size = New System.Drawing.Size(384, 405)
        Me.gbFPBolts.TabIndex = 0
        Me.gbFPBolts.TabStop = False
        Me.gbFPBolts.Text = "Bolts for Flange Plates"
        '
        'gbFPLSBolts
        '
        Me.gbFPLSBolts.Controls.Add(Me.txtFPLSPitch)
        Me.gbFPLSBolts.Controls.Add(Me.txtFPLSGaugeOuter)
        Me.gbFPLSBolts.Controls.Add(Me.txtFPLSGaugeInner)
        Me.gbFPLSBolts.Controls.Add(Me.cmbFPLSBoltDia)
        Me.gbFPLSBolts.Controls.Add(Me.txtFPLSEndDistance)
        Me.gbFPLSBolts.Controls.Add(Me.txtFPLSEdgeDistance)
        Me.gbFPLSBolts.Controls.Add(Me.nudFPLSNbc)
        Me.gbFPLSBolts.Controls.Add(Me.nudFPLSNbr)
        Me.gbFPLSBolts.Controls.Add(Me.cmbFPLSBoltDB)
        Me.gbFPLSBolts.Controls.Add(Me.txtFPLSFnt)
        Me.gbFPLSBolts.Controls.Add(Me.cmbFPLSShearPlane)
        Me.gbFPLSBolts.Controls.Add(Me.cmbFPLSCounterSunk)
        Me.gbFPLSBolts.Controls.Add(Me.txtFPLSFnv)
        Me.gbFPLSBolts.Controls.Add(Me.cmbFPLSBoltGrade)
        Me.gbFPLSBolts.ForeColor = System.Drawing.Color.Navy
        Me.gbFPLSBolts.Location = New System.Drawing.Point(147, 27)
        Me.gbFPLSBolts.Name = "gbFPLSBolts"
        Me.gbFPLSBolts.Size = New System.Drawing.Size(100, 370)
        Me.gbFPLSBolts.TabIndex = 1
        Me.gbFPLSBolts.TabStop = False
        Me.gbFPLSBolts.Text = "Left Section"
        '
        'txtFPLSPitch
        '
        Me.txtFPLSPitch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFPLSPitch.Location = New System.Drawing.Point(8, 245)
        Me.txtFPLSPitch.MaxLength = 8
        Me.txtFPLSPitch.Multiline = True
        Me.txtFPLSPitch.Name = "txtFPLSPitch"
        Me.txtFPLSPitch.Size = New System.Drawing.Size(85, 18)
        Me.txtFPLSPitch.TabIndex = 9
        '
        'txtFPLSGaugeOuter
        '
        Me.txtFPLSGaugeOuter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFPLSGaugeOuter.Enabled = False
        Me.txtFPLSGaugeOuter.Location = New System.Drawing.Point(8, 197)
        Me.txtFPLSGaugeOuter.MaxLength = 8
        Me.txtFPLSGaugeOuter.Multiline = True
        Me.txtFPLSGaugeOuter.Name = "txtFPLSGaugeOuter"
        Me.txtFPLSGaugeOuter.Size = New System.Drawing.Size(85, 18)
        Me.txtFPLSGaugeOuter.TabIndex = 7
        '
        'txtFPLSGaugeInner
        '
        Me.txtFPLSGaugeInner.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFPLSGaugeInner.Location = New System.Drawing.Point(8, 221)
        Me.txtFPLSGaugeInner.MaxLength = 8
        Me.txtFPLSGaugeInner.Multiline = True
        Me.txtFPLSGaugeInner.Name = "txtFPLSGaugeInner"
        Me.txtFPLSGaugeInner.Size = New System.Drawing.Size(85, 18)
        Me.txtFPLSGaugeInner.TabIndex = 8
        '
        'cmbFPLSBoltDia
        '
        Me.cmbFPLSBoltDia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFPLSBoltDia.FormattingEnabled = True
        Me.cmbFPLSBoltDia.IntegralHeight = False
        Me.cmbFPLSBoltDia.Location = New System.Drawing.Point(8, 20)
        Me.cmbFPLSBoltDia.Name = "cmbFPLSBoltDia"
        Me.cmbFPLSBoltDia.Size = New System.Drawing.Size(85, 21)
        Me.cmbFPLSBoltDia.TabIndex = 0
        '
        'txtFPLSEndDistance
        '
        Me.txtFPLSEndDistance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFPLSEndDistance.Location = New System.Drawing.Point(8, 174)
        Me.txtFPLSEndDistance.MaxLength = 8
        Me.txtFPLSEndDistance.Multiline = True
        Me.txtFPLSEndDistance.Name = "txtFPLSEndDistance"
        Me.txtFPLSEndDistance.Size = New System.Drawing.Size(85, 18)
        Me.txtFPLSEndDistance.TabIndex = 6
        '
        'txtFPLSEdgeDistance
        '
        Me.txtFPLSEdgeDistance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFPLSEdgeDistance.Location = New System.Drawing.Point(8, 150)
        Me.txtFPLSEdgeDistance.MaxLength = 8
        Me.txtFPLSEdgeDistance.Multiline = True
        Me.txtFPLSEdgeDistance.Name = "txtFPLSEdgeDistance"
        Me.txtFPLSEdgeDistance.Size = New System.Drawing.Size(85, 18)
        Me.txtFPLSEdgeDistance.TabIndex = 5
        '
        'nudFPLSNbc
        '
        Me.nudFPLSNbc.Location = New System.Drawing.Point(8, 72)
        Me.nudFPLSNbc.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.nudFPLSNbc.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nudFPLSNbc.Name = "nudFPLSNbc"
        Me.nudFPLSNbc.Size = New System.Drawing.Size(85, 20)
        Me.nudFPLSNbc.TabIndex = 2
        Me.nudFPLSNbc.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'nudFPLSNbr
        '
        Me.nudFPLSNbr.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nudFPLSNbr.Location = New System.Drawing.Point(8, 46)
        Me.nudFPLSNbr.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.nudFPLSNbr.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nudFPLSNbr.Name = "nudFPLSNbr"
        Me.nudFPLSNbr.Size = New System.Drawing.Size(85, 20)
        Me.nudFPLSNbr.TabIndex = 1
        Me.nudFPLSNbr.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'cmbFPLSBoltDB
        '
        Me.cmbFPLSBoltDB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFPLSBoltDB.DropDownWidth = 76
        Me.cmbFPLSBoltDB.FormattingEnabled = True
        Me.cmbFPLSBoltDB.Location = New System.Drawing.Point(8, 269)
        Me.cmbFPLSBoltDB.Name = "cmbFPLSBoltDB"
        Me.cmbFPLSBoltDB.Size = New System.Drawing.Size(85, 21)
        Me.cmbFPLSBoltDB.TabIndex = 10
        '
        'txtFPLSFnt
        '
        Me.txtFPLSFnt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFPLSFnt.Enabled = False
        Me.txtFPLSFnt.Location = New System.Drawing.Point(8, 344)
        Me.txtFPLSFnt.MaxLength = 8
        Me.txtFPLSFnt.Multiline = True
        Me.txtFPLSFnt.Name = "txtFPLSFnt"
        Me.txtFPLSFnt.ReadOnly = True
        Me.txtFPLSFnt.Size = New System.Drawing.Size(85, 18)
        Me.txtFPLSFnt.TabIndex = 13
        Me.txtFPLSFnt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbFPLSShearPlane
        '
        Me.cmbFPLSShearPlane.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFPLSShearPlane.FormattingEnabled = True
        Me.cmbFPLSShearPlane.IntegralHeight = False
        Me.cmbFPLSShearPlane.Items.AddRange(New Object() {"Yes", "No"})
        Me.cmbFPLSShearPlane.Location = New System.Drawing.Point(8, 123)
        Me.cmbFPLSShearPlane.Name = "cmbFPLSShearPlane"
        Me.cmbFPLSShearPlane.Size = New System.Drawing.Size(85, 21)
        Me.cmbFPLSShearPlane.TabIndex = 4
        '
        'cmbFPLSCounterSunk
        '
        Me.cmbFPLSCounterSunk.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFPLSCounterSunk.FormattingEnabled = True
        Me.cmbFPLSCounterSunk.IntegralHeight = False
        Me.cmbFPLSCounterSunk.Items.AddRange(New Object() {"Yes", "No"})
        Me.cmbFPLSCounterSunk.Location = New System.Drawing.Point(8, 97)
        Me.cmbFPLSCounterSunk.Name = "cmbFPLSCounterSunk"
        Me.cmbFPLSCounterSunk.Size = New System.Drawing.Size(85, 21)
        Me.cmbFPLSCounterSunk.TabIndex = 3
        '
        'txtFPLSFnv
        '
        Me.txtFPLSFnv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFPLSFnv.Enabled = False
        Me.txtFPLSFnv.Location = New System.Drawing.Point(8, 321)
        Me.txtFPLSFnv.MaxLength = 8
        Me.txtFPLSFnv.Multiline = True
        Me.txtFPLSFnv.Name = "txtFPLSFnv"
        Me.txtFPLSFnv.ReadOnly = True
        Me.txtFPLSFnv.Size = New System.Drawing.Size(85, 18)
        Me.txtFPLSFnv.TabIndex = 12
        Me.txtFPLSFnv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbFPLSBoltGrade
        '
        Me.cmbFPLSBoltGrade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFPLSBoltGrade.DropDownWidth = 76
        Me.cmbFPLSBoltGrade.FormattingEnabled = True
        Me.cmbFPLSBoltGrade.Location = New System.Drawing.Point(8, 296)
        Me.cmbFPLSBoltGrade.Name = "cmbFPLSBoltGrade"
        Me.cmbFPLSBoltGrade.Size = New System.Drawing.Size(85, 21)
        Me.cmbFPLSBoltGrade.TabIndex = 11
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Location = New System.Drawing.Point(351, 373)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(29, 13)
        Me.Label211.TabIndex = 37
        Me.Label211.Text = "MPa"
        '
        'gbFPRSBolts
        '
        Me.gbFPRSBolts.Controls.Add(Me.txtFPRSPitch)
        Me.gbFPRSBolts.Controls.Add(Me.txtFPRSEdgeDistance)
        Me.gbFPRSBolts.Controls.Add(Me.txtFPRSGaugeInner)
        Me.gbFPRSBolts.Controls.Add(Me.cmbFPRSBoltDia)
        Me.gbFPRSBolts.Controls.Add(Me.txtFPRSGaugeOuter)
        Me.gbFPRSBolts.Controls.Add(Me.cmbFPRSCounterSunk)
        Me.gbFPRSBolts.Controls.Add(Me.txtFPRSEndDistance)
        Me.gbFPRSBolts.Controls.Add(Me.cmbFPRSShearPlane)
        Me.gbFPRSBolts.Controls.Add(Me.nudFPRSNbr)
        Me.gbFPRSBolts.Controls.Add(Me.nudFPRSNbc)
        Me.gbFPRSBolts.Controls.Add(Me.txtFPRSFnt)
        Me.gbFPRSBolts.Controls.Add(Me.cmbFPRSBoltDB)
        Me.gbFPRSBolts.Controls.Add(Me.txtFPRSFnv)
        Me.gbFPRSBolts.Controls.Add(Me.cmbFPRSBoltGrade)
        Me.gbFPRSBolts.ForeColor = System.Drawing.Color.Navy
        Me.gbFPRSBolts.Location = New System.Drawing.Point(251, 27)
        Me.gbFPRSBolts.Name = "gbFPRSBolts"
        Me.gbFPRSBolts.Size = New System.Drawing.Size(100, 370)
        Me.gbFPRSBolts.TabIndex = 2
        Me.gbFPRSBolts.TabStop = False
        Me.gbFPRSBolts.Text = "Right Section"
        '
        'txtFPRSPitch
        '
        Me.txtFPRSPitch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFPRSPitch.Location = New System.Drawing.Point(6, 245)
        Me.txtFPRSPitch.MaxLength = 8
        Me.txtFPRSPitch.Multiline = True
        Me.txtFPRSPitch.Name = "txtFPRSPitch"
        Me.txtFPRSPitch.Size = New System.Drawing.Size(85, 18)
        Me.txtFPRSPitch.TabIndex = 9
        '
        'txtFPRSEdgeDistance
        '
        Me.txtFPRSEdgeDistance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFPRSEdgeDistance.Location = New System.Drawing.Point(6, 150)
        Me.txtFPRSEdgeDistance.MaxLength = 8
        Me.txtFPRSEdgeDistance.Multiline = True
        Me.txtFPRSEdgeDistance.Name = "txtFPRSEdgeDistance"
        Me.txtFPRSEdgeDistance.Size = New System.Drawing.Size(85, 18)
        Me.txtFPRSEdgeDistance.TabIndex = 5
        '
        'txtFPRSGaugeInner
        '
        Me.txtFPRSGaugeInner.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFPRSGaugeInner.Location = New System.Drawing.Point(6, 221)
        Me.txtFPRSGaugeInner.MaxLength = 8
        Me.txtFPRSGaugeInner.Multiline = True
        Me.txtFPRSGaugeInner.Name = "txtFPRSGaugeInner"
        Me.txtFPRSGaugeInner.Size = New System.Drawing.Size(85, 18)
        Me.txtFPRSGaugeInner.TabIndex = 8
        '
        'cmbFPRSBoltDia
        '
        Me.cmbFPRSBoltDia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFPRSBoltDia.FormattingEnabled = True
        Me.cmbFPRSBoltDia.IntegralHeight = False
        Me.cmbFPRSBoltDia.Location = New System.Drawing.Point(6, 20)
        Me.cmbFPRSBoltDia.Name = "cmbFPRSBoltDia"
        Me.cmbFPRSBoltDia.Size = New System.Drawing.Size(85, 21)
        Me.cmbFPRSBoltDia.TabIndex = 0
        '
        'txtFPRSGaugeOuter
        '
        Me.txtFPRSGaugeOuter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFPRSGaugeOuter.Enabled = False
        Me.txtFPRSGaugeOuter.Location = New System.Drawing.Point(6, 197)
        Me.txtFPRSGaugeOuter.MaxLength = 8
        Me.txtFPRSGaugeOuter.Multiline = True
        Me.txtFPRSGaugeOuter.Name = "txtFPRSGaugeOuter"
        Me.txtFPRSGaugeOuter.Size = New System.Drawing.Size(85, 18)
        Me.txtFPRSGaugeOuter.TabIndex = 7
        '
        'cmbFPRSCounterSunk
        '
        Me.cmbFPRSCounterSunk.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFPRSCounterSunk.FormattingEnabled = True
        Me.cmbFPRSCounterSunk.IntegralHeight = False
        Me.cmbFPRSCounterSunk.Items.AddRange(New Object() {"Yes", "No"})
        Me.cmbFPRSCounterSunk.Location = New System.Drawing.Point(6, 97)
        Me.cmbFPRSCounterSunk.Name = "cmbFPRSCounterSunk"
        Me.cmbFPRSCounterSunk.Size = New System.Drawing.Size(85, 21)
        Me.cmbFPRSCounterSunk.TabIndex = 3
        '
        'txtFPRSEndDistance
        '
        Me.txtFPRSEndDistance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFPRSEndDistance.Location = New System.Drawing.Point(6, 174)
        Me.txtFPRSEndDistance.MaxLength = 8
        Me.txtFPRSEndDistance.Multiline = True
        Me.txtFPRSEndDistance.Name = "txtFPRSEndDistance"
        Me.txtFPRSEndDistance.Size = New System.Drawing.Size(85, 18)
        Me.txtFPRSEndDistance.TabIndex = 6
        '
        'cmbFPRSShearPlane
        '
        Me.cmbFPRSShearPlane.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFPRSShearPlane.FormattingEnabled = True
        Me.cmbFPRSShearPlane.IntegralHeight = False
        Me.cmbFPRSShearPlane.Items.AddRange(New Object() {"Yes", "No"})
        Me.cmbFPRSShearPlane.Location = New System.Drawing.Point(6, 123)
        Me.cmbFPRSShearPlane.Name = "cmbFPRSShearPlane"
        Me.cmbFPRSShearPlane.Size = New System.Drawing.Size(85, 21)
        Me.cmbFPRSShearPlane.TabIndex = 4
        '
        'nudFPRSNbr
        '
        Me.nudFPRSNbr.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nudFPRSNbr.Location = New System.Drawing.Point(6, 46)
        Me.nudFPRSNbr.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.nudFPRSNbr.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nudFPRSNbr.Name = "nudFPRSNbr"
        Me.nudFPRSNbr.Size = New System.Drawing.Size(85, 20)
        Me.nudFPRSNbr.TabIndex = 1
        Me.nudFPRSNbr.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'nudFPRSNbc
        '
        Me.nudFPRSNbc.Location = New System.Drawing.Point(6, 72)
        Me.nudFPRSNbc.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.nudFPRSNbc.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nudFPRSNbc.Name = "nudFPRSNbc"
        Me.nudFPRSNbc.Size = New System.Drawing.Size(85, 20)
        Me.nudFPRSNbc.TabIndex = 2
        Me.nudFPRSNbc.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'txtFPRSFnt
        '
        Me.txtFPRSFnt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFPRSFnt.Enabled = False
        Me.txtFPRSFnt.Location = New System.Drawing.Point(6, 344)
        Me.txtFPRSFnt.MaxLength = 8
        Me.txtFPRSFnt.Multiline = True
        Me.txtFPRSFnt.Name = "txtFPRSFnt"
        Me.txtFPRSFnt.ReadOnly = True
        Me.txtFPRSFnt.Size = New System.Drawing.Size(85, 18)
        Me.txtFPRSFnt.TabIndex = 13
        Me.txtFPRSFnt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbFPRSBoltDB
        '
        Me.cmbFPRSBoltDB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFPRSBoltDB.DropDownWidth = 76
        Me.cmbFPRSBoltDB.FormattingEnabled = True
        Me.cmbFPRSBoltDB.Location = New System.Drawing.Point(6, 269)
        Me.cmbFPRSBoltDB.Name = "cmbFPRSBoltDB"
        Me.cmbFPRSBoltDB.Size = New System.Drawing.Size(85, 21)
        Me.cmbFPRSBoltDB.TabIndex = 10
        '
        'txtFPRSFnv
        '
        Me.txtFPRSFnv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFPRSFnv.Enabled = False
        Me.txtFPRSFnv.Location = New System.Drawing.Point(6, 321)
        Me.txtFPRSFnv.MaxLength = 8
        Me.txtFPRSFnv.Multiline = True
        Me.txtFPRSFnv.Name = "txtFPRSFnv"
        Me.txtFPRSFnv.ReadOnly = True
        Me.txtFPRSFnv.Size = New System.Drawing.Size(85, 18)
        Me.txtFPRSFnv.TabIndex = 12
        Me.txtFPRSFnv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbFPRSBoltGrade
        '
        Me.cmbFPRSBoltGrade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFPRSBoltGrade.DropDownWidth = 76
        Me.cmbFPRSBoltGrade.FormattingEnabled = True
        Me.cmbFPRSBoltGrade.Location = New System.Drawing.Point(6, 296)
        Me.cmbFPRSBoltGrade.Name = "cmbFPRSBoltGrade"
        Me.cmbFPRSBoltGrade.Size = New System.Drawing.Size(85, 21)
        Me.cmbFPRSBoltGrade.TabIndex = 11
        '
        'lblFPBoltFu
        '
        Me.lblFPBoltFu.AutoSize = True
        Me.lblFPBoltFu.Location = New System.Drawing.Point(14, 375)
        Me.lblFPBoltFu.Name = "lblFPBoltFu"
        Me.lblFPBoltFu.Size = New System.Drawing.Size(22, 13)
        Me.lblFPBoltFu.TabIndex = 35
        Me.lblFPBoltFu.Text = "Fnt"
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Location = New System.Drawing.Point(351, 179)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(23, 13)
        Me.Label222.TabIndex = 15
        Me.Label222.Text = "mm"
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Location = New System.Drawing.Point(351, 203)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(23, 13)
        Me.Label221.TabIndex = 18
        Me.Label221.Text = "mm"
        '
        'lblGaugeOuterRowsUnit
        '
        Me.lblGaugeOuterRowsUnit.AutoSize = True
        Me.lblGaugeOuterRowsUnit.Enabled = False
        Me.lblGaugeOuterRowsUnit.Location = New System.Drawing.Point(351, 226)
        Me.lblGaugeOuterRowsUnit.Name = "lblGaugeOuterRowsUnit"
        Me.lblGaugeOuterRowsUnit.Size = New System.Drawing.Size(23, 13)
        Me.lblGaugeOuterRowsUnit.TabIndex = 21
        Me.lblGaugeOuterRowsUnit.Text = "mm"
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Location = New System.Drawing.Point(351, 250)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(23, 13)
        Me.Label213.TabIndex = 24
        Me.Label213.Text = "mm"
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Location = New System.Drawing.Point(351, 274)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(23, 13)
        Me.Label210.TabIndex = 27
        Me.Label210.Text = "mm"
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Location = New System.Drawing.Point(351, 350)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(29, 13)
        Me.Label214.TabIndex = 34
        Me.Label214.Text = "MPa"
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Location = New System.Drawing.Point(134, 326)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(10, 13)
        Me.Label219.TabIndex = 31
        Me.Label219.Text = ":"
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Location = New System.Drawing.Point(134, 373)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(10, 13)
        Me.Label212.TabIndex = 36
        Me.Label212.Text = ":"
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Location = New System.Drawing.Point(134, 299)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(10, 13)
        Me.Label218.TabIndex = 29
        Me.Label218.Text = ":"
        '
        'lblFPBoltFy
        '
        Me.lblFPBoltFy.AutoSize = True
        Me.lblFPBoltFy.Location = New System.Drawing.Point(14, 350)
        Me.lblFPBoltFy.Name = "lblFPBoltFy"
        Me.lblFPBoltFy.Size = New System.Drawing.Size(25, 13)
        Me.lblFPBoltFy.TabIndex = 32
        Me.lblFPBoltFy.Text = "Fnv"
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Location = New System.Drawing.Point(14, 326)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(60, 13)
        Me.Label216.TabIndex = 30
        Me.Label216.Text = "Bolt &Grade:"
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Location = New System.Drawing.Point(134, 348)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(10, 13)
        Me.Label215.TabIndex = 33
        Me.Label215.Text = ":"
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Location = New System.Drawing.Point(14, 299)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(96, 13)
        Me.Label217.TabIndex = 28
        Me.Label217.Text = "Material &Database:"
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Location = New System.Drawing.Point(134, 274)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(10, 13)
        Me.Label209.TabIndex = 26
        Me.Label209.Text = ":"
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Location = New System.Drawing.Point(134, 250)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(10, 13)
        Me.Label206.TabIndex = 23
        Me.Label206.Text = ":"
        '
        'lblGaugeOuterRowsCol
        '
        Me.lblGaugeOuterRowsCol.AutoSize = True
        Me.lblGaugeOuterRowsCol.Enabled = False
        Me.lblGaugeOuterRowsCol.Location = New System.Drawing.Point(134, 226)
        Me.lblGaugeOuterRowsCol.Name = "lblGaugeOuterRowsCol"
        Me.lblGaugeOuterRowsCol.Size = New System.Drawing.Size(10, 13)
        Me.lblGaugeOuterRowsCol.TabIndex = 20
        Me.lblGaugeOuterRowsCol.Text = ":"
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Location = New System.Drawing.Point(134, 203)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(10, 13)
        Me.Label202.TabIndex = 17
        Me.Label202.Text = ":"
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Location = New System.Drawing.Point(134, 179)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(10, 13)
        Me.Label200.TabIndex = 14
        Me.Label200.Text = ":"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(134, 153)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(10, 13)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = ":"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(134, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(10, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = ":"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(134, 127)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(10, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = ":"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(134, 101)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(10, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = ":"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(134, 75)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(10, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = ":"
        '
        'cbCopyFPLSBolts
        '
        Me.cbCopyFPLSBolts.AutoSize = True
        Me.cbCopyFPLSBolts.ForeColor = System.Drawing.Color.Purple
        Me.cbCopyFPLSBolts.Location = New System.Drawing.Point(9, 27)
        Me.cbCopyFPLSBolts.Name = "cbCopyFPLSBolts"
        Me.cbCopyFPLSBolts.Size = New System.Drawing.Size(135, 17)
        Me.cbCopyFPLSBolts.TabIndex = 0
        Me.cbCopyFPLSBolts.Text = "Same for Right Section"
        Me.cbCopyFPLSBolts.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "&Diameter of the Bolts"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(14, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "No. of Bolt &Rows"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(14, 101)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "&No. of Bolt Columns"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(14, 127)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(105, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Counter &Sunk Type?"
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Location = New System.Drawing.Point(14, 274)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(125, 13)
        Me.Label208.TabIndex = 25
        Me.Label208.Text = "Pitch (Between Columns)"
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Location = New System.Drawing.Point(14, 250)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(102, 13)
        Me.Label207.TabIndex = 22
        Me.Label207.Text = "Gauge (Inner Rows)"
        '
        'lblGaugeOuterRows
        '
        Me.lblGaugeOuterRows.AutoSize = True
        Me.lblGaugeOuterRows.Enabled = False
        Me.lblGaugeOuterRows.Location = New System.Drawing.Point(14, 226)
        Me.lblGaugeOuterRows.Name = "lblGaugeOuterRows"
        Me.lblGaugeOuterRows.Size = New System.Drawing.Size(104, 13)
        Me.lblGaugeOuterRows.TabIndex = 19
        Me.lblGaugeOuterRows.Text = "Gauge (Outer Rows)"
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Location = New System.Drawing.Point(14, 203)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(120, 13)
        Me.Label203.TabIndex = 16
        Me.Label203.Text = "End Distance (Columns)"
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Location = New System.Drawing.Point(14, 179)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(113, 13)
        Me.Label201.TabIndex = 13
        Me.Label201.Text = "Edge Distance (Rows)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(14, 153)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 13)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Shear Plane"
        '
        'tabWelds
        '
        Me.tabWelds.BackColor = System.Drawing.SystemColors.Control
        Me.tabWelds.Controls.Add(Me.gbWPWelds)
        Me.tabWelds.Controls.Add(Me.gbFPWelds)
        Me.tabWelds.Location = New System.Drawing.Point(4, 22)
        Me.tabWelds.Name = "tabWelds"
        Me.tabWelds.Size = New System.Drawing.Size(798, 427)
        Me.tabWelds.TabIndex = 3
        Me.tabWelds.Text = "Welds"
        '
        'gbWPWelds
        '
        Me.gbWPWelds.Controls.Add(Me.CheckBox1)
        Me.gbWPWelds.Controls.Add(Me.GroupBox3)
        Me.gbWPWelds.Controls.Add(Me.CheckBox2)
        Me.gbWPWelds.Controls.Add(Me.CheckBox3)
        Me.gbWPWelds.Controls.Add(Me.GroupBox4)
        Me.gbWPWelds.Controls.Add(Me.ComboBox3)
        Me.gbWPWelds.Controls.Add(Me.ComboBox4)
        Me.gbWPWelds.Controls.Add(Me.Label268)
        Me.gbWPWelds.Controls.Add(Me.Label269)
        Me.gbWPWelds.Controls.Add(Me.GroupBox5)
        Me.gbWPWelds.ForeColor = System.Drawing.Color.Navy
        Me.gbWPWelds.Location = New System.Drawing.Point(456, 13)
        Me.gbWPWelds.Name = "gbWPWelds"
        Me.gbWPWelds.Size = New System.Drawing.Size(334, 400)
        Me.gbWPWelds.TabIndex = 3
        Me.gbWPWelds.TabStop = False
        Me.gbWPWelds.Text = "Web Plates"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.ForeColor = System.Drawing.Color.Purple
        Me.CheckBox1.Location = New System.Drawing.Point(182, 19)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(136, 17)
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.Text = "Consider on &Both Sides"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label253)
        Me.GroupBox3.Controls.Add(Me.Label254)
        Me.GroupBox3.Controls.Add(Me.Label255)
        Me.GroupBox3.Controls.Add(Me.Label256)
        Me.GroupBox3.Controls.Add(Me.Label257)
        Me.GroupBox3.Controls.Add(Me.Label258)
        Me.GroupBox3.Controls.Add(Me.TextBox1)
        Me.GroupBox3.Controls.Add(Me.Label259)
        Me.GroupBox3.Controls.Add(Me.Label260)
        Me.GroupBox3.Controls.Add(Me.Label261)
        Me.GroupBox3.Controls.Add(Me.TextBox2)
        Me.GroupBox3.Controls.Add(Me.TextBox3)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox3.Location = New System.Drawing.Point(9, 171)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(311, 101)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Right Section"
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.Location = New System.Drawing.Point(207, 75)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(23, 13)
        Me.Label253.TabIndex = 11
        Me.Label253.Text = "mm"
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.Location = New System.Drawing.Point(111, 74)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(10, 13)
        Me.Label254.TabIndex = 9
        Me.Label254.Text = ":"
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.Location = New System.Drawing.Point(12, 75)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(56, 13)
        Me.Label255.TabIndex = 8
        Me.Label255.Text = "Thickness"
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.Location = New System.Drawing.Point(207, 50)
        Me.Label256.Name = "Label256"
    End Sub

End Class
