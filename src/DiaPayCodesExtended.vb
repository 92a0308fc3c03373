' Shows a dialog that maps each pay type to twelve pay codes kept in a separate database. On load
' it points the tpQB connection string at an .mdb under the data root, reads every pay type, and
' adds a block of twelve grid rows per type. Where a saved row exists, that block's fourth column
' is filled from it. OK walks the grid in blocks of twelve and inserts or updates one stored row
' per pay type. The row order built in load must match the column order written in OK.
Imports System.Windows.Forms

Public Class DiaPayCodesExtended
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Dim rowX As Object
        Dim dsQBTA As New dsQBTableAdapters.tblQBPayCodesTableAdapter
        Dim dtQBPayCode As DataTable
        Dim QBPayCodeRow As DataRow

        ' Step 12 relies on load adding exactly twelve rows per pay type, so the grid must hold
        ' whole blocks; with two pay types rowX takes 0 and 12, and rows 12 to 23 belong to the
        ' second type.
        For rowX = 0 To dgvZalvaRex.Rows.Count - 1 Step 12
            Dim TPIdx As Double = dgvZalvaRex.Item(0, rowX).Value
            Dim blnNewRow As Boolean
            ' A match means an update of the first returned row; no match means a new row is
            ' inserted.
            dtQBPayCode = dsQBTA.GetDataByPayType(TPIdx)
            If dtQBPayCode.Rows.Count > 0 Then
                blnNewRow = False
                QBPayCodeRow = dtQBPayCode.Rows(0)
            Else
                blnNewRow = True
                ' NewRow only builds a detached row with the table's columns, so it is added to
                ' the table further down, and only in this case.
                QBPayCodeRow = dtQBPayCode.NewRow
            End If
            QBPayCodeRow("ptrPayType") = TPIdx
            ' Offsets 0 to 11 follow the load order Regular, Overtime 1 to 3, Vacation and so on,
            ' and each code is read from column 3.
            QBPayCodeRow("QBRegPayCode") = dgvZalvaRex.Item(3, rowX + 0).Value
            QBPayCodeRow("QBOT1PayCode") = dgvZalvaRex.Item(3, rowX + 1).Value
            QBPayCodeRow("QBOT2PayCode") = dgvZalvaRex.Item(3, rowX + 2).Value
            QBPayCodeRow("QBOT3PayCode") = dgvZalvaRex.Item(3, rowX + 3).Value
            QBPayCodeRow("QBVacPayCode") = dgvZalvaRex.Item(3, rowX + 4).Value
            QBPayCodeRow("QBSickPayCode") = dgvZalvaRex.Item(3, rowX + 5).Value
            QBPayCodeRow("QBHolPayCode") = dgvZalvaRex.Item(3, rowX + 6).Value
            QBPayCodeRow("QBPTOPayCode") = dgvZalvaRex.Item(3, rowX + 7).Value
            QBPayCodeRow("QBJuryPayCode") = dgvZalvaRex.Item(3, rowX + 8).Value
            QBPayCodeRow("QBBereavementPayCode") = dgvZalvaRex.Item(3, rowX + 9).Value
            QBPayCodeRow("QBSalaryPayCode") = dgvZalvaRex.Item(3, rowX + 10).Value
            QBPayCodeRow("QBBonusPayCode") = dgvZalvaRex.Item(3, rowX + 11).Value
            If blnNewRow Then
                dtQBPayCode.Rows.Add(QBPayCodeRow)
            End If
            ' Update runs once per pay type and writes that block's insert or change back to the
            ' database.
            dsQBTA.Update(dtQBPayCode)
        Next

        Close()
    End Sub

    Private Sub DiaPayCodesExtended_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim rowX As Object
        Dim dsQBTA As New dsQBTableAdapters.tblQBPayCodesTableAdapter
        Dim dsZalvaRexTA As New dsTPDataTableAdapters.tblPayTypeTableAdapter

        ' The result of TPChangeDatabaseDataSource is stored and saved before any adapter query
        ' runs, so the lookups below and later sessions use ExportDef\tpQB.mdb under the data
        ' root.
        My.Settings("tpQBConnectionString") = TPChangeDatabaseDataSource(My.Settings("tpQBConnectionString"), _
            tpCommonMod.tpDataPath.Root & "ExportDef\tpQB.mdb")
        My.Settings.Save()

        'Load all the pay types from ZalvaRex
        Dim dtZalvaRexPayType As DataTable = dsZalvaRexTA.GetData

        'Check to see if we saved anything of them already
        Dim dtInfoFromQB As DataTable
        ' Clearing first keeps a reload from stacking duplicate blocks.
        dgvZalvaRex.Rows.Clear()
        If dtZalvaRexPayType.Rows.Count > 0 Then
            For rowX = 0 To dtZalvaRexPayType.Rows.Count - 1
                Dim TPIdx As Double = dtZalvaRexPayType.Rows(rowX)("idxPayType")
                dtInfoFromQB = dsQBTA.GetDataByPayType(TPIdx)
                If dtInfoFromQB.Rows.Count = 0 Then
                    ' Only the block's first row shows the pay type name, and column 3 stays empty
                    ' when nothing has been saved for this type.
                    dgvZalvaRex.Rows.Add(TPIdx, dtZalvaRexPayType.Rows(rowX)("NamePayType"), "Regular")
                    dgvZalvaRex.Rows.Add(TPIdx, "", "Overtime 1")
                    dgvZalvaRex.Rows.Add(TPIdx, "", "Overtime 2")
                    dgvZalvaRex.Rows.Add(TPIdx, "", "Overtime 3")
                    dgvZalvaRex.Rows.Add(TPIdx, "", "Vacation")
                    dgvZalvaRex.Rows.Add(TPIdx, "", "Sick")
                    dgvZalvaRex.Rows.Add(TPIdx, "", "Holiday")
                    dgvZalvaRex.Rows.Add(TPIdx, "", "Personal Time Off (PTO)")
                    dgvZalvaRex.Rows.Add(TPIdx, "", "Jury Duty")
                    dgvZalvaRex.Rows.Add(TPIdx, "", "Bereavement")
                    dgvZalvaRex.Rows.Add(TPIdx, "", "Salary")
                    dgvZalvaRex.Rows.Add(TPIdx, "", "Bonus")
                Else
                    ' Saved codes go into column 3, the column OK reads back.
                    dgvZalvaRex.Rows.Add(TPIdx, dtZalvaRexPayType.Rows(rowX)("NamePayType"), "Regular", dtInfoFromQB.Rows(0)("QBRegPayCode"))
                    dgvZalvaRex.Rows.Add(TPIdx, "", "Overtime 1", dtInfoFromQB.Rows(0)("QBOT1PayCode"))
                    dgvZalvaRex.Rows.Add(TPIdx, "", "Overtime 2", dtInfoFromQB.Rows(0)("QBOT2PayCode"))
                    dgvZalvaRex.Rows.Add(TPIdx, "", "Overtime 3", dtInfoFromQB.Rows(0)("QBOT3PayCode"))
                    dgvZalvaRex.Rows.Add(TPIdx, "", "Vacation", dtInfoFromQB.Rows(0)("QBVacPayCode"))
                    dgvZalvaRex.Rows.Add(TPIdx, "", "Sick", dtInfoFromQB.Rows(0)("QBSickPayCode"))
                    dgvZalvaRex.Rows.Add(TPIdx, "", "Holiday", dtInfoFromQB.Rows(0)("QBHolPayCode"))
                    dgvZalvaRex.Rows.Add(TPIdx, "", "Personal Time Off (PTO)", dtInfoFromQB.Rows(0)("QBPTOPayCode"))
                    dgvZalvaRex.Rows.Add(TPIdx, "", "Jury Duty", dtInfoFromQB.Rows(0)("QBJuryPayCode"))
                    dgvZalvaRex.Rows.Add(TPIdx, "", "Bereavement", dtInfoFromQB.Rows(0)("QBBereavementPayCode"))
                    dgvZalvaRex.Rows.Add(TPIdx, "", "Salary", dtInfoFromQB.Rows(0)("QBSalaryPayCode"))
                    dgvZalvaRex.Rows.Add(TPIdx, "", "Bonus", dtInfoFromQB.Rows(0)("QBBonusPayCode"))
                End If
            Next
        End If

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Closes without calling Update, so grid edits are discarded.
        Close()
    End Sub
End Class
