' Looks up steel section profiles, material grades and bolt grades in SQL tables. It either turns
' the first matching row into a data structure or fills a combo box with the names on offer. Each
' public method maps its string arguments through nested Select Case blocks to a bracketed table
' name, and for materials and bolts also to the column names to read. It then builds one query,
' runs it through a fresh SQLDB2LocalDB and reads the result from SQL.DBDT. The Populate and Fetch
' methods of each kind read the same tables, so a name picked from a filled combo box is the exact
' value the matching Fetch call compares against in its WHERE clause.
Imports ConnectionSuite.DataStructures
Imports System.Math
Public Class RetrieveProperties
    Implements IRetrieveProperties
    ''' <summary>
    ''' Replaced by a new wrapper at the start of every public method, so DBDT never carries rows
    ''' from an earlier call into the next; section methods use the default constructor, while
    ''' material and bolt methods pass their own connection string.
    ''' </summary>
    Dim SQL As SQLDB2LocalDB
    ''' <summary>
    ''' TableName is a field shared by every method. Each one empties it first, so a SecType with
    ''' no case here queries no table, not the one the previous call left.
    ''' </summary>
    Dim TableName As String = ""
    ''' <summary>
    ''' Builds a single-row query for one designation and copies its columns into an HProfile,
    ''' scaling areas, second moments and section moduli by powers of ten and swapping the table's
    ''' y/z axis names to x/y.
    ''' </summary>
    Public Function FetchIHSectionData(SecDatabase As String, SecType As String, SecProfile As String) As HProfile Implements IRetrieveProperties.FetchIHSectionData
        SQL = New SQLDB2LocalDB
        Dim query As String = ""
        Dim SectionData As HProfile = Nothing
        Dim RadiusColumns As String = ""
        TableName = ""
        ' The Indian table holds every series, so the section type selects no table here; it only
        ' matters for the filter in PopulateProfiles.
        Select Case SecDatabase
            Case "Indian"
                TableName = "[Indian]"
                Select Case SecType
                    Case "LB Sections", "JB Sections", "MB Sections", "HB Sections", "WB Sections"
                End Select
            Case "European"
                Select Case SecType
                    Case "HD Sections"
                        TableName = "[EU-HD]"
                    ' HE and HL sections share one table and are told apart by their designation
                    ' alone.
                    Case "HE Sections"
                        TableName = "[EU-HEHL]"
                    Case "HL Sections"
                        TableName = "[EU-HEHL]"
                    Case "HP Sections"
                        TableName = "[EU-HP]"
                    Case "IPE Sections"
                        TableName = "[EU-IPE]"
                    Case "IPN Sections"
                        TableName = "[EU-IPN]"
                End Select
            Case "American"
                Select Case SecType
                    Case "W Sections"
                        TableName = "[US-W(M)]"
                    Case "M Sections", "S Sections"

                    Case "HP Sections"
                        TableName = "[US-HP(M)]"
                End Select
            Case "British"
                Select Case SecType
                    Case "UB Sections"
                        TableName = "[UK-UB]"
                    Case "UC Sections"
                        TableName = "[UK-UC]"
                    Case "UBP Sections"
                        TableName = "[UK-UBP]"
                End Select
            Case "Russian"
                Select Case SecType
                    Case "K Sections"
                    Case "SH Sections"
                End Select
            Case "Chinese"
                Select Case SecType
                    Case "I Sections"
                    Case "H Sections"
                End Select
        End Select
        ' IPN tables carry two root radii where other tables carry one; the leading space and
        ' trailing comma let either string sit between "d," and " Iy", giving for example "d, r1,
        ' r2, Iy".
        If SecType = "IPN Sections" Then
            RadiusColumns = " r1, r2,"
        Else
            RadiusColumns = " r,"
        End If
        ' Single quotes in the designation are doubled so the value stays inside one SQL string
        ' literal, e.g. O'X becomes 'O''X'.
        query = "SELECT Designation, A, h, bf, tf, tw, d," + RadiusColumns + " Iy, Iz, Wely, Welz, Wply, Wplz FROM " + TableName + " WHERE Designation = '" + Replace(SecProfile, "'", "''") + "';"
        SQL.ExecQuery(query)
        ' When the wrapper reports an exception the unfilled SectionData is handed back as it
        ' stands.
        If SQL.HasException(True) Then Return SectionData
        ' Only the first row is read, since the WHERE is an exact designation match; the area is
        ' scaled by 100, so a stored 53.8 becomes 5380.
        SectionData.Ax = SQL.DBDT.Rows(0).Item("A") * 100.0
        SectionData.h = SQL.DBDT.Rows(0).Item("h")
        SectionData.bf = SQL.DBDT.Rows(0).Item("bf")
        SectionData.tf = SQL.DBDT.Rows(0).Item("tf")
        SectionData.tw = SQL.DBDT.Rows(0).Item("tw")
        SectionData.d = SQL.DBDT.Rows(0).Item("d")

        ' Whichever radius fields the table lacks are set to 0, so callers can branch on type
        ' without finding stale values.
        If SecType = "IPN Sections" Then
            SectionData.r = 0
            SectionData.r1 = SQL.DBDT.Rows(0).Item("r1")
            SectionData.r2 = SQL.DBDT.Rows(0).Item("r2")
        Else
            SectionData.r = SQL.DBDT.Rows(0).Item("r")
            SectionData.r1 = 0
            SectionData.r2 = 0
        End If
        ' k is half the gap between overall depth and d, e.g. h = 300 and d = 262 give k = 19.
        SectionData.k = (SectionData.h - SectionData.d) / 2
        ' The table's y column fills Ix and its z column fills Iy; the factor 10000 is ten to the
        ' fourth power, matching the mm4 note, so a stored 8356 becomes 83,560,000.
        SectionData.Ix = SQL.DBDT.Rows(0).Item("Iy") * 10000.0 'mm4
        SectionData.Iy = SQL.DBDT.Rows(0).Item("Iz") * 10000.0
        ' Section moduli are third-power quantities, so they scale by 1000: a stored 557 becomes
        ' 557,000.
        SectionData.Sx = SQL.DBDT.Rows(0).Item("Wely") * 1000.0
        SectionData.Sy = SQL.DBDT.Rows(0).Item("Welz") * 1000.0
        SectionData.Zx = SQL.DBDT.Rows(0).Item("Wply") * 1000.0
        SectionData.Zy = SQL.DBDT.Rows(0).Item("Wplz") * 1000.0

        Return SectionData
    End Function
    ''' <summary>
    ''' Fills the combo box with every designation in the chosen table that contains the series
    ''' code, replacing any previous items and selecting the first.
    ''' </summary>
    Public Sub PopulateProfiles(SecDatabase As String, SecType As String, CB As ComboBox) Implements IRetrieveProperties.PopulateProfiles
        SQL = New SQLDB2LocalDB
        Dim query As String = ""
        Dim condition As String = ""
        TableName = ""
        Select Case SecDatabase
            Case "Indian"
                TableName = "[Indian]"
                ' The code assigned here is matched as a substring of Designation, which lets one
                ' shared Indian table be split by series.
                Select Case SecType
                    Case "LB Sections"
                        condition = "LB"
                    Case "JB Sections"
                        condition = "JB"
                    Case "MB Sections"
                        condition = "MB"
                    Case "HB Sections"
                        condition = "HB"
                    Case "WB Sections"
                        condition = "WB"
                End Select
            Case "European"
                Select Case SecType
                    Case "HD Sections"
                        TableName = "[EU-HD]"
                        condition = "HD"
                    Case "HE Sections"
                        TableName = "[EU-HEHL]"
                        condition = "HE"
                    Case "HL Sections"
                        TableName = "[EU-HEHL]"
                        condition = "HL"
                    Case "HP Sections"
                        TableName = "[EU-HP]"
                        condition = "HP"
                    Case "IPE Sections"
                        TableName = "[EU-IPE]"
                        condition = "IPE"
                    Case "IPN Sections"
                        TableName = "[EU-IPN]"
                        condition = "IPN"
                End Select
            Case "American"
                Select Case SecType
                    Case "W Sections"
                        TableName = "[US-W(M)]"
                        condition = "W"
                    Case "HP Sections"
                        TableName = "[US-HP(M)]"
                        condition = "HP"
                    Case "S Sections", "M Sections"
                End Select
            Case "British"
                Select Case SecType
                    Case "UB Sections"
                        TableName = "[UK-UB]"
                        condition = "UB"
                    Case "UC Sections"
                        TableName = "[UK-UC]"
                        condition = "UC"
                    Case "UBP Sections"
                        TableName = "[UK-UBP]"
                        condition = "UBP"
                End Select
            Case "Russian"
                Select Case SecType
                    Case "K Sections"
                    Case "SH Sections"
                End Select
            Case "Chinese"
                Select Case SecType
                    Case "I Sections"
                    Case "H Sections"
                End Select
        End Select
        ' The wildcards on both sides match the code anywhere in the designation, so a row is
        ' listed whenever its name contains those letters.
        query = "SELECT Designation FROM " + TableName + " WHERE Designation LIKE '%" + condition + "%';"
        SQL.ExecQuery(query)
        If SQL.HasException(True) Then Exit Sub
        ' The list is cleared only after a successful query, so a failed lookup leaves the earlier
        ' items in place.
        CB.Items.Clear()
        For Each r As DataRow In SQL.DBDT.Rows
            CB.Items.Add(r.Item("Designation").ToString)
        Next
        ' Setting SelectedIndex raises the combo box's SelectedIndexChanged event, so any handler
        ' attached to it runs once the list is filled.
        CB.SelectedIndex = 0
        ' Only this method clears the shared field on exit; the others leave their last table name
        ' until the next call resets it.
        TableName = Nothing
    End Sub
#Region "Fetching Material Properties"
    ''' <summary>
    ''' Reads the ultimate and yield strength of one grade from the chosen standard's table, keeping
    ''' a text copy when a cell is not a plain number.
    ''' </summary>
    Public Function FetchMaterialProperties(MaterialDB As String, MaterialGrade As String) As MaterialData Implements IRetrieveProperties.FetchMaterialProperties
        SQL = New SQLDB2LocalDB("server=sqlhost.example\SQLEXPRESS;database=Materials;user=appuser;pwd=<password>")
        Dim query As String = ""
        Dim ColumnNames As String
        Dim fu As String = ""
        Dim fy As String = ""
        Dim MaterialProps As MaterialData = Nothing
        query = ""
        TableName = ""
        ' Each standard stores strengths under different column names, so fu and fy hold the names
        ' to read; EN10025-3, for example, reads columns Fu100- and Fy16-.
        Select Case MaterialDB
            Case "IS800-2007"
                TableName = "[IS800-2007]"
                fu = "Fu"
                fy = "Fy20-"
            Case "IS2062"
                TableName = "[IS2062]"
                fu = "Fu"
                fy = "Fy20-"
            Case "EN10025-2-T7"
                TableName = "[EN10025-2-T7]"
                fu = "Fu3-"
                fy = "Fy16-"
            Case "EN10025-2-T8"
                TableName = "[EN10025-2-T8]"
                fu = "Fu3-"
                fy = "Fy16-"
            Case "EN10025-3"
                TableName = "[EN10025-3]"
                fu = "Fu100-"
                fy = "Fy16-"
            Case "EN10025-4"
                TableName = "[EN10025-4]"
                fu = "Fu40-"
                fy = "Fy16-"
            Case "EN10025-5"
                TableName = "[EN10025-5]"
                fu = "Fu3-"
                fy = "Fy16-"
            Case "GBT1591-1994"
                TableName = "[GBT1591-1994]"
                fu = "Fu"
                fy = "Fy16-"
            Case "GBT1591-2008"
                TableName = "[GBT1591-2008]"
                fu = "Fu40-"
                fy = "Fy16-"
            Case "ASTM"

        End Select
        ' Column and table names are bracketed because they contain hyphens, which SQL Server
        ' would otherwise read as minus signs.
        ColumnNames = "SELECT [Classification], [" + fu + "], [" + fy + "] FROM "
        query = ColumnNames + TableName + " WHERE [Classification] = '" + Replace(MaterialGrade, "'", "''") + "';"
        SQL.ExecQuery(query)
        If SQL.HasException(True) Then Return MaterialProps

        ' A numeric cell fills Fu directly; otherwise Fu is set to 0 and the raw text, e.g.
        ' "470-630", is kept in strFu so the caller can still show it.
        If IsNumeric(SQL.DBDT.Rows(0).Item(fu)) = True Then
            MaterialProps.Fu = SQL.DBDT.Rows(0).Item(fu)
        Else
            MaterialProps.Fu = 0
            MaterialProps.strFu = SQL.DBDT.Rows(0).Item(fu)
        End If

        If IsNumeric(SQL.DBDT.Rows(0).Item(fy)) = True Then
            MaterialProps.Fy = SQL.DBDT.Rows(0).Item(fy)
        Else
            MaterialProps.Fy = 0
            MaterialProps.strFy = SQL.DBDT.Rows(0).Item(fy)
        End If
        Return MaterialProps
    End Function
    ''' <summary>
    ''' Lists every Classification value in the chosen standard's table, with no filter, into the
    ''' combo box and selects the first.
    ''' </summary>
    Public Sub PopulateMaterialGrades(MaterialDB As String, CB As ComboBox) Implements IRetrieveProperties.PopulateMaterialGrades
        SQL = New SQLDB2LocalDB("server=sqlhost.example\SQLEXPRESS;database=Materials;user=appuser;pwd=<password>")
        Dim query As String = ""
        TableName = ""
        Select Case MaterialDB
            Case "IS800-2007"
                TableName = "[IS800-2007]"
            Case "IS2062"
                TableName = "[IS2062]"
            Case "EN10025-2-T7"
                TableName = "[EN10025-2-T7]"
            Case "EN10025-2-T8"
                TableName = "[EN10025-2-T8]"
            Case "EN10025-3"
                TableName = "[EN10025-3]"
            Case "EN10025-4"
                TableName = "[EN10025-4]"
            Case "EN10025-5"
                TableName = "[EN10025-5]"
            Case "GBT1591-1994"
                TableName = "[GBT1591-1994]"
            Case "GBT1591-2008"
                TableName = "[GBT1591-2008]"
            Case "ASTM"

        End Select
        ' No WHERE clause, so every grade row in the table is listed.
        query = "SELECT Classification from " + TableName
        SQL.ExecQuery(query)
        If SQL.HasException(True) Then Exit Sub

        CB.Items.Clear()
        For Each r As DataRow In SQL.DBDT.Rows
            CB.Items.Add(r.Item("Classification").ToString)
        Next
        CB.SelectedIndex = 0

    End Sub
#End Region
    ''' <summary>
    ''' Reads the nominal tensile and shear strengths of one bolt grade from the chosen AISC table
    ''' into a BoltData.
    ''' </summary>
    Public Function FetchBoltsProperties(BoltDB As String, BoltGrade As String) As BoltData Implements IRetrieveProperties.FetchBoltsProperties
        SQL = New SQLDB2LocalDB("server=sqlhost.example\SQLEXPRESS;database=BoltDB;user=appuser;pwd=<password>")

        Dim query As String = ""
        Dim ColumnNames As String
        Dim fu As String = ""
        Dim fy As String = ""
        Dim BoltProps As BoltData = Nothing
        query = ""
        TableName = ""
        ' For these standards fu carries the tensile column name Fnt and fy the shear column name
        ' Fnv, so the shared query builder below serves every case.
        Select Case BoltDB
            Case "AISC360-05"
                TableName = "[AISC360-05]"
                fu = "Fnt"
                fy = "Fnv"
            Case "AISC360-10"
                TableName = "[AISC360-10]"
                fu = "Fnt"
                fy = "Fnv"
            Case "AISC360-16"
                TableName = "[AISC360-16]"
                fu = "Fnt"
                fy = "Fnv"


        End Select
        ColumnNames = "SELECT [Classification], [" + fu + "], [" + fy + "] FROM "
        query = ColumnNames + TableName + " WHERE [Classification] = '" + Replace(BoltGrade, "'", "''") + "';"
        SQL.ExecQuery(query)
        If SQL.HasException(True) Then Return BoltProps

        ' The same three standards listed above fill Fnt and Fnv; for them Fu and Fy keep their
        ' default values.
        Select Case BoltDB
            Case "AISC360-05", "AISC360-10", "AISC360-16"
                BoltProps.Fnt = SQL.DBDT.Rows(0).Item(fu)
                BoltProps.Fnv = SQL.DBDT.Rows(0).Item(fy)

            ' Any other database name reads the fu and fy columns into Fu and Fy instead.
            Case Else
                BoltProps.Fu = SQL.DBDT.Rows(0).Item(fu)
                BoltProps.Fy = SQL.DBDT.Rows(0).Item(fy)
        End Select
        Return BoltProps
    End Function
    ''' <summary>
    ''' Lists every bolt grade in the chosen AISC table into the combo box and selects the first.
    ''' </summary>
    Public Sub PopulateBoltsGrades(BoltDB As String, CB As ComboBox) Implements IRetrieveProperties.PopulateBoltsGrades
        SQL = New SQLDB2LocalDB("server=sqlhost.example\SQLEXPRESS;database=BoltDB;user=appuser;pwd=<password>")
        Dim query As String = ""
        TableName = ""
        Select Case BoltDB
            Case "AISC360-05"
                TableName = "[AISC360-05]"
            Case "AISC360-10"
                TableName = "[AISC360-10]"
            Case "AISC360-16"
                TableName = "[AISC360-16]"

        End Select
        query = "SELECT Classification from " + TableName
        SQL.ExecQuery(query)
        If SQL.HasException(True) Then Exit Sub

        ' As with the other Populate methods, clearing waits until the query has succeeded.
        CB.Items.Clear()
        For Each r As DataRow In SQL.DBDT.Rows
            CB.Items.Add(r.Item("Classification").ToString)
        Next
        CB.SelectedIndex = 0
    End Sub

End Class
