' Stand-in for the Jet OLE DB provider (System.Data.OleDb with Microsoft.Jet.OLEDB.4.0), which
' exists only on Windows. It gives the OleDb members that the program's TableAdapters call and
' hands their SQL to SQLite through Mono.Data.Sqlite: the .mdb files off Windows are SQLite files.
' The file comes from the connection string's Data Source, backslashes read as slashes; the
' Jet-only keys are ignored. Parameters are bound by position, as OleDb binds "?".

Public Class OleDbConnection
    Friend ReadOnly Sqlite As New SqliteConnection()
    Private _connectionString As String

    Public Property ConnectionString() As String
        Get
            Return _connectionString
        End Get
        Set(ByVal value As String)
            Dim Keys As New Common.DbConnectionStringBuilder()
            Keys.ConnectionString = value
            _connectionString = value
            Sqlite.ConnectionString = "Data Source=" & CStr(Keys("Data Source")).Replace("\", "/") & ";FailIfMissing=True"
        End Set
    End Property
End Class

Public Class OleDbCommand
    Friend ReadOnly Sqlite As New SqliteCommand()
    Private _connection As OleDbConnection
    Private ReadOnly _parameters As New OleDbParameterCollection(Sqlite)

    Public Property Connection() As OleDbConnection
        Get
            Return _connection
        End Get
        Set(ByVal value As OleDbConnection)
            _connection = value
            Sqlite.Connection = value.Sqlite
        End Set
    End Property

    Public Property CommandText() As String
        Get
            Return Sqlite.CommandText
        End Get
        Set(ByVal value As String)
            Sqlite.CommandText = value
        End Set
    End Property

    Public ReadOnly Property Parameters() As OleDbParameterCollection
        Get
            Return _parameters
        End Get
    End Property
End Class

Public Class OleDbParameterCollection
    Inherits Collections.ObjectModel.Collection(Of OleDbParameter)
    Private ReadOnly Command As SqliteCommand

    Friend Sub New(ByVal command As SqliteCommand)
        Me.Command = command
    End Sub

    Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As OleDbParameter)
        MyBase.InsertItem(index, item)
        Command.Parameters.Insert(index, item.Sqlite)
    End Sub
End Class

Public Class OleDbParameter
    ' No name is handed on: SQLite binds a nameless parameter to the next "?".
    Friend ReadOnly Sqlite As New SqliteParameter()

    Public Property SourceColumn() As String
        Get
            Return Sqlite.SourceColumn
        End Get
        Set(ByVal value As String)
            Sqlite.SourceColumn = value
        End Set
    End Property

    Public Property SourceVersion() As DataRowVersion
        Get
            Return Sqlite.SourceVersion
        End Get
        Set(ByVal value As DataRowVersion)
            Sqlite.SourceVersion = value
        End Set
    End Property

    Public Property Value() As Object
        Get
            Return Sqlite.Value
        End Get
        Set(ByVal value As Object)
            Sqlite.Value = value
        End Set
    End Property
End Class

Public Class OleDbDataAdapter
    Private ReadOnly Sqlite As New SqliteDataAdapter()
    Private _selectCommand, _insertCommand, _updateCommand As OleDbCommand

    Public Property SelectCommand() As OleDbCommand
        Get
            Return _selectCommand
        End Get
        Set(ByVal value As OleDbCommand)
            _selectCommand = value
            Sqlite.SelectCommand = value.Sqlite
        End Set
    End Property

    Public Property InsertCommand() As OleDbCommand
        Get
            Return _insertCommand
        End Get
        Set(ByVal value As OleDbCommand)
            _insertCommand = value
            Sqlite.InsertCommand = value.Sqlite
        End Set
    End Property

    Public Property UpdateCommand() As OleDbCommand
        Get
            Return _updateCommand
        End Get
        Set(ByVal value As OleDbCommand)
            _updateCommand = value
            Sqlite.UpdateCommand = value.Sqlite
        End Set
    End Property

    Public Function Fill(ByVal dataTable As DataTable) As Integer
        Return Sqlite.Fill(dataTable)
    End Function

    Public Function Update(ByVal dataTable As DataTable) As Integer
        Return Sqlite.Update(dataTable)
    End Function
End Class
