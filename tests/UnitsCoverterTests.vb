Public Class UnitsCoverterTests

    <Fact>
    Public Sub LengthAndForceFactorsAreRoundedToFiveDecimals()
        Dim length = [Enum].GetValues(GetType(DataStructures.LengthUnit)).Cast(Of DataStructures.LengthUnit)().Select(Function(u) UnitsCoverter.FetchLengthConversionData(u))
        Assert.Equal({"mm", "cm", "in", "ft", "m"}, length.Select(Function(c) c.uLength))
        Assert.Equal({1.0, 0.1, 0.03937, 0.00328, 0.001}, length.Select(Function(c) c.ufLength))

        Dim converter As New UnitsCoverter
        Dim force = [Enum].GetValues(GetType(DataStructures.ForceUnit)).Cast(Of DataStructures.ForceUnit)().Select(Function(u) converter.FetchForceConversionData(u))
        Assert.Equal({"N", "kN", "lb", "kip", "kg"}, force.Select(Function(c) c.uForce))
        Assert.Equal({1.0, 0.001, 0.22481, 0.00022, 0.10197}, force.Select(Function(c) c.ufForce))
    End Sub

End Class
