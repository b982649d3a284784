''' <summary>
''' The splice form's sections, materials, plates, bolts and units, as the main window opens it,
''' on the XML tables that ship with the program, then the rules they rest on.
''' </summary>
Public Class SpliceFormTests

    ''' <summary>
    ''' Selects in the order database, type, item, so each box is set after the one it follows;
    ''' values holds those three texts in that order.
    ''' </summary>
    Private Shared Sub Pick(ByVal database As ComboBox, ByVal type As ComboBox, ByVal item As ComboBox, ByVal values As String())
        database.SelectedItem = values(0)
        type.SelectedItem = values(1)
        item.SelectedItem = values(2)
    End Sub

    ''' <summary>
    ''' Reads each control's Text in the order given, so the result lines up element by element with
    ''' an expected array.
    ''' </summary>
    Private Shared Function Texts(ParamArray boxes As Control()) As String()
        Return boxes.Select(Function(b) b.Text).ToArray()
    End Function

    <Fact>
    Public Sub LeftProfileFillsSectionProperties()
        Dim f As frmSplice = OpenSplice()
        Pick(f.cmbLSSecDatabase, f.cmbLSSecType, f.cmbLSSecProfiles, {"European", "IPE Sections", "IPE 300"})
        Assert.Equal({"300", "150", "10.7", "7.1", "15", "25.7", "83570000", "6039000", "557100", "80500"},
                     Texts(f.txtLSOverallDepth, f.txtLSFlangeWidth, f.txtLSFlangeThickness, f.txtLSWebThickness, f.txtLSRootRadius, f.txtLSk,
                           f.txtLSMajorInertia, f.txtLSMinorInertia, f.txtLSMajorModulus, f.txtLSMinorModulus))

        ' The tables write decimals with a dot, whatever the culture.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        ' The culture is swapped only after the first profile is loaded, and the Finally restores
        ' it so a failing assert cannot leave later tests running under de-DE.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            f.cmbLSSecProfiles.SelectedItem = "IPE 200"
            ' Values are displayed in the current culture, so the table's 8.5 and 5.6 show as 8,5
            ' and 5,6 under de-DE.
            Assert.Equal({"8,5", "5,6"}, Texts(f.txtLSFlangeThickness, f.txtLSWebThickness))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub RightSectionCopiesLeftThenTakesItsOwn()
        Dim f As frmSplice = OpenSplice()
        Pick(f.cmbLSSecDatabase, f.cmbLSSecType, f.cmbLSSecProfiles, {"American", "W Sections", "W 310 x 52"})
        ' With member copying on by default, the right section mirrors the left database, type,
        ' profile and depth, and its profile box is disabled.
        Assert.Equal({"American", "W Sections", "W 310 x 52", "318"}, Texts(f.cmbRSSecDatabase, f.cmbRSSecType, f.cmbRSSecProfiles, f.txtRSOverallDepth))
        Assert.False(f.cmbRSSecProfiles.Enabled)

        f.cbCopyLeftMember.Checked = False
        ' Once copying is off, the right side takes its own profile while the left depth stays at
        ' 318.
        Pick(f.cmbRSSecDatabase, f.cmbRSSecType, f.cmbRSSecProfiles, {"British", "UC Sections", "UC 254 x 254 x 73"})
        Assert.Equal({"254.1", "254.6", "318"}, Texts(f.txtRSOverallDepth, f.txtRSFlangeWidth, f.txtLSOverallDepth))
    End Sub

    <Fact>
    Public Sub MemberMaterialGivesFyFuAndRightCopiesOrTakesItsOwn()
        Dim f As frmSplice = OpenSplice()
        f.cmbLSMatDatabase.SelectedItem = "EN10025-2-T7"
        f.cmbLSMatGrade.SelectedItem = "S355"
        ' S355 under EN10025-2-T7 gives Fy 355 and Fu 470, and the right side copies the grade and
        ' both strengths.
        Assert.Equal({"355", "470", "S355", "355", "470"}, Texts(f.txtLSFy, f.txtLSFu, f.cmbRSMatGrade, f.txtRSFy, f.txtRSFu))

        f.cbCopyLeftMaterial.Checked = False
        f.cmbRSMatDatabase.SelectedItem = "ASTM"
        f.cmbRSMatGrade.SelectedItem = "A36"
        ' With copying off, the right side takes A36's own 250 and 400 while the left keeps 355.
        Assert.Equal({"250", "400", "355"}, Texts(f.txtRSFy, f.txtRSFu, f.txtLSFy))
    End Sub

    <Fact>
    Public Sub PlateMaterialsGiveFyFu()
        Dim f As frmSplice = OpenSplice()
        f.cmbFPMatDB.SelectedItem = "GBT1591-2008"
        f.cmbFPMatGrade.SelectedItem = "Q420"
        f.cmbWPMatDB.SelectedItem = "EN10025-3"
        f.cmbWPMatGrade.SelectedItem = "S460N"
        ' Flange plates and web plates each take Fy and Fu from their own material database and
        ' grade.
        Assert.Equal({"420", "520", "460", "540"}, Texts(f.txtFPFy, f.txtFPFu, f.txtWPFy, f.txtWPFu))
    End Sub

    <Fact>
    Public Sub PlatesTurnOffAndLeftSizesCopyToRight()
        Dim f As frmSplice = OpenSplice()
        ' Turning outer flange plates off disables their sizes but not the flange plate material,
        ' which inner flange plates still use.
        f.cbConsiderOuterFlangePlates.Checked = False
        Assert.False(f.txtOFPLSLength.Enabled)
        Assert.True(f.cmbFPMatDB.Enabled)

        f.txtIFPLSLength.Text = "410"
        f.txtWPLSHeight.Text = "220"
        ' While the copy boxes stay checked, the left inner flange length and web plate height
        ' appear on the right.
        Assert.Equal({"410", "220"}, Texts(f.txtIFPRSLength, f.txtWPRSHeight))

        f.cbIFPCopyLS.Checked = False
        ' Unchecking the copy clears the right value and makes its box editable.
        Assert.Equal("", f.txtIFPRSLength.Text)
        Assert.True(f.txtIFPRSLength.Enabled)
    End Sub

    <Fact>
    Public Sub BoltGradesGiveFnvFntAndRightCopiesLeft()
        Dim f As frmSplice = OpenSplice()
        f.cmbFPLSBoltDia.SelectedItem = "M20"
        f.txtFPLSPitch.Text = "70"
        f.cmbFPLSBoltDB.SelectedItem = "AISC360-16"
        f.cmbFPLSBoltGrade.SelectedItem = "Group B-N"
        ' Choosing Group B-N fills Fnv 469 and Fnt 780, and the right side copies diameter, pitch,
        ' grade and both strengths.
        Assert.Equal({"469", "780", "M20", "70", "Group B-N", "469", "780"},
                     Texts(f.txtFPLSFnv, f.txtFPLSFnt, f.cmbFPRSBoltDia, f.txtFPRSPitch, f.cmbFPRSBoltGrade, f.txtFPRSFnv, f.txtFPRSFnt))

        f.cbCopyWPLSBolts.Checked = False
        f.txtWPRSPitch.Text = "65"
        f.cmbWPLSBoltGrade.SelectedItem = "A490-N"
        f.cmbWPRSBoltDB.SelectedItem = "AISC360-05"
        f.cmbWPRSBoltGrade.SelectedItem = "A325-N"
        ' With web bolt copying off, each side looks up its own database and grade: A490-N on the
        ' left gives 457 and 780, and A325-N under AISC360-05 gives 330 and 620. The right pitch
        ' keeps its 65.
        Assert.Equal({"457", "780", "330", "620", "65"}, Texts(f.txtWPLSFnv, f.txtWPLSFnt, f.txtWPRSFnv, f.txtWPRSFnt, f.txtWPRSPitch))
    End Sub

    <Fact>
    Public Sub TypedCharactersAreDigitsAndOneDot()
        Dim f As frmSplice = OpenSplice()
        ' OnKeyPress is protected, so reflection calls it on the box to raise KeyPress as a typed
        ' key would; Handled then tells whether the handler refused the character.
        Dim keyPress = GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim refused = Function(c As Char)
                          Dim e As New KeyPressEventArgs(c)
                          keyPress.Invoke(f.txtOFPLSWidth, {e})
                          Return e.Handled
                      End Function
        f.txtOFPLSWidth.Text = "12"
        ' With "12" in the box, a digit and a first dot pass, while a letter and a minus sign are
        ' refused.
        Assert.Equal({False, False, True, True}, {refused("5"c), refused("."c), refused("a"c), refused("-"c)})
        f.txtOFPLSWidth.Text = "12.5"
        ' Once the text already holds a dot, a second dot is refused, while backspace still
        ' passes.
        Assert.True(refused("."c))
        Assert.False(refused(ControlChars.Back))
    End Sub

    <Fact>
    Public Sub ConvertDataShowsDepthInInputAndOutputUnits()
        Dim f As frmSplice = OpenSplice()
        Pick(f.cmbLSSecDatabase, f.cmbLSSecType, f.cmbLSSecProfiles, {"European", "IPE Sections", "IPE 200"})
        f.cmbOutputUnits.SelectedItem = "Inch"
        f.cbOFPCopyLS.Checked = False
        f.txtOFPRSLength.Text = "300"
        ' The left depth of 200 mm shows in input units, and in inches as 200 / 25.4 = 7.874,
        ' rounded to 7.87. The unchecked right outer plate length keeps its own 300.
        f.btnUnitConversionTest.PerformClick()
        Assert.Equal({"200.00 mm", "7.87 in", "300"}, Texts(f.txtInputValue, f.txtOutputValue, f.txtOFPRSLength))
        ' Leaving the output box while it holds its unit text shows no message and leaves the text
        ' as it was.
        Assert.Empty(Messages(Sub() LeaveBox(f.txtOutputValue)))
        Assert.Equal("7.87 in", f.txtOutputValue.Text)
    End Sub

    <Fact>
    Public Sub IpnRootRadiusComesFromR2()
        Dim f As frmSplice = OpenSplice()
        Pick(f.cmbLSSecDatabase, f.cmbLSSecType, f.cmbLSSecProfiles, {"European", "IPN Sections", "IPN 200"})
        ' For IPN profiles the root radius comes from r2, 4.5 for IPN 200, with k at 20.5.
        Assert.Equal({"4.5", "20.5"}, Texts(f.txtLSRootRadius, f.txtLSk))
    End Sub

    <Fact>
    Public Sub LastPlateTypeStaysOnWithAMessage()
        Dim f As frmSplice = OpenSplice()
        f.cbConsiderOuterFlangePlates.Checked = False
        f.cbConsiderInnerFlangePlates.Checked = False
        Assert.False(f.cmbFPMatDB.Enabled)
        ' Flange plate material is disabled once both flange plate types are off. Turning off the
        ' last plate type is then refused with one message, and the web plate box stays checked
        ' with its inputs enabled.
        Dim shown = Messages(Sub() f.cbConsiderWebPlates.Checked = False)
        Assert.StartsWith("Atleast one of the following shall be provided:", Assert.Single(shown))
        Assert.True(f.cbConsiderWebPlates.Checked)
        Assert.True(f.txtWPLSLength.Enabled)
    End Sub

    <Fact>
    Public Sub OuterGaugeOpensOnlyWithMoreThanTwoRows()
        Dim f As frmSplice = OpenSplice()
        Assert.False(f.txtFPLSGaugeOuter.Enabled)
        ' Outer gauge needs more than two bolt rows. Three rows enables it and copies the row
        ' count and gauge to the right, where the copied gauge box stays disabled.
        f.nudFPLSNbr.Value = 3
        f.txtFPLSGaugeOuter.Text = "45"
        Assert.True(f.txtFPLSGaugeOuter.Enabled)
        Assert.True(f.lblGaugeOuterRows.Enabled)
        Assert.Equal({"3", "45"}, Texts(f.nudFPRSNbr, f.txtFPRSGaugeOuter))
        Assert.False(f.txtFPRSGaugeOuter.Enabled)

        f.cbCopyFPLSBolts.Checked = False
        Assert.True(f.txtFPRSGaugeOuter.Enabled)
        f.txtFPRSPitch.Text = "60"
        f.txtFPLSPitch.Text = "75"
        ' Going back to two rows disables the left outer gauge again while its label stays
        ' enabled, and with copying off the right pitch keeps its own 60.
        f.nudFPLSNbr.Value = 2
        Assert.Equal("60", f.txtFPRSPitch.Text)
        Assert.False(f.txtFPLSGaugeOuter.Enabled)
        Assert.True(f.lblGaugeOuterRows.Enabled)
    End Sub

    <Fact>
    Public Sub EmptyOrZeroIsRefusedOnLeave()
        Dim f As frmSplice = OpenSplice()
        Dim shown As New List(Of String)
        ' "", "." and "0.0" each count as empty or zero and give one message on leave, and 250
        ' gives none, so exactly three messages arrive.
        For Each value In {"", ".", "0.0", "250"}
            f.txtWPLSThickness.Text = value
            shown.AddRange(Messages(Sub() LeaveBox(f.txtWPLSThickness)))
        Next
        Assert.Equal(Enumerable.Repeat("Please provide valid input. Input shall not be empty or zero.", 3), shown)
    End Sub

    <Fact>
    Public Sub MissingTableShowsMessageWithEmptyListAndResult()
        ' The XML back end has no UBP Sections table, so the list load and the look-up each show
        ' the database message once, the list stays empty and the height stays zero.
        Dim xml As New RetrievePropertiesXML
        Dim list As New ComboBox
        Dim result As DataStructures.HProfile
        Dim shown = Messages(Sub()
                                 xml.PopulateProfiles("British", "UBP Sections", list)
                                 result = xml.FetchIHSectionData("British", "UBP Sections", "UBP 203 x 203 x 45")
                             End Sub)
        Assert.Equal(Enumerable.Repeat("Looks like the Database file is missing!. Please ensure the proper database file", 2), shown)
        Assert.Empty(list.Items)
        Assert.Equal(0, result.h)
    End Sub

End Class
