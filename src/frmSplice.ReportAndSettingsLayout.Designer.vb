Partial Class frmSplice
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'txtP2
        '
        Me.txtP2.Size = New System.Drawing.Size(76, 20)
        Me.txtP2.TabIndex = 11
        '
        'txtE2
        '
        Me.txtE2.Location = New System.Drawing.Point(261, 76)
        Me.txtE2.MaxLength = 4
        Me.txtE2.Name = "txtE2"
        Me.txtE2.Size = New System.Drawing.Size(76, 20)
        Me.txtE2.TabIndex = 8
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(245, 105)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(10, 13)
        Me.Label27.TabIndex = 10
        Me.Label27.Text = ":"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(245, 79)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(10, 13)
        Me.Label28.TabIndex = 7
        Me.Label28.Text = ":"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(245, 53)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(10, 13)
        Me.Label29.TabIndex = 4
        Me.Label29.Text = ":"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(245, 27)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(10, 13)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = ":"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 105)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(205, 13)
        Me.Label33.TabIndex = 9
        Me.Label33.Text = "&Spacing - Non Loaded Direction (p2) (mm)"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 79)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(236, 13)
        Me.Label34.TabIndex = 6
        Me.Label34.Text = "&Edge Distance - Non Loaded Direction (e2) (mm)"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(6, 53)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(182, 13)
        Me.Label35.TabIndex = 3
        Me.Label35.Text = "&Spacing - Loaded Direction (p1) (mm)"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(6, 27)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(213, 13)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "&Edge Distance - Loaded Direction (e1) (mm)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(615, 206)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(10, 13)
        Me.Label4.TabIndex = 48
        Me.Label4.Text = ":"
        '
        'txtPedestalDepth
        '
        Me.txtPedestalDepth.Location = New System.Drawing.Point(217, 84)
        Me.txtPedestalDepth.MaxLength = 8
        Me.txtPedestalDepth.Name = "txtPedestalDepth"
        Me.txtPedestalDepth.Size = New System.Drawing.Size(106, 20)
        Me.txtPedestalDepth.TabIndex = 27
        '
        'txtPedestalWidth
        '
        Me.txtPedestalWidth.Location = New System.Drawing.Point(217, 58)
        Me.txtPedestalWidth.MaxLength = 8
        Me.txtPedestalWidth.Name = "txtPedestalWidth"
        Me.txtPedestalWidth.Size = New System.Drawing.Size(106, 20)
        Me.txtPedestalWidth.TabIndex = 27
        '
        'txtGroutThick
        '
        Me.txtGroutThick.Location = New System.Drawing.Point(217, 33)
        Me.txtGroutThick.MaxLength = 4
        Me.txtGroutThick.Name = "txtGroutThick"
        Me.txtGroutThick.Size = New System.Drawing.Size(106, 20)
        Me.txtGroutThick.TabIndex = 27
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(201, 87)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(10, 13)
        Me.Label62.TabIndex = 26
        Me.Label62.Text = ":"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(201, 61)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(10, 13)
        Me.Label60.TabIndex = 26
        Me.Label60.Text = ":"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(201, 36)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(10, 13)
        Me.Label57.TabIndex = 26
        Me.Label57.Text = ":"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(3, 87)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(110, 13)
        Me.Label61.TabIndex = 25
        Me.Label61.Text = "Depth of the Pedestal"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(3, 61)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(109, 13)
        Me.Label59.TabIndex = 25
        Me.Label59.Text = "Width of the Pedestal"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(3, 36)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(115, 13)
        Me.Label58.TabIndex = 25
        Me.Label58.Text = "Thickness of the Grout"
        '
        'cmbConcGrade
        '
        Me.cmbConcGrade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbConcGrade.FormattingEnabled = True
        Me.cmbConcGrade.Items.AddRange(New Object() {"M15", "M20", "M25", "M30", "M35", "M40", "M45", "M50"})
        Me.cmbConcGrade.Location = New System.Drawing.Point(217, 7)
        Me.cmbConcGrade.Name = "cmbConcGrade"
        Me.cmbConcGrade.Size = New System.Drawing.Size(106, 21)
        Me.cmbConcGrade.TabIndex = 21
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(201, 10)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(10, 13)
        Me.Label55.TabIndex = 20
        Me.Label55.Text = ":"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(3, 10)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(94, 13)
        Me.Label56.TabIndex = 19
        Me.Label56.Text = "Grade of Concrete"
        '
        'tabReport
        '
        Me.tabReport.BackColor = System.Drawing.SystemColors.Control
        Me.tabReport.Controls.Add(Me.wbDataDisplay)
        Me.tabReport.Location = New System.Drawing.Point(4, 22)
        Me.tabReport.Name = "tabReport"
        Me.tabReport.Size = New System.Drawing.Size(798, 427)
        Me.tabReport.TabIndex = 5
        Me.tabReport.Text = "Calculation Report"
        '
        'wbDataDisplay
        '
        Me.wbDataDisplay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbDataDisplay.Location = New System.Drawing.Point(0, 0)
        Me.wbDataDisplay.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbDataDisplay.Name = "wbDataDisplay"
        Me.wbDataDisplay.Size = New System.Drawing.Size(798, 427)
        Me.wbDataDisplay.TabIndex = 1
        '
        'tabGenSettings
        '
        Me.tabGenSettings.BackColor = System.Drawing.SystemColors.Control
        Me.tabGenSettings.Controls.Add(Me.gbSectionMaterialProperties)
        Me.tabGenSettings.Controls.Add(Me.gbDesignForces)
        Me.tabGenSettings.Controls.Add(Me.GroupBox1)
        Me.tabGenSettings.Location = New System.Drawing.Point(4, 22)
        Me.tabGenSettings.Name = "tabGenSettings"
        Me.tabGenSettings.Padding = New System.Windows.Forms.Padding(3)
        Me.tabGenSettings.Size = New System.Drawing.Size(798, 427)
        Me.tabGenSettings.TabIndex = 6
        Me.tabGenSettings.Text = "General Settings"
        '
        'gbSectionMaterialProperties
        '
        Me.gbSectionMaterialProperties.Controls.Add(Me.txtFrictionCoeff)
        Me.gbSectionMaterialProperties.Controls.Add(Me.txtBasePlateThick)
        Me.gbSectionMaterialProperties.Controls.Add(Me.cmbMatGradeBasePlate)
        Me.gbSectionMaterialProperties.Controls.Add(Me.Label15)
        Me.gbSectionMaterialProperties.Controls.Add(Me.Label16)
        Me.gbSectionMaterialProperties.Controls.Add(Me.Label18)
        Me.gbSectionMaterialProperties.Controls.Add(Me.Label21)
        Me.gbSectionMaterialProperties.Controls.Add(Me.Label22)
        Me.gbSectionMaterialProperties.Controls.Add(Me.Label24)
        Me.gbSectionMaterialProperties.Location = New System.Drawing.Point(297, 6)
        Me.gbSectionMaterialProperties.Name = "gbSectionMaterialProperties"
        Me.gbSectionMaterialProperties.Size = New System.Drawing.Size(343, 115)
        Me.gbSectionMaterialProperties.TabIndex = 3
        Me.gbSectionMaterialProperties.TabStop = False
        Me.gbSectionMaterialProperties.Text = "&Material Properties"
        '
        'txtFrictionCoeff
        '
        Me.txtFrictionCoeff.Location = New System.Drawing.Point(261, 78)
        Me.txtFrictionCoeff.MaxLength = 4
        Me.txtFrictionCoeff.Name = "txtFrictionCoeff"
        Me.txtFrictionCoeff.Size = New System.Drawing.Size(76, 20)
        Me.txtFrictionCoeff.TabIndex = 8
        '
        'txtBasePlateThick
        '
        Me.txtBasePlateThick.Location = New System.Drawing.Point(261, 52)
        Me.txtBasePlateThick.MaxLength = 3
        Me.txtBasePlateThick.Name = "txtBasePlateThick"
        Me.txtBasePlateThick.Size = New System.Drawing.Size(76, 20)
        Me.txtBasePlateThick.TabIndex = 5
        '
        'cmbMatGradeBasePlate
        '
        Me.cmbMatGradeBasePlate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMatGradeBasePlate.FormattingEnabled = True
        Me.cmbMatGradeBasePlate.Items.AddRange(New Object() {"E250", "E275", "E300", "E350", "E410", "E450", "E550", "E600", "E650"})
        Me.cmbMatGradeBasePlate.Location = New System.Drawing.Point(261, 24)
        Me.cmbMatGradeBasePlate.Name = "cmbMatGradeBasePlate"
        Me.cmbMatGradeBasePlate.Size = New System.Drawing.Size(76, 21)
        Me.cmbMatGradeBasePlate.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(245, 81)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(10, 13)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = ":"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(245, 55)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(10, 13)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = ":"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(245, 27)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(10, 13)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = ":"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 81)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(218, 13)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "&Friction Co-efficient (Column Base and Grout)"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 55)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(165, 13)
        Me.Label22.TabIndex = 3
        Me.Label22.Text = "T&hickness of the Base Plate (mm)"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(6, 27)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(106, 13)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "&Grade of the Material"
        '
        'gbDesignForces
        '
        Me.gbDesignForces.Controls.Add(Me.txtFvEd)
        Me.gbDesignForces.Controls.Add(Me.txtFcEd)
        Me.gbDesignForces.Controls.Add(Me.txtFtEd)
        Me.gbDesignForces.Controls.Add(Me.Label13)
        Me.gbDesignForces.Controls.Add(Me.Label14)
        Me.gbDesignForces.Controls.Add(Me.Label17)
        Me.gbDesignForces.Controls.Add(Me.Label19)
        Me.gbDesignForces.Controls.Add(Me.Label20)
        Me.gbDesignForces.Controls.Add(Me.Label23)
        Me.gbDesignForces.Location = New System.Drawing.Point(297, 127)
        Me.gbDesignForces.Name = "gbDesignForces"
        Me.gbDesignForces.Size = New System.Drawing.Size(343, 115)
        Me.gbDesignForces.TabIndex = 4
        Me.gbDesignForces.TabStop = False
        Me.gbDesignForces.Text = "Design F&orces"
        '
        'txtFvEd
        '
        Me.txtFvEd.Location = New System.Drawing.Point(261, 78)
        Me.txtFvEd.MaxLength = 8
        Me.txtFvEd.Name = "txtFvEd"
        Me.txtFvEd.Size = New System.Drawing.Size(76, 20)
        Me.txtFvEd.TabIndex = 8
        '
        'txtFcEd
        '
        Me.txtFcEd.Location = New System.Drawing.Point(261, 24)
        Me.txtFcEd.MaxLength = 8
        Me.txtFcEd.Name = "txtFcEd"
        Me.txtFcEd.Size = New System.Drawing.Size(76, 20)
        Me.txtFcEd.TabIndex = 2
        '
        'txtFtEd
        '
        Me.txtFtEd.Location = New System.Drawing.Point(261, 52)
        Me.txtFtEd.MaxLength = 8
        Me.txtFtEd.Name = "txtFtEd"
        Me.txtFtEd.Size = New System.Drawing.Size(76, 20)
        Me.txtFtEd.TabIndex = 5
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(245, 81)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(10, 13)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = ":"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(245, 55)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(10, 13)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = ":"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(245, 27)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(10, 13)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = ":"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 81)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(124, 13)
        Me.Label19.TabIndex = 6
        Me.Label19.Text = "Design Shea&r Force (kN)"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 55)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(155, 13)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "Design Axial Tens&ile Force (kN)"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 27)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(181, 13)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Design Axial Com&pressive Force (kN)"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.Label229)
        Me.GroupBox1.Controls.Add(Me.Label199)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(285, 86)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Default Databases"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(145, 49)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox2.TabIndex = 1
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.ItemHeight = 13
        Me.ComboBox1.Location = New System.Drawing.Point(145, 22)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 1
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Location = New System.Drawing.Point(6, 52)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(101, 13)
        Me.Label229.TabIndex = 0
        Me.Label229.Text = "Materials Database:"
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Location = New System.Drawing.Point(6, 25)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(100, 13)
        Me.Label199.TabIndex = 0
        Me.Label199.Text = "Sections Database:"
        '
        'btnUnitConversionTest
        '
        Me.btnUnitConversionTest.Location = New System.Drawing.Point(16, 480)
        Me.btnUnitConversionTest.Name = "btnUnitConversionTest"
        Me.btnUnitConversionTest.Size = New System.Drawing.Size(138, 23)
        Me.btnUnitConversionTest.TabIndex = 1
        Me.btnUnitConversionTest.Text = "Convert Data"
        Me.btnUnitConversionTest.UseVisualStyleBackColor = True
        '
        'cmbInputUnits
        '
        Me.cmbInputUnits.FormattingEnabled = True
        Me.cmbInputUnits.Location = New System.Drawing.Point(160, 482)
        Me.cmbInputUnits.Name = "cmbInputUnits"
        Me.cmbInputUnits.Size = New System.Drawing.Size(121, 21)
        Me.cmbInputUnits.TabIndex = 2
        '
        'cmbOutputUnits
        '
        Me.cmbOutputUnits.FormattingEnabled = True
        Me.cmbOutputUnits.Location = New System.Drawing.Point(390, 482)
        Me.cmbOutputUnits.Name = "cmbOutputUnits"
        Me.cmbOutputUnits.Size = New System.Drawing.Size(121, 21)
        Me.cmbOutputUnits.TabIndex = 2
        '
        'txtInputValue
        '
        Me.txtInputValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInputValue.Location = New System.Drawing.Point(287, 483)
        Me.txtInputValue.MaxLength = 8
        Me.txtInputValue.Multiline = True
        Me.txtInputValue.Name = "txtInputValue"
        Me.txtInputValue.Size = New System.Drawing.Size(97, 18)
        Me.txtInputValue.TabIndex = 6
        '
        'txtOutputValue
        '
        Me.txtOutputValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOutputValue.Location = New System.Drawing.Point(517, 483)
        Me.txtOutputValue.MaxLength = 8
        Me.txtOutputValue.Multiline = True
        Me.txtOutputValue.Name = "txtOutputValue"
        Me.txtOutputValue.Size = New System.Drawing.Size(97, 18)
        Me.txtOutputValue.TabIndex = 6
        '
        'frmSplice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(829, 515)
        Me.Controls.Add(Me.cmbOutputUnits)
        Me.Controls.Add(Me.cmbInputUnits)
        Me.Controls.Add(Me.btnUnitConversionTest)
        Me.Controls.Add(Me.tabDesignProperties)
        Me.Controls.Add(Me.txtOutputValue)
        Me.Controls.Add(Me.txtInputValue)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmSplice"
        Me.Text = "Splice Connection Details"
        Me.tabDesignProperties.ResumeLayout(False)
        Me.tabMainMembers.ResumeLayout(False)
        Me.gbRightSectionDetails.ResumeLayout(False)
        Me.gbRightSectionDetails.PerformLayout()
        Me.gbRightMatProps.ResumeLayout(False)
        Me.gbRightMatProps.PerformLayout()
        Me.gbRightSecProps.ResumeLayout(False)
        Me.gbRightSecProps.PerformLayout()
        Me.gbLeftSectionDetails.ResumeLayout(False)
        Me.gbLeftSectionDetails.PerformLayout()
        Me.gbLeftMatProps.ResumeLayout(False)
        Me.gbLeftMatProps.PerformLayout()
        Me.gbLeftSecProps.ResumeLayout(False)
        Me.gbLeftSecProps.PerformLayout()
        Me.tabPlates.ResumeLayout(False)
        Me.gbWebPlates.ResumeLayout(False)
        Me.gbWebPlates.PerformLayout()
        Me.gbWPRightSection.ResumeLayout(False)
        Me.gbWPRightSection.PerformLayout()
        Me.gbWPMatProps.ResumeLayout(False)
        Me.gbWPMatProps.PerformLayout()
        Me.gbWPLeftSection.ResumeLayout(False)
        Me.gbWPLeftSection.PerformLayout()
        Me.gbFlangePlates.ResumeLayout(False)
        Me.gbFlangePlates.PerformLayout()
        Me.gbIFPRightSection.ResumeLayout(False)
        Me.gbIFPRightSection.PerformLayout()
        Me.gbIFPLeftSection.ResumeLayout(False)
        Me.gbIFPLeftSection.PerformLayout()
        Me.gbOFPRightSection.ResumeLayout(False)
        Me.gbOFPRightSection.PerformLayout()
        Me.gbFPMatProps.ResumeLayout(False)
        Me.gbFPMatProps.PerformLayout()
        Me.gbOFPLeftSection.ResumeLayout(False)
        Me.gbOFPLeftSection.PerformLayout()
        Me.tabBolts.ResumeLayout(False)
        Me.gbWPBolts.ResumeLayout(False)
        Me.gbWPBolts.PerformLayout()
        Me.gbWPLSBolts.ResumeLayout(False)
        Me.gbWPLSBolts.PerformLayout()
        CType(Me.nudWPLSNbc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudWPLSNbr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbWPRSBolts.ResumeLayout(False)
        Me.gbWPRSBolts.PerformLayout()
        CType(Me.nudWPRSNbr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudWPRSNbc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbFPBolts.ResumeLayout(False)
        Me.gbFPBolts.PerformLayout()
        Me.gbFPLSBolts.ResumeLayout(False)
        Me.gbFPLSBolts.PerformLayout()
        CType(Me.nudFPLSNbc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFPLSNbr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbFPRSBolts.ResumeLayout(False)
        Me.gbFPRSBolts.PerformLayout()
        CType(Me.nudFPRSNbr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFPRSNbc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabWelds.ResumeLayout(False)
        Me.gbWPWelds.ResumeLayout(False)
        Me.gbWPWelds.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.gbFPWelds.ResumeLayout(False)
        Me.gbFPWelds.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.tabConcrete.ResumeLayout(False)
        Me.tabConcrete.PerformLayout()
        Me.gbBoltArrangement.ResumeLayout(False)
        Me.gbBoltArrangement.PerformLayout()
        Me.tabReport.ResumeLayout(False)
        Me.tabGenSettings.ResumeLayout(False)
        Me.gbSectionMaterialProperties.ResumeLayout(False)
        Me.gbSectionMaterialProperties.PerformLayout()
        Me.gbDesignForces.ResumeLayout(False)
        Me.gbDesignForces.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
