' Runs a form that joins a left and a right I-shaped member with flange plates, web plates and
' bolt groups, filling its pick lists and keeping the right side in step with the left. Choices
' cascade through SelectedIndexChanged events: a database fills its type list, a type asks ifRP
' for profiles, and a profile or grade loads section or material data into the read-only boxes and
' into the shared LSD, RSD, MatLS, MatRS, MatFP and MatWP fields. Copy checkboxes make the
' right-side controls mirror the left and lock them, and a new left selection re-runs the copy.
' Three plate checkboxes enable or clear their plate inputs, and at least one of them must stay
' checked.
Partial Public Class frmSplice
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtOutputValue As System.Windows.Forms.TextBox

#Region "Form Load Methods"
    Private Sub frmSplice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MdiParent = frmMain

        ' Each Fetch call fills a list and then sets SelectedIndex, which raises that combo's
        ' SelectedIndexChanged. For the left section database this cascades through types and
        ' profiles into the left section data while the form loads. The right section database is
        ' not filled here; CopyLeftMemberData fills it when the copy box is off and the right list
        ' has no selection.
        FetchSectionDatabases(cmbLSSecDatabase)
        ' The right member's material database is not filled here either; CopyLeftMaterialData
        ' fills it under the same conditions as the right section database.
        FetchMaterialDatabases(cmbLSMatDatabase)
        FetchMaterialDatabases(cmbFPMatDB)
        FetchMaterialDatabases(cmbWPMatDB)

        ' The same four lists are filled for each of the four bolt groups cmbFPLS, cmbFPRS,
        ' cmbWPLS and cmbWPRS, so all four start with identical choices.
        FetchBoltDia(cmbFPLSBoltDia)
        FetchShearPlane(cmbFPLSShearPlane)
        FetchCounterSunk(cmbFPLSCounterSunk)
        FetchBoltMaterialDB(cmbFPLSBoltDB)

        FetchBoltDia(cmbFPRSBoltDia)
        FetchShearPlane(cmbFPRSShearPlane)
        FetchCounterSunk(cmbFPRSCounterSunk)
        FetchBoltMaterialDB(cmbFPRSBoltDB)

        FetchBoltDia(cmbWPLSBoltDia)
        FetchShearPlane(cmbWPLSShearPlane)
        FetchCounterSunk(cmbWPLSCounterSunk)
        FetchBoltMaterialDB(cmbWPLSBoltDB)

        FetchBoltDia(cmbWPRSBoltDia)
        FetchShearPlane(cmbWPRSShearPlane)
        FetchCounterSunk(cmbWPRSCounterSunk)
        FetchBoltMaterialDB(cmbWPRSBoltDB)

        ' Defaults come after every list is filled, because ticking the copy boxes copies whatever
        ' is selected on the left at that moment to the right.
        SetDefaultSettings()
        LoadInputUnits()
        LoadOutputUnits()

    End Sub

#End Region

#Region "Section Database & Type Change Handlers"
    Private Sub cmbLSSecDatabase_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbLSSecDatabase.SelectedIndexChanged
        ' Refilling the types ends by selecting the first type, which fires
        ' cmbLSSecType_SelectedIndexChanged and so refills the profiles.
        FetchSectionTypes(cmbLSSecType, cmbLSSecDatabase)
    End Sub

    Private Sub cmbLSSecType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbLSSecType.SelectedIndexChanged
        ' The database and type texts pass to PopulateProfiles, which fills cmbLSSecProfiles. If
        ' that changes the selection, the profile handler below runs.
        ifRP.PopulateProfiles(cmbLSSecDatabase.SelectedItem.ToString, cmbLSSecType.SelectedItem.ToString, cmbLSSecProfiles)
    End Sub

    Private Sub cmbLSSecProfiles_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbLSSecProfiles.SelectedIndexChanged

        ' The right side is synced before the left data is read. With cbCopyLeftMember checked,
        ' the right combos take the same database, type and profile, and their own handlers then
        ' load RSD for that profile.
        CopyLeftMemberData()

        ' The lookup uses the text of all three combos, so each must have a selection;
        ' SelectedItem.ToString on Nothing throws.
        LSD = ifRP.FetchIHSectionData(cmbLSSecDatabase.SelectedItem.ToString, cmbLSSecType.SelectedItem.ToString, cmbLSSecProfiles.SelectedItem.ToString)

        txtLSOverallDepth.Text = LSD.h.ToString
        txtLSFlangeWidth.Text = LSD.bf.ToString
        txtLSFlangeThickness.Text = LSD.tf.ToString
        txtLSWebThickness.Text = LSD.tw.ToString

        ' The root radius comes from r2 for the IPN type and from r for every other type. The test
        ' matches the exact type text that FetchSectionTypes adds.
        If cmbLSSecType.Text = "IPN Sections" Then
            txtLSRootRadius.Text = LSD.r2
        Else
            txtLSRootRadius.Text = LSD.r
        End If

        txtLSk.Text = LSD.k.ToString

        txtLSMajorInertia.Text = LSD.Ix
        txtLSMinorInertia.Text = LSD.Iy
        txtLSMajorModulus.Text = LSD.Sx
        txtLSMinorModulus.Text = LSD.Sy

    End Sub

    Private Sub cmbRSSecDatabase_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbRSSecDatabase.SelectedIndexChanged
        FetchSectionTypes(cmbRSSecType, cmbRSSecDatabase)
    End Sub

    Private Sub cmbRSSecType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbRSSecType.SelectedIndexChanged
        ifRP.PopulateProfiles(cmbRSSecDatabase.SelectedItem.ToString, cmbRSSecType.SelectedItem.ToString, cmbRSSecProfiles)
    End Sub

    Private Sub cmbRSSecProfiles_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbRSSecProfiles.SelectedIndexChanged

        ' There is no copy step, so data only flows from left to right and a right-side change
        ' never alters the left.
        RSD = ifRP.FetchIHSectionData(cmbRSSecDatabase.SelectedItem.ToString, cmbRSSecType.SelectedItem.ToString, cmbRSSecProfiles.SelectedItem.ToString)

        txtRSOverallDepth.Text = RSD.h.ToString
        txtRSFlangeWidth.Text = RSD.bf.ToString
        txtRSFlangeThickness.Text = RSD.tf.ToString
        txtRSWebThickness.Text = RSD.tw.ToString

        If cmbRSSecType.Text = "IPN Sections" Then
            txtRSRootRadius.Text = RSD.r2
        Else
            txtRSRootRadius.Text = RSD.r
        End If

        txtRSk.Text = RSD.k.ToString

        txtRSMajorInertia.Text = RSD.Ix
        txtRSMinorInertia.Text = RSD.Iy
        txtRSMajorModulus.Text = RSD.Sx
        txtRSMinorModulus.Text = RSD.Sy


    End Sub

#End Region

#Region "Checkbox Lower Left -> Right Methods"
    Private Sub cbCopyLeftMember_CheckedChanged(sender As Object, e As EventArgs) Handles cbCopyLeftMember.CheckedChanged
        ' Runs on both check and uncheck. Checking copies the current left selections and locks
        ' the right combos; unchecking unlocks them.
        CopyLeftMemberData()
    End Sub

    Private Sub cbCopyLeftMaterial_CheckedChanged(sender As Object, e As EventArgs) Handles cbCopyLeftMaterial.CheckedChanged
        CopyLeftMaterialData()
    End Sub

    Private Sub cbCopyFPLSBolts_CheckedChanged(sender As Object, e As EventArgs) Handles cbCopyFPLSBolts.CheckedChanged
        ' After the bolt copy, both column-count handlers are re-run so the outer gauge boxes and
        ' labels reflect the new copy state. They are called directly, with this checkbox as
        ' sender.
        CopyLeftFPBoltsData()
        nudFPLSNbr_ValueChanged(sender, e)
        nudFPRSNbr_ValueChanged(sender, e)
    End Sub

    Private Sub cbCopyWPLSBolts_CheckedChanged(sender As Object, e As EventArgs) Handles cbCopyWPLSBolts.CheckedChanged
        CopyLeftWPBoltsData()
    End Sub
#End Region

#Region "Material Database & Grade Change Handlers"
    Private Sub cmbLSMatDatabase_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbLSMatDatabase.SelectedIndexChanged
        ifRP.PopulateMaterialGrades(cmbLSMatDatabase.Text, cmbLSMatGrade)
    End Sub

    'Grade change event updates Fy, Fu values in MatLS class structure
    Private Sub cmbLSMatGrade_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbLSMatGrade.SelectedIndexChanged
        ' MatLS is refetched before the copy, so the right grade handler that the copy triggers
        ' loads MatRS for the same grade.
        MatLS = ifRP.FetchMaterialProperties(cmbLSMatDatabase.Text, cmbLSMatGrade.Text)
        CopyLeftMaterialData()
        ' Fy is shown as a number when MatLS.Fy passes IsNumeric; otherwise the text form strFy is
        ' shown. Fu follows the same rule.
        If IsNumeric(MatLS.Fy) Then
            txtLSFy.Text = MatLS.Fy
        Else
            txtLSFy.Text = MatLS.strFy
        End If
        If IsNumeric(MatLS.Fu) Then
            txtLSFu.Text = MatLS.Fu
        Else
            txtLSFu.Text = MatLS.strFu
        End If
    End Sub

    Private Sub cmbRSMatDatabase_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbRSMatDatabase.SelectedIndexChanged
        ifRP.PopulateMaterialGrades(cmbRSMatDatabase.Text, cmbRSMatGrade)
    End Sub

    'Grade change event updates Fy, Fu values in MatRS class structure
    Private Sub cmbRSMatGrade_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbRSMatGrade.SelectedIndexChanged
        ' No copy step here, so a right grade change leaves the left material as it is.
        MatRS = ifRP.FetchMaterialProperties(cmbRSMatDatabase.Text, cmbRSMatGrade.Text)
        If IsNumeric(MatRS.Fy) Then
            txtRSFy.Text = MatRS.Fy
        Else
            txtRSFy.Text = MatRS.strFy
        End If
        If IsNumeric(MatRS.Fu) Then
            txtRSFu.Text = MatRS.Fu
        Else
            txtRSFu.Text = MatRS.strFu
        End If
    End Sub

    Private Sub cmbFPMatDB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFPMatDB.SelectedIndexChanged
        ifRP.PopulateMaterialGrades(cmbFPMatDB.Text, cmbFPMatGrade)
    End Sub

    'Grade change event updates Fy, Fu values in MatFP class structure
    Private Sub cmbFPMatGrade_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFPMatGrade.SelectedIndexChanged
        MatFP = ifRP.FetchMaterialProperties(cmbFPMatDB.Text, cmbFPMatGrade.Text)
        If IsNumeric(MatFP.Fy) Then
            txtFPFy.Text = MatFP.Fy
        Else
            txtFPFy.Text = MatFP.strFy
        End If
        If IsNumeric(MatFP.Fu) Then
            txtFPFu.Text = MatFP.Fu
        Else
            txtFPFu.Text = MatFP.strFu
        End If
    End Sub

#End Region

#Region "Bolt Number of Columns Change Handlers"
    Private Sub nudFPLSNbr_ValueChanged(sender As Object, e As EventArgs) Handles nudFPLSNbr.ValueChanged
        ' A column count above 2 enables the left outer gauge box and the outer gauge labels that
        ' both sides share.
        If nudFPLSNbr.Value > 2 Then
            txtFPLSGaugeOuter.Enabled = True
            lblGaugeOuterRows.Enabled = True
            lblGaugeOuterRowsCol.Enabled = True
            lblGaugeOuterRowsUnit.Enabled = True
        Else
            txtFPLSGaugeOuter.Enabled = False
            ' The labels are shared, so they are turned off only when the right count is also 2 or
            ' less. For example, left 2 and right 3 disables only the left box and leaves the
            ' labels on.
            If nudFPRSNbr.Value <= 2 Then
                lblGaugeOuterRows.Enabled = False
                lblGaugeOuterRowsCol.Enabled = False
                lblGaugeOuterRowsUnit.Enabled = False
            End If
        End If
        ' Only the left handler passes on to FPLSDataChanged, with the original sender and event
        ' arguments.
        FPLSDataChanged(sender, e)
    End Sub

    Private Sub nudFPRSNbr_ValueChanged(sender As Object, e As EventArgs) Handles nudFPRSNbr.ValueChanged
        If nudFPRSNbr.Value > 2 Then
            ' While cbCopyFPLSBolts is checked, the right outer gauge box stays disabled even
            ' above two columns.
            If cbCopyFPLSBolts.Checked Then
                txtFPRSGaugeOuter.Enabled = False
            Else
                txtFPRSGaugeOuter.Enabled = True
            End If

            lblGaugeOuterRows.Enabled = True
            lblGaugeOuterRowsCol.Enabled = True
            lblGaugeOuterRowsUnit.Enabled = True
        Else
            txtFPRSGaugeOuter.Enabled = False
            ' Same shared-label rule as on the left: left 3 and right 1 keeps the labels enabled.
            If nudFPLSNbr.Value <= 2 Then
                lblGaugeOuterRows.Enabled = False
                lblGaugeOuterRowsCol.Enabled = False
                lblGaugeOuterRowsUnit.Enabled = False
            End If
        End If
    End Sub
#End Region

#Region "Web Plates LS & RS Material Grade Change Handlers"
    Private Sub cmbWPMatDB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbWPMatDB.SelectedIndexChanged
        ifRP.PopulateMaterialGrades(cmbWPMatDB.Text, cmbWPMatGrade)
    End Sub

    'Grade change event updates Fy, Fu values in MatWP class structure
    Private Sub cmbWPMatGrade_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbWPMatGrade.SelectedIndexChanged
        MatWP = ifRP.FetchMaterialProperties(cmbWPMatDB.Text, cmbWPMatGrade.Text)
        If IsNumeric(MatWP.Fy) Then
            txtWPFy.Text = MatWP.Fy
        Else
            txtWPFy.Text = MatWP.strFy
        End If
        If IsNumeric(MatWP.Fu) Then
            txtWPFu.Text = MatWP.Fu
        Else
            txtWPFu.Text = MatWP.strFu
        End If
    End Sub
#End Region

#Region "Plates Copy Values Change Handlers"
    ''' <summary>
    ''' One handler serves all three left outer plate boxes, so typing in any of them re-copies all
    ''' three to the right.
    ''' </summary>
    Private Sub txtOFPLSLength_TextChanged(sender As Object, e As EventArgs) Handles txtOFPLSLength.TextChanged, txtOFPLSWidth.TextChanged, txtOFPLSThickness.TextChanged
        CopyLeftOFPData()
    End Sub

    ''' <summary>
    ''' Same single handler for the three left inner plate boxes.
    ''' </summary>
    Private Sub txtIFPLSLength_TextChanged(sender As Object, e As EventArgs) Handles txtIFPLSLength.TextChanged, txtIFPLSWidth.TextChanged, txtIFPLSThickness.TextChanged
        CopyLeftIFPData()
    End Sub

    ''' <summary>
    ''' Same single handler for the three left web plate boxes. The web copy also runs when
    ''' cbWPCopyLS changes.
    ''' </summary>
    Private Sub txtWPLSLength_TextChanged(sender As Object, e As EventArgs) Handles txtWPLSLength.TextChanged, txtWPLSHeight.TextChanged, txtWPLSThickness.TextChanged
        CopyLeftWPData()
    End Sub

    Private Sub cbOFPCopyLS_CheckedChanged(sender As Object, e As EventArgs) Handles cbOFPCopyLS.CheckedChanged
        CopyLeftOFPData()
    End Sub

    Private Sub cbIFPCopyLS_CheckedChanged(sender As Object, e As EventArgs) Handles cbIFPCopyLS.CheckedChanged
        CopyLeftIFPData()
    End Sub

#End Region

#Region "FP & WP Selection Change Handlers"
    Private Sub cbConsiderOuterFlangePlates_CheckedChanged(sender As Object, e As EventArgs) Handles cbConsiderOuterFlangePlates.CheckedChanged
        If cbConsiderOuterFlangePlates.Checked = True Then
            ' Enabling keeps whatever text the boxes already hold. They are only cleared when
            ' disabled.
            TogglePlateControls(True, txtOFPLSLength, txtOFPLSWidth, txtOFPLSThickness)
            gbOFPLeftSection.Enabled = True
            gbOFPRightSection.Enabled = True
            cbOFPCopyLS.Enabled = True
            cmbFPMatDB.Enabled = True
            cmbFPMatGrade.Enabled = True
            gbFPMatProps.Enabled = True
        Else
            ' The checkbox is already unchecked when this runs, so IsConfigurationValid sees the
            ' new state and fails only if the other two plate types are also off.
            If IsConfigurationValid(cbConsiderInnerFlangePlates, cbConsiderOuterFlangePlates, cbConsiderWebPlates) Then
                ' Clearing the left boxes fires CopyLeftOFPData. That copy is skipped because
                ' outer plates are now unchecked, so the right outer boxes keep their last text.
                TogglePlateControls(False, txtOFPLSLength, txtOFPLSWidth, txtOFPLSThickness)
                gbOFPLeftSection.Enabled = False
                gbOFPRightSection.Enabled = False
                cbOFPCopyLS.Enabled = False
                ' Outer and inner flange plates share the material combos. These are disabled only
                ' when inner plates are off too; with inner still checked, they stay usable.
                If Not cbConsiderInnerFlangePlates.Checked Then
                    cmbFPMatDB.Enabled = False
                    cmbFPMatGrade.Enabled = False
                    gbFPMatProps.Enabled = False
                End If
            Else
                ' Setting Checked back to True re-enters this handler on the enabled branch, which
                ' re-enables the three left-side plate boxes and keeps their values.
                cbConsiderOuterFlangePlates.Checked = True
            End If
        End If
    End Sub

    Private Sub cbConsiderInnerFlangePlates_CheckedChanged(sender As Object, e As EventArgs) Handles cbConsiderInnerFlangePlates.CheckedChanged
        If cbConsiderInnerFlangePlates.Checked = True Then
            TogglePlateControls(True, txtIFPLSLength, txtIFPLSWidth, txtIFPLSThickness)
            gbIFPLeftSection.Enabled = True
            gbIFPRightSection.Enabled = True
            cbIFPCopyLS.Enabled = True
            cmbFPMatDB.Enabled = True
            cmbFPMatGrade.Enabled = True
            gbFPMatProps.Enabled = True
        Else
            If IsConfigurationValid(cbConsiderInnerFlangePlates, cbConsiderOuterFlangePlates, cbConsiderWebPlates) Then
                ' CopyLeftIFPData copies without checking cbConsiderInnerFlangePlates. So when
                ' cbIFPCopyLS is checked, clearing the left boxes here also blanks the right inner
                ' boxes.
                TogglePlateControls(False, txtIFPLSLength, txtIFPLSWidth, txtIFPLSThickness)
                gbIFPLeftSection.Enabled = False
                gbIFPRightSection.Enabled = False
                cbIFPCopyLS.Enabled = False
                If Not cbConsiderOuterFlangePlates.Checked Then
                    cmbFPMatDB.Enabled = False
                    cmbFPMatGrade.Enabled = False
                    gbFPMatProps.Enabled = False
                End If
            Else
                ' Re-checking re-enters this handler on the enabled branch, which re-enables the
                ' inner plate left-side boxes.
                cbConsiderInnerFlangePlates.Checked = True
            End If
        End If
    End Sub

    Private Sub cbConsiderWebPlates_CheckedChanged(sender As Object, e As EventArgs) Handles cbConsiderWebPlates.CheckedChanged
        If cbConsiderWebPlates.Checked = True Then
            TogglePlateControls(True, txtWPLSLength, txtWPLSHeight, txtWPLSThickness)
            gbWPLeftSection.Enabled = True
            gbWPRightSection.Enabled = True
            cbWPCopyLS.Enabled = True
            cbConsiderWPBothSides.Enabled = True
            cmbWPMatDB.Enabled = True
            cmbWPMatGrade.Enabled = True
        Else
            If IsConfigurationValid(cbConsiderInnerFlangePlates, cbConsiderOuterFlangePlates, cbConsiderWebPlates) Then
                ' CopyLeftWPData also ignores cbConsiderWebPlates. The cleared left boxes
                ' therefore blank the right web boxes whenever cbWPCopyLS is checked.
                TogglePlateControls(False, txtWPLSLength, txtWPLSHeight, txtWPLSThickness)
                gbWPLeftSection.Enabled = False
                gbWPRightSection.Enabled = False
                cbWPCopyLS.Enabled = False
                cbConsiderWPBothSides.Enabled = False
                ' Web plates have their own material combos, so they are disabled outright, with
                ' no shared-use test.
                cmbWPMatDB.Enabled = False
                cmbWPMatGrade.Enabled = False
            Else
                ' Re-checking re-enters this handler on the enabled branch, which re-enables the
                ' web plate left-side boxes.
                cbConsiderWebPlates.Checked = True
            End If
        End If
    End Sub

    Private Sub cbWPCopyLS_CheckedChanged(sender As Object, e As EventArgs) Handles cbWPCopyLS.CheckedChanged
        CopyLeftWPData()
    End Sub

    ''' <summary>
    ''' The test is a plain Or of all three, so the order in which callers pass the checkboxes has
    ''' no effect on the result.
    ''' </summary>
    Private Function IsConfigurationValid(ByVal CBOuterFlangePlates As System.Windows.Forms.CheckBox, ByVal CBInnerFlangePlates As System.Windows.Forms.CheckBox, ByVal CBWebPlates As System.Windows.Forms.CheckBox) As Boolean
        ''You Cannot Have the All the three checkboxes uncheked together
        If CBOuterFlangePlates.Checked Or CBInnerFlangePlates.Checked Or CBWebPlates.Checked Then
            Return True
        Else
            ' The warning is shown inside the check, so the user sees it before the calling
            ' handler turns its checkbox back on.
            MsgBox("Atleast one of the following shall be provided: " + vbNewLine + "1. Outer flange plates" + vbNewLine + "2. Inner flange plates" + vbNewLine + "3. Web plates", MsgBoxStyle.Critical)
            Return False
        End If
    End Function

    ''' <summary>
    ''' Text is cleared on disabling only. Clearing raises TextChanged, which in turn re-runs the
    ''' left-to-right copy for plates wired to it.
    ''' </summary>
    Private Sub TogglePlateControls(ByVal Toggle As Boolean, ByVal tbL As System.Windows.Forms.TextBox, ByVal tbW As System.Windows.Forms.TextBox, ByVal tbT As System.Windows.Forms.TextBox)
        ' Each box is cleared before it is disabled. When enabling, its text is left untouched.
        With tbL
            If Not Toggle Then .Clear()
            .Enabled = Toggle
        End With
        With tbW
            If Not Toggle Then .Clear()
            .Enabled = Toggle
        End With
        With tbT
            If Not Toggle Then .Clear()
            .Enabled = Toggle
        End With
    End Sub

#End Region

#Region "Fetch data from Access Database Methods"

    Private Sub FetchSectionDatabases(ByVal SecDatabaseCB As System.Windows.Forms.ComboBox)
        With SecDatabaseCB
            ' Clearing and then setting SelectedIndex 0 moves the selection to the first entry and
            ' raises SelectedIndexChanged, which drives the type and profile cascade.
            .Items.Clear()
            .Items.Add("European")
            .Items.Add("American")
            .Items.Add("British")
            .SelectedIndex = 0
        End With
    End Sub

    Private Sub FetchSectionTypes(ByVal SecTypeCB As System.Windows.Forms.ComboBox, ByVal SecDatabaseCB As System.Windows.Forms.ComboBox)

        With SecTypeCB

            .Items.Clear()
            ' The branches compare the selected database text. The Else branch adds a placeholder
            ' entry, so SelectedIndex 0 below always has an item to select.
            If SecDatabaseCB.SelectedItem = "Indian" Then

                .Items.Add("LB Sections")
                .Items.Add("JB Sections")
                .Items.Add("MB Sections")
                .Items.Add("HB Sections")
                .Items.Add("WB Sections")

            ElseIf SecDatabaseCB.SelectedItem = "European" Then

                .Items.Add("HD Sections")
                .Items.Add("HE Sections")
                .Items.Add("HL Sections")
                .Items.Add("HP Sections")
                .Items.Add("IPE Sections")
                .Items.Add("IPN Sections")

            ElseIf SecDatabaseCB.SelectedItem = "American" Then

                .Items.Add("W Sections")
                .Items.Add("HP Sections")

            ElseIf SecDatabaseCB.SelectedItem = "British" Then

                .Items.Add("UB Sections")
                .Items.Add("UC Sections")

            ElseIf SecDatabaseCB.SelectedItem = "Russian" Then

                .Items.Add("K Sections")
                .Items.Add("SH Setions")

            ElseIf SecDatabaseCB.SelectedItem = "Chinese" Then

                .Items.Add("I Sections")
                .Items.Add("H Sections")

            Else

                .Items.Add("Adding Items")

            End If

            ' Selecting the first type raises the type handler, which asks ifRP for that type's
            ' profiles.
            .SelectedIndex = 0

        End With

    End Sub

    Private Sub FetchMaterialDatabases(ByVal targetComboBox As System.Windows.Forms.ComboBox)
        With targetComboBox
            ' Every material database combo gets the same list and starts on its first entry,
            ' which raises the handler that fills its grades.
            .Items.Clear()
            .Items.Add("IS800-2007")
            .Items.Add("IS2062")
            .Items.Add("EN10025-2-T7")
            .Items.Add("EN10025-2-T8")
            .Items.Add("EN10025-3")
            .Items.Add("EN10025-4")
            .Items.Add("EN10025-5")
            .Items.Add("GBT1591-1994")
            .Items.Add("GBT1591-2008")
            .Items.Add("ASTM")
            .SelectedIndex = 0
        End With
    End Sub

    Private Sub FetchBoltDia(ByVal targetComboBox As System.Windows.Forms.ComboBox)
        With targetComboBox
            .Items.Clear()
            ' Diameters are listed smallest first. With 20 entries, the index 5 that
            ' DefaultInformation uses on cmbFPLSBoltDia is in range and picks the sixth entry.
            .Items.Add("M3")
            .Items.Add("M3.5")
            .Items.Add("M4")
            .Items.Add("M5")
            .Items.Add("M6")
            .Items.Add("M7")
            .Items.Add("M8")
            .Items.Add("M10")
            .Items.Add("M12")
            .Items.Add("M14")
            .Items.Add("M16")
            .Items.Add("M18")
            .Items.Add("M20")
            .Items.Add("M22")
            .Items.Add("M24")
            .Items.Add("M27")
            .Items.Add("M30")
            .Items.Add("M33")
            .Items.Add("M36")
            .Items.Add("M39")
            .SelectedIndex = 0
        End With
    End Sub

    Private Sub FetchShearPlane(ByVal targetComboBox As System.Windows.Forms.ComboBox)
        With targetComboBox
            .Items.Clear()
            .Items.Add("Yes")
            .Items.Add("No")
            .SelectedIndex = 0
        End With
    End Sub

    Private Sub FetchCounterSunk(ByVal targetComboBox As System.Windows.Forms.ComboBox)
        With targetComboBox
            .Items.Clear()
            .Items.Add("Yes")
            .Items.Add("No")
            ' Index 1 starts countersinking on No. This matches the No that DefaultInformation
            ' assigns by item text.
            .SelectedIndex = 1
        End With
    End Sub

    Private Sub FetchBoltMaterialDB(ByVal targetComboBox As System.Windows.Forms.ComboBox)
        With targetComboBox
            .Items.Clear()
            .Items.Add("AISC360-05")
            .Items.Add("AISC360-10")
            .Items.Add("AISC360-16")
            ' Index 1 starts the bolt material list on its second entry, not its first.
            .SelectedIndex = 1
        End With
    End Sub

    Private Sub DefaultInformation()

        ' The indexes assume the lists are already filled. An index past the end of a combo's
        ' items throws ArgumentOutOfRangeException, so the other indexed combos need enough items
        ' too.
        cmbFPLSBoltDia.SelectedIndex = 5
        cmbFPBoltGrade.SelectedIndex = 5
        ' Selecting by text only changes the selection when that exact text is in the list. Here
        ' it matches the Yes and No entries that the Fetch methods add.
        cmbFPLSCounterSunk.SelectedItem = "No"
        cmbFPLSShearPlane.SelectedItem = "Yes"
        cmbMatGradeBasePlate.SelectedIndex = 1
        cmbConcGrade.SelectedIndex = 3
        ' The remaining values are written as text, so they reach any TextChanged handlers on
        ' these boxes as plain strings.
        txtBasePlateThick.Text = "12"
        txtFrictionCoeff.Text = "0.20"
        txtFcEd.Text = "100.0"
        txtFtEd.Text = "100.0"
        txtFvEd.Text = "100.0"
        txtE1.Text = "50.0"
        txtE2.Text = "50.0"
        txtP1.Text = "80.0"
        txtP2.Text = "80.0"

    End Sub

    Private Sub SetDefaultSettings()

        ' Setting Checked to True raises CheckedChanged only if the box was unchecked. So the copy
        ' and enable handlers run here only for boxes that start unchecked.
        cbCopyLeftMember.Checked = True
        cbCopyLeftMaterial.Checked = True

        ' The plate boxes are checked before their copy boxes. CopyLeftOFPData copies only while
        ' cbConsiderOuterFlangePlates is checked, so this order lets the outer copy take effect.
        cbConsiderOuterFlangePlates.Checked = True
        cbConsiderInnerFlangePlates.Checked = True
        cbOFPCopyLS.Checked = True
        cbIFPCopyLS.Checked = True

        cbConsiderWebPlates.Checked = True
        cbConsiderWPBothSides.Checked = True
        cbWPCopyLS.Checked = True

        ' Ticking cbCopyFPLSBolts also re-runs both column-count handlers through its
        ' CheckedChanged handler.
        cbCopyFPLSBolts.Checked = True
        cbCopyWPLSBolts.Checked = True
    End Sub

    Private Sub CopyLeftMemberData()

        If cbCopyLeftMember.Checked Then
            cmbRSSecDatabase.Enabled = False
            cmbRSSecType.Enabled = False
            cmbRSSecProfiles.Enabled = False
            ' The copy goes database, then type, then profile. Each assignment fires the
            ' right-side handler that refills the next list, so the next item can be looked up
            ' there.
            cmbRSSecDatabase.SelectedItem = cmbLSSecDatabase.SelectedItem
            cmbRSSecType.SelectedItem = cmbLSSecType.SelectedItem
            cmbRSSecProfiles.SelectedItem = cmbLSSecProfiles.SelectedItem
        Else
            cmbRSSecDatabase.Enabled = True
            cmbRSSecType.Enabled = True
            cmbRSSecProfiles.Enabled = True
            ' With an absent selection, this comparison with the empty string is true. A right
            ' list that was never filled then gets the section databases and selects the first
            ' one.
            If cmbRSSecDatabase.SelectedItem = "" Then
                FetchSectionDatabases(cmbRSSecDatabase)
            End If
        End If

    End Sub

    Private Sub CopyLeftMaterialData()

        If cbCopyLeftMaterial.Checked Then
            cmbRSMatDatabase.Enabled = False
            cmbRSMatGrade.Enabled = False
            ' Database before grade, because changing the right database refills the right grade
            ' list, which must happen before the grade is matched.
            cmbRSMatDatabase.SelectedItem = cmbLSMatDatabase.SelectedItem
            cmbRSMatGrade.SelectedItem = cmbLSMatGrade.SelectedItem
        Else
            cmbRSMatDatabase.Enabled = True
            cmbRSMatGrade.Enabled = True
            ' Same empty-selection rule: an unfilled right material list is filled and starts on
            ' its first database.
            If cmbRSMatDatabase.SelectedItem = "" Then
                FetchMaterialDatabases(cmbRSMatDatabase)
            End If
        End If
    End Sub

    Private Sub CopyLeftOFPData()

        If cbOFPCopyLS.Checked Then
            txtOFPRSLength.Enabled = False
            txtOFPRSWidth.Enabled = False
            txtOFPRSThickness.Enabled = False

            ' Unlike the inner and web copies, the outer copy also needs
            ' cbConsiderOuterFlangePlates checked. While that is off, the right boxes are disabled
            ' but keep their last text.
            If cbConsiderOuterFlangePlates.Checked Then
                txtOFPRSLength.Text = txtOFPLSLength.Text
                txtOFPRSWidth.Text = txtOFPLSWidth.Text
                txtOFPRSThickness.Text = txtOFPLSThickness.Text
            End If
        Else
            ' Turning the copy off clears the right boxes before enabling them, so mirrored values
            ' do not stay behind as right-side input.
            txtOFPRSLength.Clear()
            txtOFPRSLength.Enabled = True
            txtOFPRSWidth.Clear()
            txtOFPRSWidth.Enabled = True
            txtOFPRSThickness.Clear()
            txtOFPRSThickness.Enabled = True

        End If

    End Sub

    Private Sub CopyLeftIFPData()

        If cbIFPCopyLS.Checked Then
            txtIFPRSLength.Enabled = False
            txtIFPRSWidth.Enabled = False
            txtIFPRSThickness.Enabled = False

            ' Copied text follows each left box exactly, including an empty string after a left
            ' box is cleared.
            txtIFPRSLength.Text = txtIFPLSLength.Text
            txtIFPRSWidth.Text = txtIFPLSWidth.Text
            txtIFPRSThickness.Text = txtIFPLSThickness.Text
        Else
            txtIFPRSLength.Clear()
            txtIFPRSLength.Enabled = True
            txtIFPRSWidth.Clear()
            txtIFPRSWidth.Enabled = True
            txtIFPRSThickness.Clear()
            txtIFPRSThickness.Enabled = True
        End If

    End Sub

    Private Sub CopyLeftWPData()
        If cbWPCopyLS.Checked Then
            txtWPRSLength.Enabled = False
            txtWPRSHeight.Enabled = False
            txtWPRSThickness.Enabled = False

            ' Web plate dimensions are copied box for box, as length, height and thickness, with
            ' the same empty-text behaviour as the inner plates.
            txtWPRSLength.Text = txtWPLSLength.Text
            txtWPRSHeight.Text = txtWPLSHeight.Text
            txtWPRSThickness.Text = txtWPLSThickness.Text
        Else
            txtWPRSLength.Clear()
            txtWPRSLength.Enabled = True
            txtWPRSHeight.Clear()
            txtWPRSHeight.Enabled = True
            txtWPRSThickness.Clear()
            txtWPRSThickness.Enabled = True
        End If
    End Sub

#End Region

End Class
