''' <summary>
''' Supplies unit labels and multiplication factors that turn values in millimeters and newtons into
''' a chosen display unit. Each lookup builds a fresh conversion record by switching on an enum. One
''' lookup covers a combined force and length system, while two others cover length or force alone
''' and round their factor. Every factor is output units per base unit, so a caller multiplies a
''' stored value by it. All factors derive from a few constants, and no state is kept between calls.
''' </summary>
Public Class UnitsCoverter

#Region " Fields "

    ''' <summary>
    ''' Standard gravity, the newtons in one kilogram-force, so dividing by g turns newtons into
    ''' kilograms: 9.80665 N becomes 1 kg.
    ''' </summary>
    Const g As Double = 9.80665
    ''' <summary>
    ''' Combined with mmPerInch this gives 12 × 25.4 = 304.8 mm per foot.
    ''' </summary>
    Const inPerFt As Integer = 12
    ''' <summary>
    ''' These are Single, so expressions such as 1 / mmPerInch are evaluated in Single and the
    ''' factor carries about seven significant digits.
    ''' </summary>
    Const mmPerInch As Single = 25.4F
    Const mmPerCm As Single = 10.0F
    Const mmPerM As Single = 1000.0F
    ''' <summary>
    ''' Pounds-force per newton: 100 N gives about 22.48 lb, and dividing by 1000 gives the kip
    ''' factor.
    ''' </summary>
    Const lbPerN As Single = 0.22480895F

    ''' <summary>
    ''' Labels copied into the uLength field of each conversion record.
    ''' </summary>
    Private Structure LengthUnits
        Public Const millimeter As String = "mm"
        Public Const centimeter As String = "cm"
        Public Const inch As String = "in"
        Public Const foot As String = "ft"
        Public Const meter As String = "m"
    End Structure

    ''' <summary>
    ''' Labels copied into the uForce field of each conversion record.
    ''' </summary>
    Private Structure ForceUnits
        Public Const kilogram As String = "kg"
        Public Const newton As String = "N"
        Public Const kilonewton As String = "kN"
        Public Const pound As String = "lb"
        Public Const kilopound As String = "kip"
    End Structure

    ''' <summary>
    ''' Decimal places kept by the shared length and force lookups; FetchUnitsConversionData applies
    ''' no rounding. Ten keep seven significant digits of the smallest factor, kip's 0.000224809.
    ''' </summary>
    Const precision As Integer = 10

#End Region

    ''' <summary>
    ''' ufLength multiplies millimeters and ufForce multiplies newtons into the chosen system's
    ''' units. An enum value with no matching Case leaves the record's fields at their defaults.
    ''' </summary>
    Private Function FetchUnitsConversionData(ByVal USystem As DataStructures.UnitSystem) As DataStructures.UnitsConversionData
        Dim dData As New DataStructures.UnitsConversionData
        With dData
            ' Cases are grouped by force unit in five regions; within each region the five length
            ' cases repeat the same length factors.
            Select Case USystem

#Region " Kgf System "

                Case DataStructures.UnitSystem.KilogramMillimeterSecond
                    '"Millimeter-Kilogram (mm-kg)"
                    .uLength = LengthUnits.millimeter
                    .uForce = ForceUnits.kilogram
                    ' Millimeters are the base length unit, so the factor is 1 and lengths pass
                    ' through unchanged.
                    .ufLength = 1.0#
                    .ufForce = 1 / g
                Case DataStructures.UnitSystem.KilogramCentimeterSecond
                    '"Centimeter-Kilogram (cm-kg)"
                    .uLength = LengthUnits.centimeter
                    .uForce = ForceUnits.kilogram
                    .ufLength = 1.0# / mmPerCm
                    .ufForce = 1 / g
                Case DataStructures.UnitSystem.KilogramInchSecond
                    '"Inch-Kilogram (in-kg)"
                    .uLength = LengthUnits.inch
                    .uForce = ForceUnits.kilogram
                    ' 1 / 25.4 is about 0.03937 in per mm, so 254 mm becomes 10 in.
                    .ufLength = 1 / mmPerInch
                    .ufForce = 1 / g
                Case DataStructures.UnitSystem.KilogramFootSecond
                    '"Foot-Kilogram (ft-kg)"
                    .uLength = LengthUnits.foot
                    .uForce = ForceUnits.kilogram
                    ' The product 304.8 mm per foot is formed first, giving about 0.00328 ft per
                    ' mm, so 3048 mm becomes 10 ft.
                    .ufLength = 1 / (inPerFt * mmPerInch)
                    .ufForce = 1 / g
                Case DataStructures.UnitSystem.KilogramMeterSecond
                    '"Meter-Kilogram (m-kg)"
                    .uLength = LengthUnits.meter
                    .uForce = ForceUnits.kilogram
                    ' 1 / 1000 m per mm: 2500 mm becomes 2.5 m.
                    .ufLength = 1.0# / mmPerM
                    .ufForce = 1 / g

#End Region

#Region " kN system "

                Case DataStructures.UnitSystem.KiloNewtonMillimeterSecond
                    '"Millimeter-Kilonewton (mm-kN)"
                    .uLength = LengthUnits.millimeter
                    .uForce = ForceUnits.kilonewton
                    .ufLength = 1.0#
                    ' 1000 N make 1 kN, so 2500 N becomes 2.5 kN.
                    .ufForce = 1 / 1000.0#
                Case DataStructures.UnitSystem.KiloNewtonCentimeterSecond
                    '"Centimeter-Kilonewton (cm-kN)"
                    .uLength = LengthUnits.centimeter
                    .uForce = ForceUnits.kilonewton
                    .ufLength = 1.0# / mmPerCm
                    .ufForce = 1 / 1000.0#
                Case DataStructures.UnitSystem.KiloNewtonInchSecond
                    '"Inch-Kilonewton (in-kN)"
                    .uLength = LengthUnits.inch
                    .uForce = ForceUnits.kilonewton
                    .ufLength = 1 / mmPerInch
                    .ufForce = 1 / 1000.0#
                Case DataStructures.UnitSystem.KiloNewtonFootSecond
                    '"Foot-Kilonewton (ft-kN)"
                    .uLength = LengthUnits.foot
                    .uForce = ForceUnits.kilonewton
                    .ufLength = 1 / (inPerFt * mmPerInch)
                    .ufForce = 1 / 1000.0#
                Case DataStructures.UnitSystem.KiloNewtonMeterSecond
                    '"Meter-Kilonewton (m-kN)"
                    .uLength = LengthUnits.meter
                    .uForce = ForceUnits.kilonewton
                    .ufLength = 1.0# / mmPerM
                    .ufForce = 1 / 1000.0#

#End Region

#Region " lb system "

                Case DataStructures.UnitSystem.PoundMillimeterSecond
                    '"Millimeter-pound (mm-lb)"
                    .uLength = LengthUnits.millimeter
                    .uForce = ForceUnits.pound
                    .ufLength = 1.0#
                    ' Multiplying newtons by lbPerN gives pounds-force: 4.448 N is about 1 lb.
                    .ufForce = lbPerN
                Case DataStructures.UnitSystem.PoundCentimeterSecond
                    '"Centimeter-pound (cm-lb)"
                    .uLength = LengthUnits.centimeter
                    .uForce = ForceUnits.pound
                    .ufLength = 1.0# / mmPerCm
                    .ufForce = lbPerN
                Case DataStructures.UnitSystem.PoundInchSecond
                    '"Inch-pound (in-lb)"
                    .uLength = LengthUnits.inch
                    .uForce = ForceUnits.pound
                    .ufLength = 1 / mmPerInch
                    .ufForce = lbPerN
                Case DataStructures.UnitSystem.PoundFootSecond
                    '"Foot-pound (ft-lb)"
                    .uLength = LengthUnits.foot
                    .uForce = ForceUnits.pound
                    .ufLength = 1 / (inPerFt * mmPerInch)
                    .ufForce = lbPerN
                Case DataStructures.UnitSystem.PoundMeterSecond
                    '"Meter-pound (m-lb)"
                    .uLength = LengthUnits.meter
                    .uForce = ForceUnits.pound
                    .ufLength = 1.0# / mmPerM
                    .ufForce = lbPerN

#End Region

#Region " kip system "

                Case DataStructures.UnitSystem.KiloPoundMillimeterSecond
                    '"Millimeter-kip (mm-kip)"
                    .uLength = LengthUnits.millimeter
                    .uForce = ForceUnits.kilopound
                    .ufLength = 1.0#
                    ' A kip is 1000 lb, so the pound factor is divided by 1000: 4448 N becomes
                    ' about 1 kip.
                    .ufForce = lbPerN / 1000
                Case DataStructures.UnitSystem.KiloPoundCentimeterSecond
                    '"Centimeter-kip (cm-kip)"
                    .uLength = LengthUnits.centimeter
                    .uForce = ForceUnits.kilopound
                    .ufLength = 1.0# / mmPerCm
                    .ufForce = lbPerN / 1000
                Case DataStructures.UnitSystem.KiloPoundInchSecond
                    '"Inch-kip (in-kip)"
                    .uLength = LengthUnits.inch
                    .uForce = ForceUnits.kilopound
                    .ufLength = 1 / mmPerInch
                    .ufForce = lbPerN / 1000
                Case DataStructures.UnitSystem.KiloPoundFootSecond
                    '"Foot-kip (ft-kip)"
                    .uLength = LengthUnits.foot
                    .uForce = ForceUnits.kilopound
                    .ufLength = 1 / (inPerFt * mmPerInch)
                    .ufForce = lbPerN / 1000
                Case DataStructures.UnitSystem.KiloPoundMeterSecond
                    '"Meter-kip (m-kip)"
                    .uLength = LengthUnits.meter
                    .uForce = ForceUnits.kilopound
                    .ufLength = 1.0# / mmPerM
                    .ufForce = lbPerN / 1000

#End Region

#Region " Newton system "

                Case DataStructures.UnitSystem.NewtonMillimeterSecond
                    '"Millimeter-Newton (mm-N)"
                    .uLength = LengthUnits.millimeter
                    .uForce = ForceUnits.newton
                    .ufLength = 1.0#
                    ' Newtons are the base force unit, so the factor is 1.
                    .ufForce = 1.0#
                Case DataStructures.UnitSystem.NewtonCentimeterSecond
                    '"Centimeter-Newton (cm-N)"
                    .uLength = LengthUnits.centimeter
                    .uForce = ForceUnits.newton
                    .ufLength = 1.0# / mmPerCm
                    .ufForce = 1.0#
                Case DataStructures.UnitSystem.NewtonInchSecond
                    '"Inch-Newton (in-N)"
                    .uLength = LengthUnits.inch
                    .uForce = ForceUnits.newton
                    .ufLength = 1 / mmPerInch
                    .ufForce = 1.0#
                Case DataStructures.UnitSystem.NewtonFootSecond
                    '"Foot-Newton (ft-N)"
                    .uLength = LengthUnits.foot
                    .uForce = ForceUnits.newton
                    .ufLength = 1 / (inPerFt * mmPerInch)
                    .ufForce = 1.0#
                Case DataStructures.UnitSystem.NewtonMeterSecond
                    '"Meter-Newton (m-N)"
                    .uLength = LengthUnits.meter
                    .uForce = ForceUnits.newton
                    .ufLength = 1.0# / mmPerM
                    .ufForce = 1.0#

#End Region

            End Select
        End With
        ' Each call returns a newly built record, so callers may change the result without
        ' affecting later calls.
        Return dData
    End Function

    ''' <summary>
    ''' Shared, so it can be called without an instance. It returns the label and factor turning
    ''' millimeters into the requested unit, rounded to precision decimals; an enum value with no
    ''' matching Case leaves the label unset and the factor at its default.
    ''' </summary>
    Public Shared Function FetchLengthConversionData(ByVal OutputLengthUnit As DataStructures.LengthUnit) As DataStructures.LengthUnitsConversionData

        Dim ConversionData As New DataStructures.LengthUnitsConversionData

        With ConversionData
            Select Case OutputLengthUnit
                Case DataStructures.LengthUnit.Millimeter
                    .uLength = LengthUnits.millimeter
                    .ufLength = 1.0#
                Case DataStructures.LengthUnit.Centimeter
                    .uLength = LengthUnits.centimeter
                    ' In Single, 1 / 10 is slightly above 0.1; the rounding below trims that, so
                    ' the stored factor is 0.1 and 10 mm converts to 1 cm.
                    .ufLength = 1 / mmPerCm
                Case DataStructures.LengthUnit.Inch
                    .uLength = LengthUnits.inch
                    ' About 0.0393701 in per mm, so 25.4 mm converts to 1 in.
                    .ufLength = 1 / mmPerInch
                Case DataStructures.LengthUnit.Foot
                    .uLength = LengthUnits.foot
                    .ufLength = 1 / (inPerFt * mmPerInch)
                Case DataStructures.LengthUnit.Meter
                    .uLength = LengthUnits.meter
                    ' 1 / 1000: 1500 mm converts to 1.5 m.
                    .ufLength = 1 / mmPerM
            End Select
            ' The foot factor 0.0032808399 keeps its digits, so 304.8 mm converts to 1 ft.
            .ufLength = Math.Round(.ufLength, precision)
        End With

        Return ConversionData

    End Function

    ''' <summary>
    ''' Unlike the length lookup, this is an instance method, so callers need an object. It returns
    ''' the label and factor turning newtons into the requested force unit, rounded to precision
    ''' decimals.
    ''' </summary>
    Public Function FetchForceConversionData(ByVal OutputForceUnit As DataStructures.ForceUnit) As DataStructures.ForceUnitsConversionData

        Dim ConversionData As New DataStructures.ForceUnitsConversionData

        With ConversionData
            Select Case OutputForceUnit
                Case DataStructures.ForceUnit.Newton
                    .uForce = ForceUnits.newton
                    .ufForce = 1.0#
                Case DataStructures.ForceUnit.KiloNewton
                    .uForce = ForceUnits.kilonewton
                    ' The divisor is Double, so this factor is exactly 0.001: 2500 N gives 2.5 kN.
                    .ufForce = 1 / 1000.0#
                Case DataStructures.ForceUnit.Pound
                    .uForce = ForceUnits.pound
                    ' 100 N gives about 22.48 lb.
                    .ufForce = lbPerN
                Case DataStructures.ForceUnit.KiloPound
                    .uForce = ForceUnits.kilopound
                    ' Single divided by Integer stays Single, so this factor is formed in Single
                    ' before it is widened and rounded.
                    .ufForce = lbPerN / 1000
                Case DataStructures.ForceUnit.Kilogram
                    .uForce = ForceUnits.kilogram
                    ' g is Double, so this factor is computed in Double, unlike the pound-based
                    ' ones.
                    .ufForce = 1 / g
            End Select
            ' With ten decimals 1/g becomes 0.1019716213 and the kip factor 0.000224809.
            .ufForce = Math.Round(.ufForce, precision)
        End With

        Return ConversionData

    End Function

    ''' <summary>
    ''' Traces one length through the shared lookup, starting from a value of 10.
    ''' </summary>
    Private Sub TestSub()
        Dim FromData As DataStructures.LengthUnitsConversionData

        Dim LengthPerUnit As Double = 10.0#
        Dim IPLengthUnit As DataStructures.LengthUnit
        Dim OPLengthUnit As DataStructures.LengthUnit

        IPLengthUnit = DataStructures.LengthUnit.Centimeter
        OPLengthUnit = DataStructures.LengthUnit.Millimeter

        FromData = FetchLengthConversionData(IPLengthUnit)
        ' With the centimeter factor 0.1, 10 is multiplied down to 1, so 10 mm reads as 1 cm.
        LengthPerUnit *= FromData.ufLength

    End Sub

End Class
