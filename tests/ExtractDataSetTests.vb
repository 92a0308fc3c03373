Imports Quickbooks.dsExtractData

Public Class ExtractDataSetTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from an empty data set.
    ''' </summary>
    Private ReadOnly DataSet As New dsExtractData()

    Private Function Table(Of T As DataTable)(name As String) As T
        Return CType(DataSet.Tables(name), T)
    End Function

    <Fact>
    Public Sub HoldsItsTablesAndTypedRowsAreAddedFoundAndRead()
        ' Table names in order with their column counts; any change to the data set's schema shows
        ' up here.
        Assert.Equal({"tblHolidays:46", "tblLocation:4", "tblOvertime:94", "tblProfile:39", "tblShift:82", "tblTransactions:42", "tblPerson:10"},
                     DataSet.Tables.Cast(Of DataTable).Select(Function(t) t.TableName & ":" & t.Columns.Count))
        Dim holidays As tblHolidaysDataTable = Table(Of tblHolidaysDataTable)("tblHolidays")
        Dim holiday As tblHolidaysRow = holidays.NewtblHolidaysRow()
        holiday("idxHoliday") = 1
        holiday.Date6 = #7/4/2026#
        holiday.SortPriority = 3
        holidays.Rows.Add(holiday)
        ' The row is found by its primary key value, which was set through the column name above.
        Dim found As tblHolidaysRow = CType(holidays.Rows.Find(1.0), tblHolidaysRow)
        Assert.Equal({#7/4/2026#, 3}, {found.Date6, found.SortPriority})
        Assert.True(found.IsNameHolidayNull())
        ' Columns never set hold DBNull: the Is...Null check is True, and the typed getter throws
        ' StrongTypingException instead of returning a default.
        Assert.Throws(Of StrongTypingException)(Function() found.Date7)
        found("ScheduleHours") = True
        ' SetScheduleHoursNull also clears a value that was already written, not only an unset
        ' one.
        found.SetScheduleHoursNull()
        Assert.True(found.IsScheduleHoursNull())
        holidays.RemovetblHolidaysRow(found)
        Assert.Equal(0, holidays.Rows.Count)

        Dim overtime As tblOvertimeRow = Table(Of tblOvertimeDataTable)("tblOvertime").NewtblOvertimeRow()
        overtime.Rate3Multiplier = 2
        Dim shift As tblShiftRow = Table(Of tblShiftDataTable)("tblShift").NewtblShiftRow()
        shift.SnapInBeforeTime = 10
        ' The values are compared as Doubles, so the check holds whatever numeric type the typed
        ' properties return.
        Assert.Equal({2.0, 10.0}, {CDbl(overtime.Rate3Multiplier), CDbl(shift.SnapInBeforeTime)})
    End Sub

    <Fact>
    Public Sub RowsAreAddedWithTheirParentsAndFoundByKey()
        Dim location As tblLocationRow = Table(Of tblLocationDataTable)("tblLocation").AddtblLocationRow(4, "Plant", 1, False)
        Assert.Same(location, Table(Of tblLocationDataTable)("tblLocation").FindByidxLocation(4))
        ' The profile row is never added to its table; passed as a parent below, it still supplies
        ' its idxProfile of 10 to ptrProfile.
        Dim profile As tblProfileRow = DataSet.tblProfile.NewtblProfileRow()
        profile("idxProfile") = 10
        Dim transactions As tblTransactionsDataTable = Table(Of tblTransactionsDataTable)("tblTransactions")
        ' Parents are passed as rows, not key values, and each Nothing leaves its column null, as
        ' the ptrShift check shows.
        transactions.AddtblTransactionsRow(7, profile, 1, #12/16/2026 08:00#, #12/16/2026 08:00#, 0, 0, False, 1, 0, Nothing, Nothing, location, Nothing,
            0, 0, 0, 0, 0, False, False, False, 0, "", "", 0, 0, 0, 0, False, 0, #12/16/2026#, False, 0, 0, 0, 0, 0, 0, 0, 0, False)
        Dim transaction As tblTransactionsRow = transactions.FindByidxTransaction(7)
        Assert.Equal({10.0, 4.0}, {transaction("ptrProfile"), transaction("ptrLocation")})
        Assert.True(transaction.IsNull("ptrShift"))
    End Sub

    <Fact>
    Public Sub RowEventsCarryTheTypedRowAndItsAction()
        Dim seen As New List(Of String)
        Dim people As tblPersonDataTable = Table(Of tblPersonDataTable)("tblPerson")
        ' The typed events carry the typed row and the DataRowAction. Adding a row raises changing
        ' and then changed; deleting raises only deleting and deleted.
        AddHandler people.tblPersonRowChanging, Sub(sender, e) seen.Add("changing " & e.Action.ToString() & " " & e.Row("NameLast").ToString())
        AddHandler people.tblPersonRowChanged, Sub(sender, e) seen.Add("changed " & e.Action.ToString())
        AddHandler people.tblPersonRowDeleting, Sub(sender, e) seen.Add("deleting")
        AddHandler people.tblPersonRowDeleted, Sub(sender, e) seen.Add("deleted")
        ' Rows.Add with plain values fills the columns in order: key, last name, first name.
        people.Rows.Add(1, "Smith", "John")
        Assert.Equal("John", people(0)("NameFirst"))
        people(0).Delete()
        Dim locations As tblLocationDataTable = Table(Of tblLocationDataTable)("tblLocation")
        AddHandler locations.tblLocationRowChanged, Sub(sender, e) seen.Add("location " & e.Row.Item("NameLocation").ToString())
        locations.AddtblLocationRow(4, "Plant", 1, False)
        Assert.Equal({"changing Add Smith", "changed Add", "deleting", "deleted", "location Plant"}, seen)
    End Sub

    <Fact>
    Public Sub TypedTableSchemaAddsTheDataSetSchemaOnce()
        Dim schemas As New Xml.Schema.XmlSchemaSet()
        ' GetTypedTableSchema is shared and adds the data set's schema to the set it is given; a
        ' second table calling it with the same set adds nothing more.
        Dim type As Xml.Schema.XmlSchemaComplexType = tblProfileDataTable.GetTypedTableSchema(schemas)
        tblHolidaysDataTable.GetTypedTableSchema(schemas)
        ' The attribute at index 1 fixes the name of the table type.
        Assert.Equal("tblProfileDataTable", CType(type.Attributes(1), Xml.Schema.XmlSchemaAttribute).FixedValue)
        Assert.Equal(1, schemas.Count)
        Dim tables As String = String.Join(" ", schemas.Schemas().Cast(Of Xml.Schema.XmlSchema)().Single().Elements.Values.Cast(Of Xml.Schema.XmlSchemaElement)().Select(Function(e) e.Name))
        Assert.Equal("dsExtractData", tables)
    End Sub
End Class
