Option Strict Off
Option Explicit On

Namespace dsTPDataTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class tblPayTypeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overridable Function GetData() As Global.System.Data.DataTable
            Dim connection As OleDbConnection = New OleDbConnection()
            connection.ConnectionString = Global.Quickbooks.My.MySettings.Default.tpDataConnectionString
            Dim adapter As OleDbDataAdapter = New OleDbDataAdapter()
            adapter.SelectCommand = New OleDbCommand()
            adapter.SelectCommand.Connection = connection
            adapter.SelectCommand.CommandText = "SELECT idxPayType, NamePayType FROM tblPayType"
            Dim dataTable As Global.System.Data.DataTable = New Global.System.Data.DataTable("tblPayType")
            adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
End Namespace
