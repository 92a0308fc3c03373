''' <summary>
''' Drives the extended pay-code dialog against real data files. Each test starts from a fresh data
''' folder holding two pay types and one saved code row, for pay type 1 only. The grid shows a block
''' of 12 rows per pay type, with the codes in column 3. OK writes the edits back, inserting a row
''' for the pay type that had none and updating the saved one; Cancel closes the dialog and writes
''' nothing.
''' </summary>
Public Class PayCodeMatchingTests
    Public Sub New()
        InstallDataFolder()
        Sql("tpData.mdb", "INSERT INTO tblPayType VALUES (1, 'Hourly'), (2, 'Salaried')")
        Sql("ExportDef/tpQB.mdb", "INSERT INTO tblQBPayCodes (ptrPayType, QBRegPayCode, QBBonusPayCode) VALUES (1, 'Hourly Wage', 'Bonus')")
    End Sub

    Private Function ShowDialog() As DiaPayCodesExtended
        Dim dialog As New DiaPayCodesExtended()
        dialog.Show()
        Return dialog
    End Function

    <Fact>
    Public Sub LoadShowsABlockOf12RowsForEachPayTypeWithItsSavedCodes()
        Using dialog As DiaPayCodesExtended = ShowDialog()
            Dim grid As DataGridView = dialog.dgvZalvaRex
            ' Two pay types of 12 rows each, so the second block starts at row 12.
            Assert.Equal(24, grid.Rows.Count)
            Assert.Equal({"1", "Hourly", "Regular", "Hourly Wage"}, {grid.Item(0, 0).Value.ToString(), grid.Item(1, 0).Value, grid.Item(2, 0).Value, grid.Item(3, 0).Value})
            Assert.Equal({"", "Bonus", "Bonus"}, {grid.Item(1, 11).Value, grid.Item(2, 11).Value, grid.Item(3, 11).Value})
            Assert.Equal({"2", "Salaried", "Regular"}, {grid.Item(0, 12).Value.ToString(), grid.Item(1, 12).Value, grid.Item(2, 12).Value})
            ' Pay type 2 has no saved row, so its code cells start empty.
            Assert.Null(grid.Item(3, 12).Value)
            Assert.Equal("Personal Time Off (PTO)", grid.Item(2, 19).Value)
        End Using
    End Sub

    <Fact>
    Public Sub OKInsertsTheNewPayTypeAndUpdatesTheSavedOne()
        Using dialog As DiaPayCodesExtended = ShowDialog()
            dialog.dgvZalvaRex.Item(3, 0).Value = "Regular Pay"
            dialog.dgvZalvaRex.Item(3, 12).Value = "Salary"
            ' Row 23 is the last row of the second block, its Bonus row, and it lands in
            ' QBBonusPayCode.
            dialog.dgvZalvaRex.Item(3, 23).Value = "Year End Bonus"
            dialog.btnOK.PerformClick()
            Assert.True(dialog.IsDisposed)
        End Using
        ' sqlite3 prints one row per line with the columns joined by "|"; the pay type comes back
        ' as 1.0, a real value.
        Assert.Equal("1.0|Regular Pay|Bonus" & vbLf & "2.0|Salary|Year End Bonus",
                     Sql("ExportDef/tpQB.mdb", "SELECT ptrPayType, QBRegPayCode, QBBonusPayCode FROM tblQBPayCodes ORDER BY ptrPayType"))
        Using dialog As DiaPayCodesExtended = ShowDialog()
            Assert.Equal({"Regular Pay", "Salary", "Year End Bonus"}, {dialog.dgvZalvaRex.Item(3, 0).Value, dialog.dgvZalvaRex.Item(3, 12).Value, dialog.dgvZalvaRex.Item(3, 23).Value})
        End Using
    End Sub

    <Fact>
    Public Sub CancelSavesNothing()
        Using dialog As DiaPayCodesExtended = ShowDialog()
            dialog.dgvZalvaRex.Item(3, 0).Value = "Regular Pay"
            dialog.dgvZalvaRex.Item(3, 12).Value = "Salary"
            dialog.btnCancel.PerformClick()
            Assert.True(dialog.IsDisposed)
        End Using
        Assert.Equal("1.0|Hourly Wage", Sql("ExportDef/tpQB.mdb", "SELECT ptrPayType, QBRegPayCode FROM tblQBPayCodes"))
    End Sub
End Class
