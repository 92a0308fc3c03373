Imports Microsoft.Win32

''' <summary>
''' Per-user registry key whose values TPGetDataPath reads; the tests blank it or delete it to see
''' what the function returns.
''' </summary>
Public Class DataPathAndHelperTests
    Private Const DataPathKey As String = "Software\ZalvaRex Corporation\Time and Attendance IV\DataPath\"
    Private Const MachineKey As String = "Software\ZalvaRex Corporation\Time and Attendance\"

    <Fact>
    Public Sub DataPathComesFromTheRegistry()
        Dim folder As String = InstallDataFolder()
        ' After InstallDataFolder, Root is the folder with its trailing slash, Drive is "/", UNC
        ' is empty and Database is tpData.mdb inside that folder.
        Assert.Equal({folder, "/", "", folder & "tpData.mdb"}, {tpDataPath.Root, tpDataPath.Drive, tpDataPath.UNC, tpDataPath.Database})
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(DataPathKey)
            key.SetValue("0", "")
        End Using
        ' A blank value named "0" still counts as a set path: the call succeeds and all four
        ' fields come back empty. Once the key is deleted, the call fails.
        Assert.True(TPGetDataPath())
        Assert.Equal({"", "", "", ""}, {tpDataPath.Root, tpDataPath.Drive, tpDataPath.UNC, tpDataPath.Database})
        Registry.CurrentUser.DeleteSubKeyTree(DataPathKey)
        Assert.False(TPGetDataPath())
    End Sub

    <Fact>
    Public Sub SetDataPathWritesTheMachineKey()
        ' The key is created first; tpSetDataPath then stores its argument unchanged as the "Data
        ' Path" value.
        Registry.LocalMachine.CreateSubKey(MachineKey).Close()
        Assert.True(tpSetDataPath("F:\Data\"))
        Using key As RegistryKey = Registry.LocalMachine.OpenSubKey(MachineKey)
            Assert.Equal("F:\Data\", key.GetValue("Data Path"))
        End Using
    End Sub

    <Fact>
    Public Sub ChangeDatabaseDataSourceBuildsAJetConnectionString()
        Assert.Equal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=F:\Data\tpData.mdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD",
                     TPChangeDatabaseDataSource("Data Source=old.mdb", "F:\Data\tpData.mdb"))
    End Sub

    <Fact>
    Public Sub StringHelpers()
        ' HexString puts each character's hex code in brackets, so "AB" becomes [41][42].
        ' TPTrimNull drops CR and LF anywhere and spaces at the ends. TrimNull cuts at the first
        ' null character and then trims spaces.
        Assert.Equal({"[41][42]", "[0A]", ""}, {HexString("AB"), HexString(vbLf), HexString("")})
        Assert.Equal("abc", TPTrimNull("  a" & vbCrLf & "b" & vbCr & "c" & vbLf & "  "))
        Assert.Equal({"ab", "", "ab"}, {TrimNull("ab" & vbNullChar & "cd"), TrimNull(vbNullChar & "ab"), TrimNull("  ab  ")})
    End Sub

    <Fact>
    Public Sub RemoteTimeIsTheWriteTimeOfANewFileInTheFolder()
        Dim folder As String = NewFolder()
        Dim remoteTime As Date = GetRemoteTime(folder, "PC1")
        Assert.True(File.Exists(folder & "PC1.tmp"))
        Assert.InRange(remoteTime, Now.AddSeconds(-5), Now)
        ' A folder that doesn't exist yields 1/1/1900 instead of an error.
        Assert.Equal(#1/1/1900#, GetRemoteTime(folder & "missing", "PC1"))
    End Sub

    <Fact>
    Public Sub ApplicationVersionAndASingleInstance()
        Assert.Equal("1.0.0.0", GetApplicationVersion())
        Assert.Equal(0, MessageBoxesShownBy(AddressOf CheckForExistingInstance))
    End Sub
End Class
