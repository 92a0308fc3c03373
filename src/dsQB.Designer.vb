Option Strict Off
Option Explicit On

Namespace dsQBTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class tblQBPayCodesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As OleDbDataAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitAdapter()
            Dim connection As OleDbConnection = New OleDbConnection()
            connection.ConnectionString = Global.Quickbooks.My.MySettings.Default.tpQBConnectionString
            Me._adapter = New OleDbDataAdapter()
            Me._adapter.SelectCommand = New OleDbCommand()
            Me._adapter.SelectCommand.Connection = connection
            Me._adapter.SelectCommand.CommandText = "SELECT ptrPayType, QBRegPayCode, QBOT1PayCode, QBOT2PayCode, QBOT3PayCode, QBVacPayCode, QBSickPayCode, QBHolPayCode, QBPTOPayCode, QBJuryPayCode, QBBereavementPayCode, QBSalaryPayCode, QBBonusPayCode FROM tblQBPayCodes WHERE (ptrPayType = ?)"
            Me._adapter.SelectCommand.Parameters.Add(New OleDbParameter())
            Me._adapter.InsertCommand = New OleDbCommand()
            Me._adapter.InsertCommand.Connection = connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO tblQBPayCodes (ptrPayType, QBRegPayCode, QBOT1PayCode, QBOT2PayCode, QBOT3PayCode, QBVacPayCode, QBSickPayCode, QBHolPayCode, QBPTOPayCode, QBJuryPayCode, QBBereavementPayCode, QBSalaryPayCode, QBBonusPayCode) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.UpdateCommand = New OleDbCommand()
            Me._adapter.UpdateCommand.Connection = connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE tblQBPayCodes SET ptrPayType = ?, QBRegPayCode = ?, QBOT1PayCode = ?, QBOT2PayCode = ?, QBOT3PayCode = ?, QBVacPayCode = ?, QBSickPayCode = ?, QBHolPayCode = ?, QBPTOPayCode = ?, QBJuryPayCode = ?, QBBereavementPayCode = ?, QBSalaryPayCode = ?, QBBonusPayCode = ? WHERE (ptrPayType = ?)"
            For Each sourceColumn As String In New String() {"ptrPayType", "QBRegPayCode", "QBOT1PayCode", "QBOT2PayCode", "QBOT3PayCode", "QBVacPayCode", "QBSickPayCode", "QBHolPayCode", "QBPTOPayCode", "QBJuryPayCode", "QBBereavementPayCode", "QBSalaryPayCode", "QBBonusPayCode"}
                Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter() With {.SourceColumn = sourceColumn})
                Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter() With {.SourceColumn = sourceColumn})
            Next
            Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter() With {.SourceColumn = "ptrPayType", .SourceVersion = Global.System.Data.DataRowVersion.Original})
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overridable Function GetDataByPayType(ByVal ptrPayType As Double) As Global.System.Data.DataTable
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ptrPayType,Double)
            Dim dataTable As Global.System.Data.DataTable = New Global.System.Data.DataTable("tblQBPayCodes")
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overridable Function Update(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
End Namespace
