' Declares the record layouts for ComputerEase data: a definition holding a file name, and a
' record whose fields, numeric-looking ones included, are all held as strings. It also keeps
' module-private SQL text, an OleDb connection, a data set and a data adapter for database access.
Imports System.Data.OleDb
Module tpComputerEaseMod
    Public Structure tpComputerEaseDef
        Public FileName As String
    End Structure
    ''' <summary>
    ''' Hours, Rate, Amount and DateCE are strings like every other field, so any arithmetic or date
    ''' handling must parse them first.
    ''' </summary>
    Public Structure tpComputerEaseRec
        Public Emp As String
        Public Type As String
        Public OtMult As String
        Public ClassCE As String
        Public Job As String
        Public Phase As String
        Public Cat As String
        Public Department As String
        Public UnionLoc As String
        Public Billat As String
        Public Hours As String
        Public Rate As String
        Public Amount As String
        Public DateCE As String
        Public Des1 As String
        Public Des2 As String
        Public WComp1 As String
        Public WComp2 As String
        Public State As String
        Public Local As String
        Public Units As String
        Public CostType As String
        Public CostCode As String
        Public EquipNum As String
        Public EquipCode As String
        Public EquipHours As String
    End Structure
    ''' <summary>
    ''' Declared with Dim at module level, these are visible only inside this module.
    ''' </summary>
    Dim tpSql As String
    Dim tpConnection As New OleDbConnection
    Dim tpDataSet As New DataSet
    Dim tpDataAdaptor As New OleDbDataAdapter
End Module
