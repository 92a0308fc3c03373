' What the tests share: a data folder installed by stubs/setup-data, rows added with sqlite3, the
' export file, and message boxes answered as a user answers them.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module TestData
    ''' <summary>
    ''' Lines starting with "!" name the columns of the lines under them. Tests cut this text to
    ''' build broken files. The second employee leaves INIT and MIDINIT empty.
    ''' </summary>
    Public Const TimerFile As String =
        "!TIMERHDR" & vbTab & "VER" & vbTab & "REL" & vbTab & "COMPANYNAME" & vbTab & "IMPORTEDBEFORE" & vbTab & "FROMTIMER" & vbTab & "COMPANYCREATETIME" & vbCrLf &
        "TIMERHDR" & vbTab & "8" & vbTab & "0" & vbTab & "Rock Castle Construction" & vbTab & "N" & vbTab & "N" & vbTab & "1199174400" & vbCrLf &
        "!HDR" & vbTab & "PROD" & vbTab & "VER" & vbCrLf &
        "HDR" & vbTab & "QuickBooks Pro" & vbTab & "Version 17.0D" & vbCrLf &
        "!EMP" & vbTab & "NAME" & vbTab & "REFNUM" & vbTab & "TIMESTAMP" & vbTab & "INIT" & vbTab & "FIRSTNAME" & vbTab & "MIDINIT" & vbTab & "LASTNAME" & vbCrLf &
        "EMP" & vbTab & "Smith, John Q" & vbTab & "1" & vbTab & "123" & vbTab & "JQS" & vbTab & "John" & vbTab & "Q" & vbTab & "Smith" & vbCrLf &
        "EMP" & vbTab & "Doe, Jane" & vbTab & "2" & vbTab & "124" & vbTab & "" & vbTab & "Jane" & vbTab & "" & vbTab & "Doe" & vbCrLf &
        "!ENDEMP" & vbCrLf

    Function NewFolder() As String
        ' Each call makes a fresh folder ending in "/", so callers can append file names directly.
        Dim folder As String = Path.Combine(Path.GetTempPath(), "quickbooks-tests", Guid.NewGuid().ToString("N")) & "/"
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    Function WriteFile(text As String) As String
        Dim fileName As String = NewFolder() & "timer.iif"
        File.WriteAllText(fileName, text)
        Return fileName
    End Function

    Function Run(program As String, arguments As String) As String
        Dim info As New ProcessStartInfo(program, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True,
            .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory}
        Using started As Process = Process.Start(info)
            ' Output is read to the end before WaitForExit, the order that keeps the process from
            ' blocking on a full output pipe. A nonzero exit code fails the test.
            Dim output As String = started.StandardOutput.ReadToEnd()
            started.WaitForExit()
            Assert.Equal(0, started.ExitCode)
            Return output
        End Using
    End Function

    ' Installs a data folder with stubs/setup-data, then starts as the program does: the data path
    ' from the registry, the tpData connection pointed at it.
    Function InstallDataFolder() As String
        Dim repo As String = AppDomain.CurrentDomain.BaseDirectory
        ' Walks up from the test binaries' folder to the first directory that holds
        ' stubs/setup-data.
        Do Until File.Exists(Path.Combine(repo, "stubs", "setup-data"))
            repo = Path.GetDirectoryName(repo.TrimEnd("/"c))
        Loop
        Dim folder As String = NewFolder()
        Run("bash", """" & Path.Combine(repo, "stubs", "setup-data") & """ " & folder)
        Assert.True(TPGetDataPath())
        Assert.Equal(folder, tpDataPath.Root)
        ' Set directly, as startup does. The old connection string doesn't carry into the result,
        ' as ChangeDatabaseDataSourceBuildsAJetConnectionString shows.
        Global.Quickbooks.My.MySettings.Default("tpDataConnectionString") = TPChangeDatabaseDataSource("", tpDataPath.Database)
        Return folder
    End Function

    Function Sql(database As String, statement As String) As String
        ' The statement goes inside double quotes, so SQL text in it uses single quotes; Trim
        ' drops the final newline.
        Return Run("sqlite3", """" & tpDataPath.Root & database & """ """ & statement & """").Trim()
    End Function

    ' Runs action, pressing OK on each message box that it shows; gives the number of boxes.
    Function MessageBoxesShownBy(action As Action) As Integer
        Dim shown As Integer = 0
        ' A WinForms timer ticks on the UI thread, so it runs while a modal message box pumps
        ' messages inside action. Each tick closes and counts every open form except the pay-code
        ' dialog.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       ' ToList takes a copy first, since closing a form changes
                                       ' OpenForms.
                                       For Each box As Form In Application.OpenForms.OfType(Of Form).Where(Function(f) TypeOf f IsNot DiaPayCodesExtended).ToList()
                                           shown += 1
                                           box.Close()
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return shown
    End Function
End Module
