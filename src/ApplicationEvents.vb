Namespace My
    ' Startup: the data path from the registry, the tpData connection pointed at it, and, when the
    ' command line names an "Export Lists for Timer" file, the name sync printed instead of the
    ' dialog: Quickbooks.exe FILE [COMPANY].
    Partial Friend Class MyApplication
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            CheckForExistingInstance()
            If TPGetDataPath() = False Then
                MsgBox("The data path is not set.", vbCritical)
                e.Cancel = True
                Return
            End If
            My.Settings("tpDataConnectionString") = TPChangeDatabaseDataSource(My.Settings("tpDataConnectionString"), tpDataPath.Database)
            If e.CommandLine.Count > 0 Then
                tpQB_Def.ImportPath = e.CommandLine(0)
                tpptrCompany = If(e.CommandLine.Count > 1, Val(e.CommandLine(1)), 0)
                If tpSyncNames() Then
                    Dim tpIdx As Integer = 0
                    Do While tpQBList(tpIdx).FullName IsNot Nothing
                        Console.WriteLine(tpQBList(tpIdx).FullName & vbTab & tpQBList(tpIdx).MatchingProfile)
                        tpIdx += 1
                    Loop
                End If
                e.Cancel = True
            End If
        End Sub
    End Class
End Namespace
