''' <summary>
''' Reads the Timer export file and matches its employees to profiles, all through shared module
''' state: the header fields, tpQBList (whose first entry with no FullName ends the list) and
''' tpQBNames. The constructor clears tpQBList because later checks look at its entries. A broken or
''' missing file must show exactly one message box and return False. Started with a file and a
''' company, the program prints each employee with its matching profile.
''' </summary>
Public Class QuickBooksFileTests
    Public Sub New()
        Array.Clear(tpQBList, 0, tpQBList.Length)
    End Sub

    <Fact>
    Public Sub ReadsTheHeaderAndEveryEmployee()
        Assert.True(Read_QuickBooks_Import_File(WriteFile(TimerFile)))
        Assert.Equal({"8", "0", "Rock Castle Construction", "1199174400"}, {tpQBVer, tpQBRelease, tpQBCompany, tpQBFileCreation})
        Assert.Equal({"Smith, John Q", "John", "Q", "Smith"}, {tpQBList(0).FullName, tpQBList(0).FirstName, tpQBList(0).MI, tpQBList(0).LastName})
        Assert.Equal({"Doe, Jane", "Jane", "", "Doe"}, {tpQBList(1).FullName, tpQBList(1).FirstName, tpQBList(1).MI, tpQBList(1).LastName})
        Assert.Null(tpQBList(2).FullName)
    End Sub

    <Fact>
    Public Sub RefusesAFileWithoutTheTimerHeaderOrWithoutEmployees()
        Dim result As Boolean = True
        ' Dropping the first character breaks the "!TIMERHDR" line that marks the file.
        Assert.Equal(1, MessageBoxesShownBy(Sub() result = Read_QuickBooks_Import_File(WriteFile(TimerFile.Substring(1)))))
        Assert.False(result)
        ' Everything before the first EMP line, then the closing !ENDEMP: a valid header with no
        ' employees.
        Dim withoutEmployees As String = TimerFile.Substring(0, TimerFile.IndexOf("EMP" & vbTab & "Smith")) & "!ENDEMP" & vbCrLf
        Assert.Equal(1, MessageBoxesShownBy(Sub() result = Read_QuickBooks_Import_File(WriteFile(withoutEmployees))))
        Assert.False(result)
        Assert.Null(tpQBList(0).FullName)
    End Sub

    Private Sub AddPeople()
        InstallDataFolder()
        Sql("tpData.mdb", "INSERT INTO tblPerson (idxPerson, NameLast, NameFirst, NameMiddle) VALUES (1, 'Smith', 'John', 'Q'), (2, 'Doe', 'Jane', '')")
        ' Profile 10 belongs to company 1 and profile 20 to company 2, so which employee matches
        ' depends on tpptrCompany.
        Sql("tpData.mdb", "INSERT INTO tblProfile (idxProfile, ptrPerson, NameDisplay, ptrCompany) VALUES (10, 1, 'J Smith', 1), (20, 2, 'J Doe', 2)")
    End Sub

    <Fact>
    Public Sub SyncMatchesEachEmployeeToAProfileOfTheCompanyByName()
        AddPeople()
        tpQB_Def.ImportPath = WriteFile(TimerFile)
        tpptrCompany = 1
        tpQBNames(1) = "left from an earlier sync"
        ' Stale entries from an earlier sync, which tpSyncNames has to clear.
        tpQBList(2).FullName = "Left, From An Earlier Sync"
        Assert.True(tpSyncNames())
        Assert.Equal({"J Smith", "1", "10"}, {tpQBList(0).MatchingProfile, CStr(tpQBList(0).tpPersonIdx), CStr(tpQBList(0).tpProfileIdx)})
        Assert.Equal({"", "0", "0"}, {tpQBList(1).MatchingProfile, CStr(tpQBList(1).tpPersonIdx), CStr(tpQBList(1).tpProfileIdx)})
        ' A match stores the first, middle and last name in tpQBNames; the unmatched employee's
        ' slot ends up empty.
        Assert.Equal({"John Q Smith", ""}, {tpQBNames(0), tpQBNames(1)})
        Assert.Null(tpQBList(2).FullName)
    End Sub

    <Fact>
    Public Sub SyncRefusesAMissingFile()
        tpQB_Def.ImportPath = NewFolder() & "missing.iif"
        Dim result As Boolean = True
        Assert.Equal(1, MessageBoxesShownBy(Sub() result = tpSyncNames()))
        Assert.False(result)
    End Sub

    <Fact>
    Public Sub StartedWithAFileAndACompanyPrintsEachEmployeeWithItsProfile()
        AddPeople()
        ' With company 2, only the second employee matches; the first still prints, with an empty
        ' profile after the tab.
        Assert.Equal("Smith, John Q" & vbTab & vbLf & "Doe, Jane" & vbTab & "J Doe" & vbLf,
                     Run("mono", "Quickbooks.exe """ & WriteFile(TimerFile) & """ 2"))
    End Sub
End Class
