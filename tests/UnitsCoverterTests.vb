''' <summary>
''' Checks that each length and force unit, in enum order, gives its expected symbol and a factor
''' whose product with the unit's size in millimetres or newtons rounds to 1.
''' </summary>
Public Class UnitsCoverterTests

    <Fact>
    Public Sub LengthAndForceFactorsTurnOneUnitIntoOne()
        Dim length = [Enum].GetValues(GetType(DataStructures.LengthUnit)).Cast(Of DataStructures.LengthUnit)().Select(Function(u) UnitsCoverter.FetchLengthConversionData(u))
        Assert.Equal({"mm", "cm", "in", "ft", "m"}, length.Select(Function(c) c.uLength))
        ' Zip pairs by position, so the enum order must match this list; for inches, the factor
        ' times 25.4 must round to 1.
        Assert.Equal(Enumerable.Repeat(1.0, 5), length.Zip({1.0, 10.0, 25.4, 304.8, 1000.0}, Function(c, mm) Math.Round(c.ufLength * mm, 5)))

        Dim converter As New UnitsCoverter
        Dim force = [Enum].GetValues(GetType(DataStructures.ForceUnit)).Cast(Of DataStructures.ForceUnit)().Select(Function(u) converter.FetchForceConversionData(u))
        Assert.Equal({"N", "kN", "lb", "kip", "kg"}, force.Select(Function(c) c.uForce))
        Assert.Equal(Enumerable.Repeat(1.0, 5), force.Zip({1.0, 1000.0, 4.4482216, 4448.2216, 9.80665}, Function(c, n) Math.Round(c.ufForce * n, 5)))
    End Sub

End Class
