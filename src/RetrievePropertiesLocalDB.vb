''' <summary>
''' Looks up steel section dimensions, material strengths and bolt strengths in LocalDB database
''' files in the working directory, and fills combo boxes with the designations or grades those
''' lookups accept. Each public method creates its own SQLDB2LocalDB on SectionsDB.mdf,
''' MaterialsDB.mdf or BoltDB.mdf, maps the caller's database and type strings to a bracketed table
''' name, builds one SELECT, runs it and checks HasException before reading SQL.DBDT. The Populate
''' methods list the Designation or Classification values that the matching Fetch methods compare
''' against in their WHERE clauses. TableName and SQL are instance fields that every call
''' overwrites, so state left by one call does not survive the next.
''' </summary>
Public Class RetrievePropertiesLocalDB
    Implements IRetrieveProperties

#Region "Global Variables"
    ''' <summary>
    ''' Shared by all methods. Each one sets it to an empty string before choosing a table, so a
    ''' value left by an earlier call never carries into the next query's FROM clause.
    ''' </summary>
    Dim TableName As String = ""
    ''' <summary>
    ''' Replaced by a new connection helper at the start of every method. Its DBDT table holds the
    ''' rows of the most recent query.
    ''' </summary>
    Dim SQL As SQLDB2LocalDB
    ''' <summary>
    ''' Read once when the instance is created, so a later change of the process working directory
    ''' does not change where the .mdf files are looked for.
    ''' </summary>
    Dim Path As String = Environment.CurrentDirectory
    ''' <summary>
    ''' Field initializers run in declaration order, so Path is already set when DBLoc copies it.
    ''' Every connection string appends a file name to DBLoc.
    ''' </summary>
    Dim DBLoc As String = Path
#End Region

    ''' <summary>
    ''' Fetches detailed section properties based on Section database, section type and section profile
    ''' </summary>
    ''' <param name="SecDatabase"></param>
    ''' <param name="SecType"></param>
    ''' <param name="SecProfile"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function FetchIHSectionData(ByVal SecDatabase As String, _
                                       ByVal SecType As String, _
                                       ByVal SecProfile As String) As DataStructures.HProfile Implements IRetrieveProperties.FetchIHSectionData

        ' AttachDbFilename makes LocalDB attach SectionsDB.mdf from DBLoc on connect. Integrated
        ' Security uses the current Windows account, and Connect Timeout caps the wait at 30
        ' seconds.
        SQL = New SQLDB2LocalDB("Data Source=(LocalDB)\v11.0; AttachDbFilename=" & DBLoc & "\SectionsDB.mdf;Integrated Security=True; Connect Timeout=30")
        Dim Query As String = ""
        Dim RadiusColumns As String = ""
        Dim SectionProperties As New DataStructures.HProfile
        TableName = ""

        Select Case SecDatabase

            Case "Indian"
                ' Every Indian family is stored in the one [Indian] table, so the inner cases need
                ' no table of their own and the designation alone picks the row.
                TableName = "[Indian]"
                Select Case SecType
                    Case "LB Sections"

                    Case "JB Sections"

                    Case "MB Sections"

                    Case "HB Sections"

                    Case "WB Sections"

                End Select

            Case "European"
                Select Case SecType
                    Case "HD Sections"
                        TableName = "[EU-HD]"
                    ' HE and HL profiles share [EU-HEHL], and here only the WHERE on Designation
                    ' tells them apart.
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

                    Case "M Sections"

                    Case "S Sections"

                    ' The same "HP Sections" label maps to [EU-HP] under European, so the outer
                    ' database choice decides which HP table is read.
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

            Case Else

        End Select

        ' Only IPN rows carry two radius columns, r1 and r2, and every other table is queried for
        ' a single r. The test looks at SecType alone, and among the cases above only the European
        ' branch offers IPN.
        If SecType = "IPN Sections" Then
            RadiusColumns = " r1, r2,"
        Else
            RadiusColumns = " r,"
        End If

        ' Doubling single quotes keeps an apostrophe in SecProfile inside the string literal, so
        ' O'X becomes 'O''X' in the query. The column list must match the names read below,
        ' because the reads index DBDT by those names.
        Query = "SELECT Designation, A, h, bf, tf, tw, d," & RadiusColumns & " Iy, Iz, Wely, Welz, Wply, Wplz FROM " & TableName & " WHERE Designation = '" & Replace(SecProfile, "'", "''") & "';"

        SQL.ExecQuery(Query)
        ' On failure the caller gets a freshly constructed HProfile with default field values
        ' instead of an exception.
        If SQL.HasException(True) Then Return SectionProperties

        ' Only the first returned row is read. Area is scaled by 100, so a stored A of 53.8 gives
        ' Ax = 5380.
        SectionProperties.Ax = SQL.DBDT.Rows(0)("A") * 100.0
        SectionProperties.h = SQL.DBDT.Rows(0)("h")
        SectionProperties.bf = SQL.DBDT.Rows(0)("bf")
        SectionProperties.tf = SQL.DBDT.Rows(0)("tf")
        SectionProperties.tw = SQL.DBDT.Rows(0)("tw")
        SectionProperties.d = SQL.DBDT.Rows(0)("d")

        ' The radius fields that were not queried are set explicitly to 0, so only the queried
        ' radius form carries a value from the table.
        If SecType = "IPN Sections" Then
            SectionProperties.r = 0
            SectionProperties.r1 = SQL.DBDT.Rows(0)("r1")
            SectionProperties.r2 = SQL.DBDT.Rows(0)("r2")
        Else
            SectionProperties.r = SQL.DBDT.Rows(0)("r")
            SectionProperties.r1 = 0
            SectionProperties.r2 = 0
        End If

        ' k is half the difference between the overall depth h and the depth d. For h = 300 and d
        ' = 248 this gives k = 26.
        SectionProperties.k = (SectionProperties.h - SectionProperties.d) / 2

        ' The table's y and z axes map to the structure's x and y, so Iy feeds Ix and Iz feeds Iy.
        ' Each is scaled by 10000, so a stored 8356 becomes 83,560,000.
        SectionProperties.Ix = SQL.DBDT.Rows(0)("Iy") * 10000.0
        SectionProperties.Iy = SQL.DBDT.Rows(0)("Iz") * 10000.0

        ' The elastic moduli Wely and Welz become Sx and Sy with the same y-to-x and z-to-y
        ' mapping, scaled by 1000.
        SectionProperties.Sx = SQL.DBDT.Rows(0)("Wely") * 1000.0
        SectionProperties.Sy = SQL.DBDT.Rows(0)("Welz") * 1000.0

        ' The plastic moduli Wply and Wplz become Zx and Zy the same way, so a stored 628.4 gives
        ' 628,400.
        SectionProperties.Zx = SQL.DBDT.Rows(0)("Wply") * 1000.0
        SectionProperties.Zy = SQL.DBDT.Rows(0)("Wplz") * 1000.0

        Return SectionProperties

    End Function

    ''' <summary>
    ''' Populate section profiles in the CB combobox based on database and section type
    ''' </summary>
    ''' <param name="SecDatabase"></param>
    ''' <param name="SecType"></param>
    ''' <param name="CB"></param>
    ''' <remarks></remarks>
    Public Sub PopulateProfiles(ByVal SecDatabase As String, _
                                ByVal SecType As String, ByVal CB As System.Windows.Forms.ComboBox) _
                                     Implements IRetrieveProperties.PopulateProfiles

        ' Opens the same SectionsDB.mdf as FetchIHSectionData, so the designations listed here
        ' come from the tables that method queries.
        SQL = New SQLDB2LocalDB("Data Source=(LocalDB)\v11.0; AttachDbFilename=" & DBLoc & "\SectionsDB.mdf;Integrated Security=True; Connect Timeout=30")
        Dim Query As String = ""
        Dim condition As String = ""
        TableName = ""

        Select Case SecDatabase
            Case "Indian"
                ' For Indian sections, condition carries the family letters because all families
                ' share the [Indian] table.
                TableName = "[Indian]"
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
                    Case "M Sections"

                    Case "S Sections"

                    Case "HP Sections"
                        TableName = "[US-HP(M)]"
                        condition = "HP"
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

            Case Else

        End Select

        ' condition is a substring pattern. It keeps only designations that
        ' contain the family letters, which is what separates HE from HL rows in the shared
        ' [EU-HEHL] table and the families in the single [Indian] table.
        Query = "SELECT Designation FROM " & TableName & " WHERE Designation LIKE '%" & condition & "%';"

        SQL.ExecQuery(Query)
        ' If the query fails, the method returns before touching CB, so the combo box keeps its
        ' existing items and selection.
        If SQL.HasException(True) Then Exit Sub

        ' Clearing happens only after a successful query, so the old list is replaced instead of
        ' appended to.
        CB.Items.Clear()

        ' Items are added in the order the rows come back, since the query has no ORDER BY.
        For Each r As DataRow In SQL.DBDT.Rows
            CB.Items.Add(r("Designation").ToString)
        Next

        ' After Clear the index is -1, so setting it to 0 moves the selection to the first
        ' designation and raises SelectedIndexChanged for any handler on CB.
        CB.SelectedIndex = 0
        ' Resets the shared field after the list is built. The other methods also clear TableName
        ' themselves when they start.
        TableName = vbNullString

    End Sub

    ''' <summary>
    ''' Fetches detailed material properties based on material database and grade
    ''' </summary>
    ''' <param name="MaterialDB"></param>
    ''' <param name="MaterialGrade"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function FetchMaterialProperties(ByVal MaterialDB As String, _
                                            ByVal MaterialGrade As String) As DataStructures.MaterialData _
                                                 Implements IRetrieveProperties.FetchMaterialProperties

        ' Grades are read from MaterialsDB.mdf, the same file PopulateMaterialGrades lists from.
        SQL = New SQLDB2LocalDB("Data Source=(LocalDB)\v11.0; AttachDbFilename=" & DBLoc & "\MaterialsDB.mdf;Integrated Security=True; Connect Timeout=30")
        Dim Query As String = ""
        Dim FuColumn As String = ""
        Dim FyColumn As String = ""
        Dim MaterialProperties As New DataStructures.MaterialData
        TableName = ""

        ' Each standard stores its strengths under differently named columns. The case therefore
        ' picks the table and both column names together, and the query and the reads below depend
        ' on all three agreeing.
        Select Case MaterialDB
            Case "IS800-2007"
                TableName = "[IS800-2007]"
                FuColumn = "Fu"
                FyColumn = "Fy20-"

            Case "IS2062"
                TableName = "[IS2062]"
                FuColumn = "Fu"
                FyColumn = "Fy20-"

            Case "EN10025-2-T7"
                TableName = "[EN10025-2-T7]"
                FuColumn = "Fu3-"
                FyColumn = "Fy16-"

            Case "EN10025-2-T8"
                TableName = "[EN10025-2-T8]"
                FuColumn = "Fu3-"
                FyColumn = "Fy16-"

            Case "EN10025-3"
                TableName = "[EN10025-3]"
                FuColumn = "Fu100-"
                FyColumn = "Fy16-"

            Case "EN10025-4"
                TableName = "[EN10025-4]"
                FuColumn = "Fu40-"
                FyColumn = "Fy16-"

            Case "EN10025-5"
                TableName = "[EN10025-5]"
                FuColumn = "Fu3-"
                FyColumn = "Fy16-"

            Case "GBT1591-1994"
                TableName = "[GBT1591-1994]"
                FuColumn = "Fu"
                FyColumn = "Fy16-"

            Case "GBT1591-2008"
                TableName = "[GBT1591-2008]"
                FuColumn = "Fu40-"
                FyColumn = "Fy16-"

            Case "ASTM"
                TableName = "[ASTM]"
                FuColumn = "Fu"
                FyColumn = "Fy"

        End Select

        ' Column names are wrapped in brackets because names such as Fy16- contain a hyphen. The
        ' grade is quote-doubled in the same way as the section designation.
        Query = "SELECT [Classification], [" & FuColumn & "], [" & FyColumn & "] FROM " & TableName & " WHERE [Classification] = '" & Replace(MaterialGrade, "'", "''") & "';"

        SQL.ExecQuery(Query)
        ' A failed query returns a MaterialData with default values.
        If SQL.HasException(True) Then Return MaterialProperties

        ' A strength cell that is not numeric is kept as text in strFu, with Fu set to 0. Fu alone
        ' therefore does not show whether a value was found, and strFu has to be checked as well.
        If IsNumeric((SQL.DBDT.Rows(0)(FuColumn))) Then
            MaterialProperties.Fu = SQL.DBDT.Rows(0)(FuColumn)
        Else
            MaterialProperties.Fu = 0
            MaterialProperties.strFu = SQL.DBDT.Rows(0)(FuColumn)
        End If

        ' Fy follows the same rule, with non-numeric text stored in strFy.
        If IsNumeric((SQL.DBDT.Rows(0)(FyColumn))) Then
            MaterialProperties.Fy = SQL.DBDT.Rows(0)(FyColumn)
        Else
            MaterialProperties.Fy = 0
            MaterialProperties.strFy = SQL.DBDT.Rows(0)(FyColumn)
        End If

        Return MaterialProperties

    End Function

    ''' <summary>
    ''' Populates material grades in the CB combo box based on the material database
    ''' </summary>
    ''' <param name="MaterialDB"></param>
    ''' <param name="CB"></param>
    ''' <remarks></remarks>
    Public Sub PopulateMaterialGrades(ByVal MaterialDB As String,
                                       ByVal CB As System.Windows.Forms.ComboBox) _
                                            Implements IRetrieveProperties.PopulateMaterialGrades

        ' Uses the same table names as FetchMaterialProperties. The two Select Case blocks must
        ' list the same standards, or a grade shown here would have no table to fetch from.
        SQL = New SQLDB2LocalDB("Data Source=(LocalDB)\v11.0; AttachDbFilename=" & DBLoc & "\MaterialsDB.mdf;Integrated Security=True; Connect Timeout=30")
        Dim Query As String = ""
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
                TableName = "[ASTM]"
        End Select

        ' There is no WHERE clause, so every Classification in the chosen table is listed in the
        ' order the server returns it.
        Query = "SELECT Classification from " & TableName

        SQL.ExecQuery(Query)
        ' On failure the method exits before clearing, so the combo box keeps its previous
        ' contents.
        If SQL.HasException(True) Then Exit Sub

        CB.Items.Clear()

        For Each r As DataRow In SQL.DBDT.Rows
            CB.Items.Add(r("Classification").ToString)
        Next

        ' Selecting the first grade raises SelectedIndexChanged on CB, as in PopulateProfiles.
        CB.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Fetches Bolt Material properties based on Bolt Material database and grade
    ''' </summary>
    ''' <param name="BoltDB"></param>
    ''' <param name="BoltGrade"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function FetchBoltsProperties(ByVal BoltDB As String, ByVal BoltGrade As String) As DataStructures.BoltData _
                                             Implements IRetrieveProperties.FetchBoltsProperties

        ' Bolt data is read from BoltDB.mdf, and all three shown codes use the same Fnt and Fnv
        ' column pair.
        SQL = New SQLDB2LocalDB("Data Source=(LocalDB)\v11.0; AttachDbFilename=" & DBLoc & "\BoltDB.mdf;Integrated Security=True; Connect Timeout=30")
        Dim Query As String = ""
        Dim FuColumn As String = ""
        Dim FyColumn As String = ""
        Dim BoltProperties As New DataStructures.BoltData
        TableName = ""

        Select Case BoltDB
            Case "AISC360-05"
                TableName = "[AISC360-05]"
                FuColumn = "Fnt"
                FyColumn = "Fnv"

            Case "AISC360-10"
                TableName = "[AISC360-10]"
                FuColumn = "Fnt"
                FyColumn = "Fnv"

            Case "AISC360-16"
                TableName = "[AISC360-16]"
                FuColumn = "Fnt"
                FyColumn = "Fnv"

        End Select

        ' The query has the same shape as in FetchMaterialProperties: bracketed column names and a
        ' quote-doubled grade compared against Classification.
        Query = "SELECT [Classification], [" & FuColumn & "], [" & FyColumn & "] FROM " & TableName & " WHERE [Classification] = '" & Replace(BoltGrade, "'", "''") & "';"

        SQL.ExecQuery(Query)
        ' A failed query returns a default BoltData.
        If SQL.HasException(True) Then Return BoltProperties

        ' For these bolt codes, FuColumn holds the tension column (Fnt) and FyColumn
        ' the shear column (Fnv).
        Select Case BoltDB
            Case "AISC360-05", "AISC360-10", "AISC360-16"
                ' Unlike the material lookup, there is no IsNumeric test here, and the cell values
                ' are assigned directly to Fnt and Fnv.
                BoltProperties.Fnt = SQL.DBDT.Rows(0)(FuColumn)
                BoltProperties.Fnv = SQL.DBDT.Rows(0)(FyColumn)
            Case Else
                BoltProperties.Fu = SQL.DBDT.Rows(0)(FuColumn)
                BoltProperties.Fy = SQL.DBDT.Rows(0)(FyColumn)
        End Select

        Return BoltProperties

    End Function

    ''' <summary>
    ''' Populates Bolt grades in the combobox CB based on bolt database
    ''' </summary>
    ''' <param name="BoltDB"></param>
    ''' <param name="CB"></param>
    ''' <remarks></remarks>
    Public Sub PopulateBoltsGrades(ByVal BoltDB As String, ByVal CB As System.Windows.Forms.ComboBox) _
                                        Implements IRetrieveProperties.PopulateBoltsGrades

        ' Lists grades from the same BoltDB.mdf tables that FetchBoltsProperties reads, so its
        ' three code names must stay in step with that method.
        SQL = New SQLDB2LocalDB("Data Source=(LocalDB)\v11.0; AttachDbFilename=" & DBLoc & "\BoltDB.mdf;Integrated Security=True; Connect Timeout=30")
        Dim Query As String = ""
        TableName = ""

        Select Case BoltDB
            Case "AISC360-05"
                TableName = "[AISC360-05]"

            Case "AISC360-10"
                TableName = "[AISC360-10]"

            Case "AISC360-16"
                TableName = "[AISC360-16]"

        End Select

        ' Every Classification in the selected table is listed, in the order returned.
        Query = "SELECT Classification from " & TableName

        SQL.ExecQuery(Query)
        If SQL.HasException(True) Then Exit Sub

        CB.Items.Clear()

        For Each r As DataRow In SQL.DBDT.Rows
            CB.Items.Add(r("Classification").ToString)
        Next

        ' After Clear the selection moves from -1 to 0, which raises SelectedIndexChanged on CB.
        CB.SelectedIndex = 0

    End Sub

End Class
