''' <summary>
''' Nests plain value structures and enumerations that only hold data: a section-property record,
''' strength values for bolts and materials, and unit label/factor pairs. There are no methods, so
''' callers fill and read the fields directly, and the enums list the force, length and combined
''' unit choices.
''' </summary>
Public Class DataStructures

    ''' <summary>
    ''' Mass, area, second-moment and modulus fields are Double while dimensions are Single, so
    ''' copies between them can lose precision.
    ''' </summary>
    Public Structure HProfile
        Dim Designation As String
        Dim Mass As Double
        Dim MassFPS As Double
        Dim h As Single
        Dim bf As Single
        Dim tw As Single
        Dim tf As Single
        Dim r As Single
        Dim Ax As Double
        Dim hi As Single
        Dim d As Single
        Dim r1 As Single
        Dim r2 As Single
        Dim k As Single
        Dim Ix As Double
        Dim Iy As Double
        Dim Sx As Double
        Dim Sy As Double
        Dim Zx As Double
        Dim Zy As Double
        Dim rx As Single
        Dim ry As Single
    End Structure

    Public Structure BoltData
        Dim Fnt As Single
        Dim Fnv As Single
        Dim Fu As Single
        Dim Fy As Single
    End Structure

    Public Structure MaterialData
        Dim Fy As Single
        Dim Fu As Single
        ''' <summary>
        ''' Keeps text forms of the strengths beside numeric Fy and Fu; nothing here keeps them in
        ''' step.
        ''' </summary>
        Dim strFu As String
        Dim strFy As String
    End Structure

    Public Structure ForceUnitsConversionData
        Dim uForce As String
        Dim ufForce As Double
    End Structure

    Public Structure LengthUnitsConversionData
        Dim uLength As String
        Dim ufLength As Double
    End Structure

    Public Structure UnitsConversionData
        Dim uLength As String
        Dim uForce As String
        Dim ufLength As Double
        Dim ufForce As Double
    End Structure

    ''' <summary>
    ''' Covers all 25 force/length pairings, but its force order differs from ForceUnit, so
    ''' KilogramMillimeterSecond is 10, not Kilogram (4) times 5 plus Millimeter (0).
    ''' </summary>
    Public Enum UnitSystem
        NewtonMillimeterSecond
        NewtonCentimeterSecond
        NewtonInchSecond
        NewtonFootSecond
        NewtonMeterSecond
        KiloNewtonMillimeterSecond
        KiloNewtonCentimeterSecond
        KiloNewtonInchSecond
        KiloNewtonFootSecond
        KiloNewtonMeterSecond
        KilogramMillimeterSecond
        KilogramCentimeterSecond
        KilogramInchSecond
        KilogramFootSecond
        KilogramMeterSecond
        PoundMillimeterSecond
        PoundCentimeterSecond
        PoundInchSecond
        PoundFootSecond
        PoundMeterSecond
        KiloPoundMillimeterSecond
        KiloPoundCentimeterSecond
        KiloPoundInchSecond
        KiloPoundFootSecond
        KiloPoundMeterSecond
    End Enum

    Public Enum ForceUnit
        Newton
        KiloNewton
        Pound
        KiloPound
        Kilogram
    End Enum

    Public Enum LengthUnit
        Millimeter
        Centimeter
        Inch
        Foot
        Meter
    End Enum

End Class
