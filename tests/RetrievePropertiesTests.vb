''' <summary>
''' RetrieveProperties on the SQL Server stand-in, and the LocalDB back end, as a caller uses
''' them: each failed query ends in HasException's message and an unfilled result.
''' </summary>
Public Class RetrievePropertiesTests
    Implements IClassFixture(Of SqlServerStandIn)

    Private ReadOnly Sql As New RetrieveProperties

    <Fact>
    Public Sub MaterialGradesAndStrengthsComeFromTheServer()
        Dim grades As New ComboBox
        Sql.PopulateMaterialGrades("EN10025-4", grades)
        Assert.Equal({"S275M", "S355M", "S460M"}, grades.Items.Cast(Of String)())
        Dim numeric = Sql.FetchMaterialProperties("EN10025-4", "S355M")
        Assert.Equal({470.0F, 355.0F}, {numeric.Fu, numeric.Fy})

        ' Where the table gives Fu as a text range, the numeric Fu stays 0 and the range is kept
        ' in strFu, while Fy is still filled as a number.
        Dim range = Sql.FetchMaterialProperties("EN10025-2-T7", "S275")
        Assert.Equal({0.0F, 275.0F}, {range.Fu, range.Fy})
        Assert.Equal("410-560", range.strFu)
    End Sub

    <Fact>
    Public Sub BoltGradesAndStrengthsComeFromTheServer()
        Dim grades As New ComboBox
        Sql.PopulateBoltsGrades("AISC360-16", grades)
        Assert.Equal({"A307", "Group A-N", "Group B-N"}, grades.Items.Cast(Of String)())
        Dim bolt = Sql.FetchBoltsProperties("AISC360-16", "Group B-N")
        Assert.Equal({780.0F, 469.0F}, {bolt.Fnt, bolt.Fnv})
    End Sub

    <Fact>
    Public Sub StandardWithNoTableBringsBackTheServersError()
        Dim result As DataStructures.MaterialData
        Dim shown = Messages(Sub() result = Sql.FetchMaterialProperties("ASTM", "A36"))
        Assert.Matches("^ExecQuery Error: \r\n(.|\n)*syntax error", Assert.Single(shown))
        Assert.Equal(0.0F, result.Fy)
    End Sub

    <Fact>
    Public Sub SectionLookUpOnLocalDbIsRefused()
        Dim result As DataStructures.HProfile
        ' Section look-ups on this class go to LocalDB, so the refusal shows as exactly one
        ' message and the profile's height stays zero.
        Dim shown = Messages(Sub() result = Sql.FetchIHSectionData("European", "IPE Sections", "IPE 300"))
        Assert.Contains("LocalDB is not supported on this platform", Assert.Single(shown))
        Assert.Equal(0.0F, result.h)
    End Sub

    <Fact>
    Public Sub LocalDbBackEndIsRefused()
        Dim result As DataStructures.BoltData
        ' The LocalDB class refuses bolt look-ups the same way: one message, and Fnt is left at
        ' zero.
        Dim shown = Messages(Sub() result = New RetrievePropertiesLocalDB().FetchBoltsProperties("AISC360-10", "A307"))
        Assert.Contains("LocalDB is not supported on this platform", Assert.Single(shown))
        Assert.Equal(0.0F, result.Fnt)
    End Sub

End Class
