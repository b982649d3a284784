''' <summary>
''' Declares the lookups a property source must supply: fetch one section profile, material grade or
''' bolt grade record from a named database, and fill a ComboBox with the entries that database
''' offers for each kind.
''' </summary>
Public Interface IRetrieveProperties

    Function FetchIHSectionData(ByVal SecDatabase As String, ByVal SecType As String, ByVal SecProfile As String) As Global.ConnectionSuite.DataStructures.HProfile
    Sub PopulateProfiles(ByVal SecDatabase As String, ByVal SecType As String, ByVal CB As ComboBox)

    Function FetchMaterialProperties(ByVal MaterialDB As String, ByVal MaterialGrade As String) As Global.ConnectionSuite.DataStructures.MaterialData
    Sub PopulateMaterialGrades(ByVal MaterialDB As String, ByVal CB As Windows.Forms.ComboBox)

    Function FetchBoltsProperties(ByVal BoltDB As String, ByVal BoltGrade As String) As Global.ConnectionSuite.DataStructures.BoltData
    Sub PopulateBoltsGrades(ByVal BoltDB As String, ByVal CB As Windows.Forms.ComboBox)

End Interface
