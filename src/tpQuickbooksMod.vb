' Reads a tab-separated QuickBooks timer export into module-level globals and matches its
' employees against stored profiles. tpSyncNames checks tpQB_Def.ImportPath and then calls
' Read_QuickBooks_Import_File, which fills the version and company globals and tpQBList. It then
' looks up each listed employee for company tpptrCompany and records matches in tpQBList and
' tpQBNames. ImportPath and tpptrCompany must be set before tpSyncNames runs.
Imports System.IO
Imports System.Data.OleDb
Module tpQuickbooksMod
    Public Structure QB_Def_Rec
        Public ImportPath As String
        Public ExportPath As String
        Public FileName As String
    End Structure
    Public tpQBVer As String
    Public tpQBRelease As String
    Public tpQBCompany As String
    Public tpQBFileCreation As String
    Public tpPayPeriodFileName As String

    Public tpQB_Def As QB_Def_Rec

    ''' <summary>
    ''' Indexes 0 to 2000; matched names are packed from index 0 and every later slot is set to an
    ''' empty string.
    ''' </summary>
    Public tpQBNames(2000) As String

    Public Structure QBList
        Public FirstName As String
        Public LastName As String
        Public MI As String
        Public FullName As String
        Public MatchingProfile As String
        Public tpPersonIdx As Double
        Public tpProfileIdx As Double
    End Structure
    ''' <summary>
    ''' The first entry whose FullName is Nothing marks the end of the list.
    ''' </summary>
    Public tpQBList(2000) As QBList

    Public tpptrCompany As Double

    Public Function Read_QuickBooks_Import_File(ByVal ImportFile As String) As Boolean
        Dim Lines() As String = File.ReadAllText(ImportFile).Split(ControlChars.CrLf)
        'First Line Contains the !TIMERHDR file header and additional information
        Dim CurLine As String() = Lines(0).Split(vbTab)
        If CurLine(0).Trim <> "!TIMERHDR" Then
            MsgBox("The selected file is not a valid QuickBooks Data File.", vbCritical) : Return False
        End If
        ' Fields 1, 2, 3 and 6 of the second line hold the version, release, company and file
        ' creation values.
        CurLine = Lines(1).Split(vbTab)
        tpQBVer = CurLine(1).Trim : tpQBRelease = CurLine(2).Trim
        tpQBCompany = CurLine(3).Trim : tpQBFileCreation = CurLine(6).Trim
        Dim Idx As Integer = 2
        ' Each loop exits with Idx one past the line it matched, so after the two scans Idx points
        ' at the line following !EMP.
        Do
            CurLine = Lines(Idx).Split(vbTab)
            Idx += 1
        Loop Until CurLine(0).Trim = "!HDR" Or Idx = Lines.GetUpperBound(0) - 1

        CurLine = Lines(Idx).Split(vbTab)
        Do
            CurLine = Lines(Idx).Split(vbTab)
            Idx += 1
        Loop Until CurLine(0).Trim = "!EMP" Or Idx > Lines.GetUpperBound(0) - 1

        'Get the list of employees from Quickbooks
        CurLine = Lines(Idx).Split(vbTab)
        ' The line right after !EMP must be an EMP row, otherwise there are no employees to read.
        If CurLine(0).Trim <> "EMP" Then
            MsgBox("This file does not contain any employees." & ControlChars.CrLf & ControlChars.CrLf & _
                   "Check to make sure that you have selected the correct file and try again.", vbExclamation) : Return False
        End If
        ' ReDim resets every entry, so FullName returns to Nothing and marks the end of the new
        ' list.
        ReDim tpQBList(2000)
        Dim tpIdx As Integer = 0
        ' The line at the last index is split but never stored, and the first non-EMP line also
        ' ends the loop.
        Do While CurLine(0).Trim = "EMP" And Idx <> Lines.GetUpperBound(0)
            ' Field 1 is the full name; fields 5, 6 and 7 are first name, middle initial and last
            ' name.
            tpQBList(tpIdx).FullName = CurLine(1).Trim
            tpQBList(tpIdx).FirstName = CurLine(5).Trim
            tpQBList(tpIdx).LastName = CurLine(7).Trim
            tpQBList(tpIdx).MI = CurLine(6).Trim
            tpQBList(tpIdx).MatchingProfile = ""
            Idx += 1
            CurLine = Lines(Idx).Split(vbTab)
            tpIdx += 1
        Loop
        Return True
    End Function
    Public Function tpSyncNames() As Boolean
        Dim tpTimerDataSet As New dsExtractData
        Dim tpTimerProfileTableAdaptor As New dsExtractDataTableAdapters.tblProfileTableAdapter

        tpSyncNames = False
        If File.Exists(tpQB_Def.ImportPath) = False Then
            MsgBox("The 'Export Lists for Timer..' File does not exist!" & ControlChars.CrLf & ControlChars.CrLf & _
                   "Locate the file or recreate the file from QuickBooks Pro.", vbCritical)
            Return False
        End If
        Cursor.Current = Cursors.WaitCursor
        Dim tpIdx As Integer = 0, tpNameIdx As Integer = 0
        tpSyncNames = Read_QuickBooks_Import_File(tpQB_Def.ImportPath)
        If tpSyncNames = True Then
            Do While tpQBList(tpIdx).FullName IsNot Nothing
                ' The lookup uses company, last name, middle initial and first name, and only the
                ' first returned row is used.
                tpTimerProfileTableAdaptor.FillByName(tpTimerDataSet.tblProfile, tpptrCompany, tpQBList(tpIdx).LastName, tpQBList(tpIdx).MI, tpQBList(tpIdx).FirstName)
                With tpTimerDataSet.tblProfile
                    If .Rows.Count > 0 Then
                        tpQBList(tpIdx).MatchingProfile = .Rows(0).Item("NameDisplay")
                        tpQBList(tpIdx).tpPersonIdx = .Rows(0).Item("ptrPerson")
                        tpQBList(tpIdx).tpProfileIdx = .Rows(0).Item("idxProfile")
                        ' An empty middle initial leaves two spaces, so "Ann", "" and "Lee" become
                        ' "Ann  Lee".
                        tpQBNames(tpNameIdx) = tpQBList(tpIdx).FirstName.Trim & " " & tpQBList(tpIdx).MI.Trim & " " & tpQBList(tpIdx).LastName.Trim
                        tpNameIdx += 1
                    Else
                        ' Unmatched employees are not added to tpQBNames, so its indexes do not
                        ' line up with those of tpQBList.
                        tpQBList(tpIdx).MatchingProfile = "" : tpQBList(tpIdx).tpPersonIdx = 0 : tpQBList(tpIdx).tpProfileIdx = 0
                    End If
                End With
                tpIdx += 1
            Loop
        End If
        ' This loop also runs when reading fails; tpNameIdx is then 0, so every name slot is
        ' cleared.
        For tpIdx = tpNameIdx To 2000
            tpQBNames(tpIdx) = ""
        Next
        Cursor.Current = Cursors.Default
        Return tpSyncNames
    End Function
End Module
