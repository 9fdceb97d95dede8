' Stand-in for the OLE DB provider and the Access engine behind it, which can't be had here (Mono's
' System.Data.OleDb throws "not implemented"). It hands on to Mono.Data.Sqlite: the connection
' string's Data Source is a SQLite file (a relative path against the program's folder), parameters
' bind by position as OLE DB binds them, SQLite gets the Access functions year() and month(), and
' Access's @@IDENTITY is SQLite's last_insert_rowid().
' Only the members that the program calls are here.
Imports System.Data.Common
Imports System.Globalization
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Sqlite As SqliteConnection

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(AccessYear))
            SqliteFunction.RegisterFunction(GetType(AccessMonth))
        End Sub

        Public Sub New(ByVal connectionString As String)
            Dim builder As New DbConnectionStringBuilder()
            builder.ConnectionString = connectionString
            Dim folder As String = Path.GetDirectoryName(GetType(OleDbConnection).Assembly.Location)
            Sqlite = New SqliteConnection("Data Source=" & Path.Combine(folder, CStr(builder("Data Source"))))
        End Sub

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Sqlite As New SqliteCommand()
        Private _connection As OleDbConnection

        Public ReadOnly Property Parameters() As New OleDbParameterCollection(Me)

        Public Property CommandText() As String
            Get
                Return Sqlite.CommandText
            End Get
            Set(ByVal value As String)
                ' Setting Nothing throws here, because Replace is called on it, whereas the
                ' library's OleDbCommand accepts a null command text.
                Sqlite.CommandText = value.Replace("@@IDENTITY", "last_insert_rowid()")
            End Set
        End Property

        Public Property CommandType() As CommandType
            Get
                Return Sqlite.CommandType
            End Get
            Set(ByVal value As CommandType)
                Sqlite.CommandType = value
            End Set
        End Property

        Public Property CommandTimeout() As Integer
            Get
                Return Sqlite.CommandTimeout
            End Get
            Set(ByVal value As Integer)
                Sqlite.CommandTimeout = value
            End Set
        End Property

        Public Property Connection() As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
                ' Setting Nothing throws here, because value.Sqlite is read at once, whereas the
                ' library's OleDbCommand accepts a null connection.
                Sqlite.Connection = value.Sqlite
            End Set
        End Property

        Public Function ExecuteScalar() As Object
            Return Sqlite.ExecuteScalar()
        End Function
    End Class

    Public Class OleDbParameterCollection
        Private ReadOnly _command As OleDbCommand

        Friend Sub New(ByVal command As OleDbCommand)
            _command = command
        End Sub

        ' The name is dropped: each value fills the next ? of the command text.
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            ' Unlike the library's AddWithValue, which returns the new OleDbParameter, this
            ' returns nothing.
            Dim parameter As New SqliteParameter()
            parameter.Value = value
            _command.Sqlite.Parameters.Add(parameter)
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Sqlite As New SqliteDataAdapter()
        Private _selectCommand As OleDbCommand

        Public Event RowUpdated As EventHandler(Of RowUpdatedEventArgs)

        Public Sub New()
            ' Handlers get the SQLite adapter's own event arguments, typed as the base
            ' RowUpdatedEventArgs rather than the library's OleDbRowUpdatedEventArgs, so their
            ' Command is a SqliteCommand.
            AddHandler Sqlite.RowUpdated, Sub(sender, e) RaiseEvent RowUpdated(Me, e)
        End Sub

        Public Property SelectCommand() As OleDbCommand
            Get
                Return _selectCommand
            End Get
            Set(ByVal value As OleDbCommand)
                _selectCommand = value
                Sqlite.SelectCommand = value.Sqlite
            End Set
        End Property

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Sqlite.Fill(dataSet, srcTable)
        End Function

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return Sqlite.Fill(dataTable)
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return Sqlite.Update(dataTable)
        End Function
    End Class

    Public Class OleDbCommandBuilder
        Private ReadOnly _sqlite As SqliteCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            _sqlite = New SqliteCommandBuilder(adapter.Sqlite)
        End Sub
    End Class

    <SqliteFunction(Name:="year", Arguments:=1, FuncType:=FunctionType.Scalar)> _
    Friend Class AccessYear
        Inherits SqliteFunction

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If IsDBNull(args(0)) Then Return DBNull.Value
            Return Convert.ToDateTime(args(0), CultureInfo.InvariantCulture).Year
        End Function
    End Class

    <SqliteFunction(Name:="month", Arguments:=1, FuncType:=FunctionType.Scalar)> _
    Friend Class AccessMonth
        Inherits SqliteFunction

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If IsDBNull(args(0)) Then Return DBNull.Value
            Return Convert.ToDateTime(args(0), CultureInfo.InvariantCulture).Month
        End Function
    End Class
End Namespace
