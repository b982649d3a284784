Imports System.IO
Imports System.Xml
Imports System.Windows.Forms

Public Class RetrievePropertiesXML
	Implements IRetrieveProperties
	Private SecData As New DataStructures.HProfile
	Private MatData As New DataStructures.MaterialData
	''' <summary>
	''' Shared path written by every helper before loading; the fetch helpers reset it to Nothing
	''' afterwards, while the list helpers leave their last path in place.
	''' </summary>
	Private xmlFName As String = ""
	''' <summary>
	''' Read once when the object is built, so a later change of the process working directory does
	''' not move where the tables are looked for.
	''' </summary>
	Private CurDir As String = System.Environment.CurrentDirectory

	''' <summary>
	''' The Indian database uses a single table for all its types. Any database or type without a
	''' branch that sets a table leaves DBTable empty, so the path ends in "\.cdt" and the
	''' missing-file message follows unless such a file exists.
	''' </summary>
	Public Function FetchIHSectionData(ByVal SecDatabase As String, ByVal SecType As String, ByVal SecProfile As String) As DataStructures.HProfile Implements IRetrieveProperties.FetchIHSectionData
		Dim DBTable As String = ""

		Select Case (SecDatabase)
			Case "Indian"
				DBTable = "[Indian]"
				Select Case (SecType)
					Case "LB Sections"
					Case "JB Sections"
					Case "MB Sections"
					Case "HB Sections"
					Case "WB Sections"
				End Select

			Case "European"
				Select Case (SecType)
					Case "HD Sections"
						DBTable = "[EU-HD]"
					Case "HE Sections"
						DBTable = "[EU-HE]"
					Case "HL Sections"
						DBTable = "[EU-HL]"
					Case "HP Sections"
						DBTable = "[EU-HP]"
					Case "IPE Sections"
						DBTable = "[EU-IPE]"
					Case "IPN Sections"
						DBTable = "[EU-IPN]"
				End Select
			Case "American"
				Select Case (SecType)
					Case "W Sections"
						DBTable = "[US-W(M)]"
					' M and S types set no table and so reach FetchProfileData with an empty table
					' name.
					Case "M Sections", "S Sections"
					Case "HP Sections"
						DBTable = "[US-HP(M)]"
				End Select

			Case "British"
				Select Case (SecType)
					Case "UB Sections"
						DBTable = "[UK-UB]"
					Case "UC Sections"
						DBTable = "[UK-UC]"
					Case "UBP Sections"
						DBTable = "[UK-UBP]"
				End Select

			Case "Russian"
				Select Case (SecType)
					Case "K Sections"
					Case "SH Sections"
				End Select

			Case "Chinese"
				Select Case (SecType)
					Case "I Sections"
					Case "H Sections"
				End Select

		End Select

		' SecType is passed on because which radius fields are read depends on whether it is
		' exactly "IPN Sections".
		Return FetchProfileData(SecType, SecProfile, DBTable)

	End Function

	''' <summary>
	''' Maps names to tables the same way as FetchIHSectionData, so every designation offered in the
	''' box can be found again when its properties are fetched.
	''' </summary>
	Public Sub PopulateProfiles(ByVal SecDatabase As String, ByVal SecType As String, ByVal CB As ComboBox) Implements IRetrieveProperties.PopulateProfiles
		Dim DBTable As String = ""

		Select Case (SecDatabase)
			Case "Indian"
				DBTable = "[Indian]"
				Select Case (SecType)
					Case "LB Sections"
					Case "JB Sections"
					Case "MB Sections"
					Case "HB Sections"
					Case "WB Sections"
				End Select

			Case "European"
				Select Case (SecType)
					Case "HD Sections"
						DBTable = "[EU-HD]"
					Case "HE Sections"
						DBTable = "[EU-HE]"
					Case "HL Sections"
						DBTable = "[EU-HL]"
					Case "HP Sections"
						DBTable = "[EU-HP]"
					Case "IPE Sections"
						DBTable = "[EU-IPE]"
					Case "IPN Sections"
						DBTable = "[EU-IPN]"
				End Select
			Case "American"
				Select Case (SecType)
					Case "W Sections"
						DBTable = "[US-W(M)]"
					Case "HP Sections"
						DBTable = "[US-HP(M)]"
					Case "S Sections", "M Sections"

				End Select

			Case "British"
				Select Case (SecType)
					Case "UB Sections"
						DBTable = "[UK-UB]"
					Case "UC Sections"
						DBTable = "[UK-UC]"
					Case "UBP Sections"
						DBTable = "[UK-UBP]"
				End Select

			Case "Russian"
				Select Case (SecType)
					Case "K Sections"

					Case "SH Sections"

				End Select

			Case "Chinese"
				Select Case (SecType)
					Case "I Sections"

					Case "H Sections"

				End Select

		End Select

		With CB
			' Clearing first matters because FetchProfileList only appends; without it a change of
			' type would pile the new designations under the old ones.
			.Items.Clear()
			FetchProfileList(DBTable, CB)
			' Setting SelectedIndex to 0 on an empty list would throw, so the first entry is
			' selected only when the table gave at least one name.
			If .Items.Count > 0 Then .SelectedIndex = 0
		End With
	End Sub

	''' <summary>
	''' Builds a fresh HProfile and fills it from the Profile element whose Designation equals
	''' SecProfile exactly, case included. With no match every field keeps its default value, and
	''' because the loop never stops early, a later duplicate designation overwrites an earlier one.
	''' </summary>
	Private Function FetchProfileData(ByVal SecType As String, ByVal SecProfile As String, ByVal DBTable As String) As DataStructures.HProfile
		FetchProfileData = New DataStructures.HProfile

		xmlFName = CurDir & "\XMLDB\Sections\" & DBTable & ".cdt"

		If File.Exists(xmlFName) Then

			Dim xmlDOC As New XmlDocument()
			' With no resolver, Load does not fetch external DTDs or entities named in the file.
			xmlDOC.XmlResolver = Nothing
			xmlDOC.Load(xmlFName)

			Dim profileNode As XmlNode
			' The absolute path requires the root element to be SectionsTable. Each Profile must
			' carry every child read below, since SelectSingleNode returns Nothing for an absent
			' one and reading InnerText then throws.
			Dim nodes As XmlNodeList = xmlDOC.DocumentElement.SelectNodes("/SectionsTable/Profile")
			For Each profileNode In nodes
				If profileNode.SelectSingleNode("Designation").InnerText = SecProfile Then
					FetchProfileData.Designation = profileNode.SelectSingleNode("Designation").InnerText
					' The invariant culture makes a period the decimal separator whatever the
					' regional settings of the machine.
					FetchProfileData.Mass = Convert.ToDouble(profileNode.SelectSingleNode("Mass").InnerText, Globalization.CultureInfo.InvariantCulture)
					FetchProfileData.MassFPS = Convert.ToDouble(profileNode.SelectSingleNode("Mass-fps").InnerText, Globalization.CultureInfo.InvariantCulture)
					FetchProfileData.h = Convert.ToSingle(profileNode.SelectSingleNode("h").InnerText, Globalization.CultureInfo.InvariantCulture)
					FetchProfileData.bf = Convert.ToSingle(profileNode.SelectSingleNode("bf").InnerText, Globalization.CultureInfo.InvariantCulture)
					FetchProfileData.tw = Convert.ToSingle(profileNode.SelectSingleNode("tw").InnerText, Globalization.CultureInfo.InvariantCulture)
					FetchProfileData.tf = Convert.ToSingle(profileNode.SelectSingleNode("tf").InnerText, Globalization.CultureInfo.InvariantCulture)
					' Area is scaled by 100, so a stored 53.8 becomes 5380; below, the second
					' moments use 10000, the moduli 1000 and the i values 10.
					FetchProfileData.Ax = Convert.ToDouble(profileNode.SelectSingleNode("A").InnerText, Globalization.CultureInfo.InvariantCulture) * 100
					FetchProfileData.d = Convert.ToSingle(profileNode.SelectSingleNode("d").InnerText, Globalization.CultureInfo.InvariantCulture)
					' k is half the difference between h and d, e.g. h = 300 and d = 248 give k =
					' 26.
					FetchProfileData.k = (FetchProfileData.h - FetchProfileData.d) / 2
					' ----------------------------------------------------------------------
					' This part caters to ensuring that root and toe radii are selected
					' as per sections
					' ----------------------------------------------------------------------
					If SecType = "IPN Sections" Then
						' IPN profiles carry r1 and r2 and no r or hi, other types the reverse, so
						' the pair not in the file is set to zero rather than read.
						FetchProfileData.r1 = Convert.ToSingle(profileNode.SelectSingleNode("r1").InnerText, Globalization.CultureInfo.InvariantCulture)
						FetchProfileData.r2 = Convert.ToSingle(profileNode.SelectSingleNode("r2").InnerText, Globalization.CultureInfo.InvariantCulture)
						FetchProfileData.r = 0
						FetchProfileData.hi = 0
					Else
						FetchProfileData.r1 = 0
						FetchProfileData.r2 = 0
						FetchProfileData.r = Convert.ToSingle(profileNode.SelectSingleNode("r").InnerText, Globalization.CultureInfo.InvariantCulture)
						FetchProfileData.hi = Convert.ToSingle(profileNode.SelectSingleNode("hi").InnerText, Globalization.CultureInfo.InvariantCulture)
					End If
					' The file's y and z values go into the object's x and y fields respectively,
					' so Iy, Wely, Wply and iSmally all feed x properties.
					FetchProfileData.Ix = Convert.ToDouble(profileNode.SelectSingleNode("Iy").InnerText, Globalization.CultureInfo.InvariantCulture) * 10000
					FetchProfileData.Iy = Convert.ToDouble(profileNode.SelectSingleNode("Iz").InnerText, Globalization.CultureInfo.InvariantCulture) * 10000
					FetchProfileData.Sx = Convert.ToDouble(profileNode.SelectSingleNode("Wely").InnerText, Globalization.CultureInfo.InvariantCulture) * 1000
					FetchProfileData.Sy = Convert.ToDouble(profileNode.SelectSingleNode("Welz").InnerText, Globalization.CultureInfo.InvariantCulture) * 1000
					FetchProfileData.Zx = Convert.ToDouble(profileNode.SelectSingleNode("Wply").InnerText, Globalization.CultureInfo.InvariantCulture) * 1000
					FetchProfileData.Zy = Convert.ToDouble(profileNode.SelectSingleNode("Wplz").InnerText, Globalization.CultureInfo.InvariantCulture) * 1000
					FetchProfileData.rx = Convert.ToDouble(profileNode.SelectSingleNode("iSmally").InnerText, Globalization.CultureInfo.InvariantCulture) * 10
					FetchProfileData.ry = Convert.ToDouble(profileNode.SelectSingleNode("iSmallz").InnerText, Globalization.CultureInfo.InvariantCulture) * 10
				End If
			Next
		Else
			' Also reached when DBTable is empty; the caller then gets a default profile, the same
			' as when no designation matches.
			MsgBox("Looks like the Database file is missing!. Please ensure the proper database file")
			FetchProfileData = New DataStructures.HProfile
		End If
		xmlFName = Nothing

	End Function

	''' <summary>
	''' Appends the Designation of every Profile in file order without checking for duplicates; the
	''' caller clears the box beforehand and picks the first entry afterwards.
	''' </summary>
	Private Sub FetchProfileList(ByVal DBTable As String, ByVal CB As ComboBox)
		xmlFName = CurDir & "\XMLDB\Sections\" & DBTable & ".cdt"

		If File.Exists(xmlFName) Then

			Dim xmlDOC As New XmlDocument()
			xmlDOC.XmlResolver = Nothing
			xmlDOC.Load(xmlFName)

			Dim profileNode As XmlNode
			Dim nodes As XmlNodeList = xmlDOC.DocumentElement.SelectNodes("/SectionsTable/Profile")
			For Each profileNode In nodes
				With CB
					.Items.Add(profileNode.SelectSingleNode("Designation").InnerText)
				End With
			Next
		Else
			MsgBox("Looks like the Database file is missing!. Please ensure the proper database file")
		End If

	End Sub

	''' <summary>
	''' Maps the material standard to its table and stores the fetched grade in MatData as well as
	''' returning it; any other standard name leaves DBTable empty.
	''' </summary>
	Public Function FetchMaterialProperties(ByVal MaterialDB As String, ByVal MaterialGrade As String) As DataStructures.MaterialData Implements IRetrieveProperties.FetchMaterialProperties
		Dim DBTable As String = ""

		Select Case (MaterialDB)
			Case "IS800-2007"
				DBTable = "[IS800-2007]"
			Case "IS2062"
				DBTable = "[IS2062]"
			Case "EN10025-2-T7"
				DBTable = "[EN10025-2-T7]"
			Case "EN10025-2-T8"
				DBTable = "[EN10025-2-T8]"
			Case "EN10025-3"
				DBTable = "[EN10025-3]"
			Case "EN10025-4"
				DBTable = "[EN10025-4]"
			Case "EN10025-5"
				DBTable = "[EN10025-5]"
			Case "GBT1591-1994"
				DBTable = "[GBT1591-1994]"
			Case "GBT1591-2008"
				DBTable = "[GBT1591-2008]"
			Case "ASTM"
				DBTable = "[ASTM]"
		End Select

		MatData = FetchMaterialData(MaterialGrade, DBTable)

		Return MatData
	End Function

	''' <summary>
	''' Follows the same pattern as FetchProfileData for the MaterialTable root. It matches
	''' Classification to the grade and reads only Fu and Fy, so an unknown grade returns default
	''' values and a later duplicate grade wins.
	''' </summary>
	Private Function FetchMaterialData(ByVal MaterialGrade As String, ByVal DBTable As String) As DataStructures.MaterialData
		FetchMaterialData = New DataStructures.MaterialData
		xmlFName = CurDir & "\XMLDB\Materials\" & DBTable & ".cdt"

		If File.Exists(xmlFName) Then

			Dim xmlDOC As New XmlDocument()
			xmlDOC.XmlResolver = Nothing
			xmlDOC.Load(xmlFName)

			Dim materialNode As XmlNode
			Dim nodes As XmlNodeList = xmlDOC.DocumentElement.SelectNodes("/MaterialTable/Material")
			For Each materialNode In nodes
				If materialNode.SelectSingleNode("Classification").InnerText = MaterialGrade Then
					FetchMaterialData.Fu = Convert.ToDouble(materialNode.SelectSingleNode("Fu").InnerText, Globalization.CultureInfo.InvariantCulture)
					FetchMaterialData.Fy = Convert.ToDouble(materialNode.SelectSingleNode("Fy").InnerText, Globalization.CultureInfo.InvariantCulture)
				End If
			Next
		Else
			MsgBox("Looks like the Database file is missing!. Please ensure the proper database file")
			FetchMaterialData = New DataStructures.MaterialData
		End If
		xmlFName = Nothing

	End Function


	Public Sub PopulateMaterialGrades(ByVal MaterialDB As String, ByVal CB As ComboBox) Implements IRetrieveProperties.PopulateMaterialGrades
		Dim DBTable As String = ""

		Select Case (MaterialDB)
			Case "IS800-2007"
				DBTable = "[IS800-2007]"
			Case "IS2062"
				DBTable = "[IS2062]"
			Case "EN10025-2-T7"
				DBTable = "[EN10025-2-T7]"
			Case "EN10025-2-T8"
				DBTable = "[EN10025-2-T8]"
			Case "EN10025-3"
				DBTable = "[EN10025-3]"
			Case "EN10025-4"
				DBTable = "[EN10025-4]"
			Case "EN10025-5"
				DBTable = "[EN10025-5]"
			Case "GBT1591-1994"
				DBTable = "[GBT1591-1994]"
			Case "GBT1591-2008"
				DBTable = "[GBT1591-2008]"
			Case "ASTM"
				DBTable = "[ASTM]"
		End Select

		With CB
			.Items.Clear()
			FetchMaterialGradesList(DBTable, CB)
			' As with profiles, only a non-empty list gets its first grade selected.
			If .Items.Count > 0 Then .SelectedIndex = 0
		End With

	End Sub

	Private Sub FetchMaterialGradesList(ByVal DBTable As String, ByVal CB As ComboBox)
		xmlFName = CurDir & "\XMLDB\Materials\" & DBTable & ".cdt"

		If File.Exists(xmlFName) Then

			Dim xmlDOC As New XmlDocument()
			xmlDOC.XmlResolver = Nothing
			xmlDOC.Load(xmlFName)

			Dim materialNode As XmlNode
			Dim nodes As XmlNodeList = xmlDOC.DocumentElement.SelectNodes("/MaterialTable/Material")
			' Lists every Classification under MaterialTable/Material in file order; a Material
			' without that element makes InnerText throw.
			For Each materialNode In nodes
				With CB
					.Items.Add(materialNode.SelectSingleNode("Classification").InnerText)
				End With
			Next
		Else
			MsgBox("Looks like the Database file is missing!. Please ensure the proper database file")
		End If

	End Sub


	''' <summary>
	''' Only the three AISC360 names map to a table; any other name gives an empty table name and
	''' the missing-file path.
	''' </summary>
	Public Function FetchBoltsProperties(ByVal BoltDB As String, ByVal BoltGrade As String) As DataStructures.BoltData Implements IRetrieveProperties.FetchBoltsProperties
		Dim DBTable As String = ""

		Select Case (BoltDB)
			Case "AISC360-05"
				DBTable = "[AISC360-05]"
			Case "AISC360-10"
				DBTable = "[AISC360-10]"
			Case "AISC360-16"
				DBTable = "[AISC360-16]"
		End Select

		Return FetchBoltData(BoltDB, BoltGrade, DBTable)
	End Function

	Private Function FetchBoltData(ByVal BoltDB As String, ByVal BoltGrade As String, ByVal DBTable As String) As DataStructures.BoltData
		FetchBoltData = New DataStructures.BoltData
		xmlFName = CurDir & "\XMLDB\Bolts\" & DBTable & ".cdt"

		If File.Exists(xmlFName) Then

			Dim xmlDOC As New XmlDocument()
			xmlDOC.XmlResolver = Nothing
			xmlDOC.Load(xmlFName)

			Dim boltNode As XmlNode
			Dim nodes As XmlNodeList = xmlDOC.DocumentElement.SelectNodes("/BoltGradesTable/BoltGrade")
			For Each boltNode In nodes
				If boltNode.SelectSingleNode("Classification").InnerText = BoltGrade Then
					' AISC360 names read Fnt and Fnv and leave Fu and Fy at their defaults; any
					' other name reads Fu and Fy instead, so the file must hold whichever pair
					' applies.
					Select Case (BoltDB)
						Case "AISC360-05", "AISC360-10", "AISC360-16"
							FetchBoltData.Fnt = Convert.ToDouble(boltNode.SelectSingleNode("Fnt").InnerText, Globalization.CultureInfo.InvariantCulture)
							FetchBoltData.Fnv = Convert.ToDouble(boltNode.SelectSingleNode("Fnv").InnerText, Globalization.CultureInfo.InvariantCulture)
						Case Else
							FetchBoltData.Fu = Convert.ToDouble(boltNode.SelectSingleNode("Fu").InnerText, Globalization.CultureInfo.InvariantCulture)
							FetchBoltData.Fy = Convert.ToDouble(boltNode.SelectSingleNode("Fy").InnerText, Globalization.CultureInfo.InvariantCulture)
					End Select
				End If
			Next
		Else
			MsgBox("Looks like the Database file is missing!. Please ensure the proper database file")
			FetchBoltData = New DataStructures.BoltData
		End If
		xmlFName = Nothing
	End Function


	''' <summary>
	''' Uses the same name-to-table mapping as FetchBoltsProperties, so the listed grades match what
	''' FetchBoltData can look up.
	''' </summary>
	Public Sub PopulateBoltsGrades(ByVal BoltDB As String, ByVal CB As ComboBox) Implements IRetrieveProperties.PopulateBoltsGrades
		Dim DBTable As String = ""

		Select Case (BoltDB)
			Case "AISC360-05"
				DBTable = "[AISC360-05]"
			Case "AISC360-10"
				DBTable = "[AISC360-10]"
			Case "AISC360-16"
				DBTable = "[AISC360-16]"
		End Select

		With CB
			.Items.Clear()
			FetchBoltGradesList(DBTable, CB)
			If .Items.Count > 0 Then .SelectedIndex = 0
		End With

	End Sub

	''' <summary>
	''' Adds the Classification of every BoltGrade under BoltGradesTable in file order; the caller
	''' has already cleared the box.
	''' </summary>
	Private Sub FetchBoltGradesList(ByVal DBTable As String, ByVal CB As ComboBox)
		xmlFName = CurDir & "\XMLDB\Bolts\" & DBTable & ".cdt"

		If File.Exists(xmlFName) Then

			Dim xmlDOC As New XmlDocument()
			xmlDOC.XmlResolver = Nothing
			xmlDOC.Load(xmlFName)

			Dim boltNode As XmlNode
			Dim nodes As XmlNodeList = xmlDOC.DocumentElement.SelectNodes("/BoltGradesTable/BoltGrade")
			For Each boltNode In nodes
				With CB
					.Items.Add(boltNode.SelectSingleNode("Classification").InnerText)
				End With
			Next
		Else
			MsgBox("Looks like the Database file is missing!. Please ensure the proper database file")
		End If

	End Sub
End Class
