' Keeps the RS bolt inputs for the FP and WP groups in step with the LS inputs, limits and checks
' what can be typed in the dimension boxes, and loads bolt grades and strengths as selections
' change. An LS edit raises FPLSDataChanged or WPLSDataChanged, and while the copy box is checked
' these call CopyLeftFPBoltsData or CopyLeftWPBoltsData, which lock the RS controls and copy the
' LS values into them. Picking a database refills that side's grade list, and picking a grade
' stores the bolt properties in BoltFPLS, BoltFPRS, BoltWPLS or BoltWPRS and shows Fnv and Fnt.
' The Units region converts txtLSOverallDepth between length units, and LoadInputUnits and
' LoadOutputUnits must run before the test button, since both conversions look up the combos'
' SelectedIndex.
Partial Public Class frmSplice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Source value for both unit conversions; it is parsed with CDbl each time, so text that is
    ''' not numeric makes the conversion throw.
    ''' </summary>
    Friend WithEvents txtLSOverallDepth As TextBox
    Friend WithEvents cmbFPLSShearPlane As ComboBox
    Friend WithEvents cmbFPLSCounterSunk As ComboBox
    Friend WithEvents cmbFPLSBoltDia As ComboBox
    Friend WithEvents nudFPLSNbc As NumericUpDown

    Friend WithEvents cbCopyWPLSBolts As CheckBox
    ''' <summary>
    ''' Both unit combos list the LengthUnit names in enum order, and the selected position is the
    ''' key passed to UnitsCoverter.FetchLengthConversionData.
    ''' </summary>
    Friend WithEvents cmbInputUnits As ComboBox
    Friend WithEvents cmbOutputUnits As ComboBox
    Friend WithEvents txtInputValue As TextBox

    ''' <summary>
    ''' Checked, every RS control is locked, including Fnv and Fnt, which are not copied here
    ''' because the RS grade handler fills them. Unchecked, the RS controls are unlocked and
    ''' refilled from scratch, and a default is supplied only where a value is missing.
    ''' </summary>
    Private Sub CopyLeftFPBoltsData()
        If cbCopyFPLSBolts.Checked Then
            cmbFPRSBoltDia.Enabled = False
            nudFPRSNbr.Enabled = False
            nudFPRSNbc.Enabled = False

            cmbFPRSCounterSunk.Enabled = False
            cmbFPRSShearPlane.Enabled = False

            txtFPRSEdgeDistance.Enabled = False
            txtFPRSEndDistance.Enabled = False
            txtFPRSGaugeInner.Enabled = False
            txtFPRSGaugeOuter.Enabled = False
            txtFPRSPitch.Enabled = False

            cmbFPRSBoltDB.Enabled = False
            cmbFPRSBoltGrade.Enabled = False

            txtFPRSFnv.Enabled = False
            txtFPRSFnt.Enabled = False

            cmbFPRSBoltDia.SelectedItem = cmbFPLSBoltDia.SelectedItem
            ' The row count is copied before the outer gauge check below, so that check sees the
            ' copied count.
            nudFPRSNbr.Value = nudFPLSNbr.Value
            nudFPRSNbc.Value = nudFPLSNbc.Value
            cmbFPRSCounterSunk.SelectedItem = cmbFPLSCounterSunk.SelectedItem
            cmbFPRSShearPlane.SelectedItem = cmbFPLSShearPlane.SelectedItem


            txtFPRSEdgeDistance.Text = txtFPLSEdgeDistance.Text
            txtFPRSEndDistance.Text = txtFPLSEndDistance.Text
            txtFPRSGaugeInner.Text = txtFPLSGaugeInner.Text
            ' The outer gauge is copied only with more than two rows: at 4 rows it is copied, at 2
            ' the RS box keeps its old text.
            If nudFPRSNbr.Value > 2 Then txtFPRSGaugeOuter.Text = txtFPLSGaugeOuter.Text
            txtFPRSPitch.Text = txtFPLSPitch.Text

            ' The database is set before the grade because its SelectedIndexChanged handler calls
            ' PopulateBoltsGrades for the RS grade combo.
            cmbFPRSBoltDB.SelectedItem = cmbFPLSBoltDB.SelectedItem
            cmbFPRSBoltGrade.SelectedItem = cmbFPLSBoltGrade.SelectedItem


        Else
            cmbFPRSBoltDia.Enabled = True
            ' In a late-bound comparison a missing selection (Nothing) equals "", so the lists are
            ' refetched only when nothing is selected.
            If cmbFPRSBoltDia.SelectedItem = "" Then FetchBoltDia(cmbFPRSBoltDia)
            ' Counts of 0 are raised to 2, and counts the user already set are kept.
            If nudFPRSNbr.Value = 0 Then nudFPRSNbr.Value = 2
            nudFPRSNbr.Enabled = True
            If nudFPRSNbc.Value = 0 Then nudFPRSNbc.Value = 2
            nudFPRSNbc.Enabled = True

            cmbFPRSCounterSunk.Enabled = True
            If cmbFPRSCounterSunk.SelectedItem = "" Then FetchCounterSunk(cmbFPRSCounterSunk)
            cmbFPRSShearPlane.Enabled = True
            If cmbFPRSShearPlane.SelectedItem = "" Then FetchShearPlane(cmbFPRSShearPlane)

            ' The distance and gauge boxes are always cleared when copying stops, so the right
            ' side is typed in afresh rather than keeping the copied values.
            txtFPRSEdgeDistance.Clear()
            txtFPRSEdgeDistance.Enabled = True
            txtFPRSEndDistance.Clear()
            txtFPRSEndDistance.Enabled = True
            txtFPRSGaugeInner.Clear()
            txtFPRSGaugeInner.Enabled = True

            txtFPRSGaugeOuter.Clear()
            ' The outer gauge stays locked unless there are more than two rows, e.g. 3 rows unlock
            ' it and 2 keep it locked and empty.
            If nudFPRSNbr.Value > 2 Then txtFPRSGaugeOuter.Enabled = True Else txtFPRSGaugeOuter.Enabled = False

            txtFPRSPitch.Clear()
            txtFPRSPitch.Enabled = True

            cmbFPRSBoltDB.Enabled = True
            If cmbFPRSBoltDB.SelectedItem = "" Then FetchBoltMaterialDB(cmbFPRSBoltDB)
            cmbFPRSBoltGrade.Enabled = True
            ' Grades are loaded from whatever RS database text is present at this point, which may
            ' have just been set by FetchBoltMaterialDB above.
            If cmbFPRSBoltGrade.SelectedItem = "" Then ifRP.PopulateBoltsGrades(cmbFPRSBoltDB.Text, cmbFPRSBoltGrade)
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the FP version, except that the bolt diameter is copied through Text and the
    ''' outer gauge box is not touched in either branch.
    ''' </summary>
    Private Sub CopyLeftWPBoltsData()
        If cbCopyWPLSBolts.Checked Then
            cmbWPRSBoltDia.Enabled = False
            nudWPRSNbr.Enabled = False
            nudWPRSNbc.Enabled = False

            cmbWPRSCounterSunk.Enabled = False
            cmbWPRSShearPlane.Enabled = False

            txtWPRSEdgeDistance.Enabled = False
            txtWPRSEndDistance.Enabled = False
            txtWPRSGaugeInner.Enabled = False
            txtWPRSPitch.Enabled = False

            cmbWPRSBoltDB.Enabled = False
            cmbWPRSBoltGrade.Enabled = False

            txtWPRSFnv.Enabled = False
            txtWPRSFnt.Enabled = False

            cmbWPRSBoltDia.Text = cmbWPLSBoltDia.Text
            nudWPRSNbr.Value = nudWPLSNbr.Value
            nudWPRSNbc.Value = nudWPLSNbc.Value
            cmbWPRSCounterSunk.SelectedItem = cmbWPLSCounterSunk.SelectedItem
            cmbWPRSShearPlane.SelectedItem = cmbWPLSShearPlane.SelectedItem

            txtWPRSEdgeDistance.Text = txtWPLSEdgeDistance.Text
            txtWPRSEndDistance.Text = txtWPLSEndDistance.Text
            txtWPRSGaugeInner.Text = txtWPLSGaugeInner.Text
            txtWPRSPitch.Text = txtWPLSPitch.Text

            cmbWPRSBoltDB.SelectedItem = cmbWPLSBoltDB.SelectedItem
            cmbWPRSBoltGrade.SelectedItem = cmbWPLSBoltGrade.SelectedItem
        Else
            cmbWPRSBoltDia.Enabled = True
            If cmbWPRSBoltDia.SelectedItem = "" Then FetchBoltDia(cmbWPRSBoltDia)
            If nudWPRSNbr.Value = 0 Then nudWPRSNbr.Value = 2
            nudWPRSNbr.Enabled = True
            If nudWPRSNbc.Value = 0 Then nudWPRSNbc.Value = 2
            nudWPRSNbc.Enabled = True

            cmbWPRSCounterSunk.Enabled = True
            If cmbWPRSCounterSunk.SelectedItem = "" Then FetchCounterSunk(cmbWPRSCounterSunk)
            cmbWPRSShearPlane.Enabled = True
            If cmbWPRSShearPlane.SelectedItem = "" Then FetchShearPlane(cmbWPRSShearPlane)

            txtWPRSEdgeDistance.Clear()
            txtWPRSEdgeDistance.Enabled = True
            txtWPRSEndDistance.Clear()
            txtWPRSEndDistance.Enabled = True
            txtWPRSGaugeInner.Clear()
            txtWPRSGaugeInner.Enabled = True
            txtWPRSPitch.Clear()
            txtWPRSPitch.Enabled = True

            cmbWPRSBoltDB.Enabled = True
            If cmbWPRSBoltDB.SelectedItem = "" Then FetchBoltMaterialDB(cmbWPRSBoltDB)
            cmbWPRSBoltGrade.Enabled = True
            If cmbWPRSBoltGrade.SelectedItem = "" Then ifRP.PopulateBoltsGrades(cmbWPRSBoltDB.Text, cmbWPRSBoltGrade)
        End If
    End Sub

    Private Sub HandleKeyPress(sender As Object, e As KeyPressEventArgs) Handles _
        txtWPLSLength.KeyPress, txtWPLSHeight.KeyPress, txtWPLSThickness.KeyPress,
        txtOFPLSWidth.KeyPress, txtOFPLSThickness.KeyPress,
        txtOFPRSLength.KeyPress, txtOFPRSWidth.KeyPress, txtOFPRSThickness.KeyPress,
        txtIFPRSLength.KeyPress, txtIFPRSWidth.KeyPress, txtIFPRSThickness.KeyPress,
        txtIFPLSLength.KeyPress, txtIFPLSWidth.KeyPress, txtIFPLSThickness.KeyPress,
        txtWPRSLength.KeyPress, txtWPRSHeight.KeyPress, txtWPRSThickness.KeyPress,
        txtOFPLSLength.KeyPress,
        txtInputValue.KeyPress, txtOutputValue.KeyPress

        ' Only digits, a single decimal point and backspace get through; a second "." is swallowed
        ' once the text already has one, e.g. "12.5" cannot become "12.5.".
        If Not (Char.IsDigit(e.KeyChar) Or (e.KeyChar = "." And Not sender.Text.Contains(".")) Or e.KeyChar = ControlChars.Back) Then e.Handled = True
    End Sub

    Private Sub SelectAllOnEnter(sender As Object, e As EventArgs) Handles _
         txtWPLSLength.Enter, txtWPLSHeight.Enter, txtWPLSThickness.Enter,
        txtOFPLSWidth.Enter, txtOFPLSThickness.Enter,
        txtOFPRSLength.Enter, txtOFPRSWidth.Enter, txtOFPRSThickness.Enter,
        txtIFPRSLength.Enter, txtIFPRSWidth.Enter, txtIFPRSThickness.Enter,
        txtIFPLSLength.Enter, txtIFPLSWidth.Enter, txtIFPLSThickness.Enter,
        txtWPRSLength.Enter, txtWPRSHeight.Enter, txtWPRSThickness.Enter,
        txtOFPLSLength.Enter,
        txtFPRSEdgeDistance.Enter, txtFPRSPitch.Enter, txtFPRSGaugeInner.Enter, txtFPRSGaugeOuter.Enter, txtFPRSEndDistance.Enter,
        txtFPLSGaugeOuter.Enter, txtFPLSPitch.Enter, txtFPLSGaugeInner.Enter, txtFPLSEndDistance.Enter, txtFPLSEdgeDistance.Enter,
        txtWPLSPitch.Enter, txtWPLSGaugeOuter.Enter, txtWPLSGaugeInner.Enter, txtWPLSEndDistance.Enter, txtWPLSEdgeDistance.Enter,
        txtWPRSPitch.Enter, txtWPRSEdgeDistance.Enter, txtWPRSGaugeInner.Enter, txtWPRSGaugeOuter.Enter, txtWPRSEndDistance.Enter,
        txtOutputValue.Enter
        ' The whole value is selected on entry, so typing replaces it instead of appending.
        sender.SelectAll()

    End Sub

    Private Sub ValidateOnLeave(sender As Object, e As EventArgs) Handles _
         txtWPLSLength.Leave, txtWPLSHeight.Leave, txtWPLSThickness.Leave,
        txtOFPLSWidth.Leave, txtOFPLSThickness.Leave,
        txtOFPRSLength.Leave, txtOFPRSWidth.Leave, txtOFPRSThickness.Leave,
        txtIFPRSLength.Leave, txtIFPRSWidth.Leave, txtIFPRSThickness.Leave,
        txtIFPLSLength.Leave, txtIFPLSWidth.Leave, txtIFPLSThickness.Leave,
        txtWPRSLength.Leave, txtWPRSHeight.Leave, txtWPRSThickness.Leave,
        txtOFPLSLength.Leave
        If sender.Text = "" Or sender.text = "." Then
            MsgBox("Please provide valid input. Input shall not be empty or zero.")
            ' Focus is sent back so the user stays on the box until it holds a value.
            sender.Focus()

        ElseIf Convert.ToDouble(sender.text) = 0 Then
            MsgBox("Please provide valid input. Input shall not be empty or zero.")
            sender.Focus()
        End If
    End Sub

    ''' <summary>
    ''' First step of the chain: the database choice refills the grades, and a grade change then
    ''' runs FetchFPLSBoltData.
    ''' </summary>
    Private Sub PopulateFPLSBoltGrades() Handles cmbFPLSBoltDB.SelectedIndexChanged
        ifRP.PopulateBoltsGrades(cmbFPLSBoltDB.Text, cmbFPLSBoltGrade)
    End Sub
    Private Sub FetchFPLSBoltData() Handles _
        cmbFPLSBoltGrade.SelectedIndexChanged

        ' The looked-up properties are kept in BoltFPLS as well as shown, so later code can use
        ' them without reading the text boxes.
        BoltFPLS = ifRP.FetchBoltsProperties(cmbFPLSBoltDB.Text, cmbFPLSBoltGrade.Text)
        txtFPLSFnv.Text = BoltFPLS.Fnv.ToString()
        txtFPLSFnt.Text = BoltFPLS.Fnt.ToString()

    End Sub

    Private Sub FetchFPRSBoltData() Handles _
        cmbFPRSBoltGrade.SelectedIndexChanged

        BoltFPRS = ifRP.FetchBoltsProperties(cmbFPRSBoltDB.Text, cmbFPRSBoltGrade.Text)
        txtFPRSFnv.Text = BoltFPRS.Fnv.ToString()
        txtFPRSFnt.Text = BoltFPRS.Fnt.ToString()

    End Sub


    Private Sub PopulateFPRSBoltGrades() Handles cmbFPRSBoltDB.SelectedIndexChanged
        ifRP.PopulateBoltsGrades(cmbFPRSBoltDB.Text, cmbFPRSBoltGrade)
    End Sub

    Private Sub PopulateWPLSBoltGrades() Handles cmbWPLSBoltDB.SelectedIndexChanged
        ifRP.PopulateBoltsGrades(cmbWPLSBoltDB.Text, cmbWPLSBoltGrade)
    End Sub

    Private Sub FetchWPLSBoltData() Handles cmbWPLSBoltGrade.SelectedIndexChanged
        BoltWPLS = ifRP.FetchBoltsProperties(cmbWPLSBoltDB.Text, cmbWPLSBoltGrade.Text)
        txtWPLSFnv.Text = BoltWPLS.Fnv.ToString
        txtWPLSFnt.Text = BoltWPLS.Fnt.ToString

    End Sub

    ''' <summary>
    ''' Fills the RS web strength boxes, which stay read-only while copying is on, because
    ''' CopyLeftWPBoltsData locks them.
    ''' </summary>
    Private Sub FetchWPRSBoltData() Handles cmbWPRSBoltGrade.SelectedIndexChanged
        BoltWPRS = ifRP.FetchBoltsProperties(cmbWPRSBoltDB.Text, cmbWPRSBoltGrade.Text)
        txtWPRSFnv.Text = BoltWPRS.Fnv.ToString
        txtWPRSFnt.Text = BoltWPRS.Fnt.ToString

    End Sub

    Private Sub PopulateWPRSBoltGrades() Handles cmbWPRSBoltDB.SelectedIndexChanged
        ifRP.PopulateBoltsGrades(cmbWPRSBoltDB.Text, cmbWPRSBoltGrade)

    End Sub

    ''' <summary>
    ''' Pushes each listed left change to the right side while the copy box is checked; unchecked,
    ''' the right side keeps what was typed there.
    ''' </summary>
    Private Sub FPLSDataChanged(sender As Object, e As EventArgs) Handles cmbFPLSShearPlane.SelectedIndexChanged, cmbFPLSCounterSunk.SelectedIndexChanged, _
        cmbFPLSBoltDia.SelectedIndexChanged, nudFPLSNbc.ValueChanged, txtFPLSEdgeDistance.TextChanged, txtFPLSEndDistance.TextChanged, _
        txtFPLSGaugeInner.TextChanged, txtFPLSGaugeOuter.TextChanged, txtFPLSPitch.TextChanged, cmbFPLSBoltGrade.SelectedIndexChanged, cmbFPLSBoltDB.SelectedIndexChanged

        If cbCopyFPLSBolts.Checked Then CopyLeftFPBoltsData()
    End Sub

    ''' <summary>
    ''' nudWPLSNbr is among the triggers here, so a change in the row count is copied as well.
    ''' </summary>
    Private Sub WPLSDataChanged(sender As Object, e As EventArgs) Handles txtWPLSPitch.TextChanged, txtWPLSGaugeInner.TextChanged, cmbWPLSBoltDia.SelectedIndexChanged, _
        txtWPLSEndDistance.TextChanged, txtWPLSEdgeDistance.TextChanged, cmbWPLSCounterSunk.SelectedIndexChanged, cmbWPLSShearPlane.SelectedIndexChanged, _
        nudWPLSNbr.ValueChanged, nudWPLSNbc.ValueChanged, cmbWPLSBoltGrade.SelectedIndexChanged, cmbWPLSBoltDB.SelectedIndexChanged

        If cbCopyWPLSBolts.Checked Then CopyLeftWPBoltsData()
    End Sub

#Region "Units"
    ''' <summary>
    ''' The input string is built before the converted output, and both read the same depth text.
    ''' </summary>
    Private Sub btnUnitConversionTest_Click(sender As Object, e As EventArgs) Handles btnUnitConversionTest.Click
        FetchInputValue()
        FetchOutputValue()
    End Sub

    Private Sub LoadInputUnits()
        With cmbInputUnits
            .Items.Clear()
            ' Replaces any earlier items, so calling this again does not add the names twice.
            .Items.AddRange([Enum].GetNames(GetType(DataStructures.LengthUnit)))
            ' Selecting index 0 makes sure a valid key is available before any conversion lookup.
            .SelectedIndex = 0
        End With
    End Sub

    Private Sub FetchInputValue()
        With cmbInputUnits
            ' No conversion happens here: the raw depth is shown with two decimals and the label
            ' of the input unit, e.g. "1234.5" becomes "1,234.50" followed by that label, with the
            ' group separator depending on the culture.
            txtInputValue.Text = Format(CDbl(txtLSOverallDepth.Text), "N2") + " " + UnitsCoverter.FetchLengthConversionData(.SelectedIndex).uLength
        End With
    End Sub

    Private Sub LoadOutputUnits()
        With cmbOutputUnits
            .Items.Clear()
            .Items.AddRange([Enum].GetNames(GetType(DataStructures.LengthUnit)))
            .SelectedIndex = 0
        End With

    End Sub

    Private Sub FetchOutputValue()
        Dim inputDepth As Double
        Dim ufInputLength As Double
        Dim resultDepth As Double
        Dim uLength As String
        Dim ufLength As Double
        ' The label and factor come from the same lookup, so they always match the selected output
        ' unit.
        With UnitsCoverter.FetchLengthConversionData(cmbOutputUnits.SelectedIndex)
            uLength = .uLength
            ufLength = .ufLength
        End With
        ufInputLength = UnitsCoverter.FetchLengthConversionData(cmbInputUnits.SelectedIndex).ufLength
        inputDepth = CDbl(txtLSOverallDepth.Text)
        ' The depth is divided by the input factor and multiplied by the output factor, e.g. 300
        ' with factors 1000 and 1 gives 0.3, shown as "0.30". An input factor of 0 yields Infinity
        ' rather than an exception, because the values are Double.
        resultDepth = inputDepth / ufInputLength * ufLength
        txtOutputValue.Text = Format(resultDepth, "N2") + " " + uLength
    End Sub

#End Region

End Class
