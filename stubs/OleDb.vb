' Stand-in for System.Data.OleDb with the Microsoft Jet provider, which this machine lacks (Mono's
' OleDb types only throw NotImplementedException). It holds just the members this program calls
' and hands the work to SQLite through Mono.Data.Sqlite. It is compiled into the program off
' Windows, where a type declared in source takes the place of the one in System.Data.
' The Data Source "C:\Zendatix\Staff Details\StaffDetails.mdb" is read as
' $JET_ROOT/Zendatix/Staff Details/StaffDetails.mdb (JET_ROOT unset: the home folder); a missing
' file is created from the schema of the same base name beside the program (StaffDetails.sql).
' Parameters bind by position, as OLE DB binds them: "@name" markers are read as "?".
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements Global.System.IDisposable

        Private _inner As Global.Mono.Data.Sqlite.SqliteConnection
        Public Property ConnectionString As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public ReadOnly Property State As Global.System.Data.ConnectionState
            Get
                If _inner Is Nothing Then Return Global.System.Data.ConnectionState.Closed
                Return Global.System.Data.ConnectionState.Open
            End Get
        End Property

        Friend ReadOnly Property Inner As Global.Mono.Data.Sqlite.SqliteConnection
            Get
                Return _inner
            End Get
        End Property

        Public Sub Open()
            If _inner IsNot Nothing Then
                Throw New Global.System.InvalidOperationException("The connection was not closed. The connection's current state is open.")
            End If
            ' A null ConnectionString fails here with NullReferenceException in this stub; the
            ' real OleDbConnection.Open throws InvalidOperationException saying that the
            ' ConnectionString property has not been initialized.
            Dim file As String = DatabaseFile(ConnectionString)
            Dim isNew As Boolean = Not Global.System.IO.File.Exists(file)
            If isNew Then Global.System.IO.Directory.CreateDirectory(Global.System.IO.Path.GetDirectoryName(file))
            Dim connection As New Global.Mono.Data.Sqlite.SqliteConnection("Data Source=" & file)
            connection.Open()
            If isNew Then
                Dim schema As String = Global.System.IO.Path.Combine(Global.System.AppDomain.CurrentDomain.BaseDirectory, Global.System.IO.Path.GetFileNameWithoutExtension(file) & ".sql")
                Using create As New Global.Mono.Data.Sqlite.SqliteCommand(Global.System.IO.File.ReadAllText(schema), connection)
                    create.ExecuteNonQuery()
                End Using
            End If
            _inner = connection
        End Sub

        Public Function BeginTransaction() As OleDbTransaction
            ' On a closed connection Inner is Nothing, so this throws NullReferenceException in
            ' this stub, where the real BeginTransaction throws InvalidOperationException.
            Return New OleDbTransaction(Inner.BeginTransaction())
        End Function

        Public Sub Close()
            If _inner IsNot Nothing Then
                _inner.Dispose()
                _inner = Nothing
            End If
        End Sub

        Public Sub Dispose() Implements Global.System.IDisposable.Dispose
            Close()
        End Sub

        ' The Data Source of the connection string, its drive taken from JET_ROOT.
        Private Shared Function DatabaseFile(ByVal connectionString As String) As String
            Dim source As String = ""
            For Each part As String In connectionString.Split(";"c)
                Dim pair() As String = part.Split(New Char() {"="c}, 2)
                If pair.Length = 2 AndAlso pair(0).Trim().Equals("Data Source", Global.System.StringComparison.OrdinalIgnoreCase) Then source = pair(1).Trim()
            Next
            Dim root As String = Global.System.Environment.GetEnvironmentVariable("JET_ROOT")
            If String.IsNullOrEmpty(root) Then root = Global.System.Environment.GetFolderPath(Global.System.Environment.SpecialFolder.UserProfile)
            If source.Length >= 2 AndAlso source(1) = ":"c Then source = source.Substring(2)
            Dim parts() As String = source.Split(New Char() {"\"c, "/"c}, Global.System.StringSplitOptions.RemoveEmptyEntries)
            Return Global.System.IO.Path.Combine(root, Global.System.IO.Path.Combine(parts))
        End Function
    End Class

    Public Class OleDbTransaction
        Friend ReadOnly Inner As Global.Mono.Data.Sqlite.SqliteTransaction

        Friend Sub New(ByVal inner As Global.Mono.Data.Sqlite.SqliteTransaction)
            Me.Inner = inner
        End Sub

        Public Sub Commit()
            Inner.Commit()
        End Sub

        Public Sub Rollback()
            Inner.Rollback()
        End Sub
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object
    End Class

    Public Class OleDbParameterCollection
        Inherits Global.System.Collections.ObjectModel.Collection(Of OleDbParameter)

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim parameter As New OleDbParameter With {.ParameterName = parameterName, .Value = value}
            Add(parameter)
            Return parameter
        End Function
    End Class

    Public Class OleDbCommand
        Implements Global.System.IDisposable

        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public Property Transaction As OleDbTransaction
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        ' The SQLite command for the open connection, "@name" markers outside quotes read as "?",
        ' and the parameters bound in their order.
        Friend Function ToSqlite() As Global.Mono.Data.Sqlite.SqliteCommand
            If Connection Is Nothing OrElse Connection.Inner Is Nothing Then
                ' This message names ExecuteReader even when ExecuteNonQuery or a data adapter
                ' fill got here; the real OleDbCommand names the method that was called.
                Throw New Global.System.InvalidOperationException("ExecuteReader requires an open and available Connection.")
            End If
            Dim sql As New Global.System.Text.StringBuilder
            Dim quote As Char = Nothing
            Dim i As Integer = 0
            While i < CommandText.Length
                Dim c As Char = CommandText(i)
                If quote <> Nothing Then
                    If c = quote Then quote = Nothing
                    sql.Append(c)
                ElseIf c = "'"c OrElse c = """"c OrElse c = "["c Then
                    quote = If(c = "["c, "]"c, c)
                    sql.Append(c)
                ElseIf c = "@"c Then
                    sql.Append("?"c)
                    Do While i + 1 < CommandText.Length AndAlso (Char.IsLetterOrDigit(CommandText(i + 1)) OrElse CommandText(i + 1) = "_"c)
                        i += 1
                    Loop
                Else
                    sql.Append(c)
                End If
                i += 1
            End While
            Dim command As New Global.Mono.Data.Sqlite.SqliteCommand(sql.ToString(), Connection.Inner)
            ' With no Transaction set, the command still runs inside any transaction open on the
            ' connection in this stub; the real OleDbCommand throws InvalidOperationException when
            ' its connection has a pending local transaction and the command's Transaction is
            ' unset.
            If Transaction IsNot Nothing Then command.Transaction = Transaction.Inner
            For Each parameter As OleDbParameter In Parameters
                command.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter() With {.Value = If(parameter.Value, Global.System.DBNull.Value)})
            Next
            Return command
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ToSqlite().ExecuteReader())
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using command As Global.Mono.Data.Sqlite.SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Sub Dispose() Implements Global.System.IDisposable.Dispose
        End Sub
    End Class

    Public Class OleDbDataReader
        Implements Global.System.IDisposable

        Private ReadOnly _inner As Global.Mono.Data.Sqlite.SqliteDataReader

        Friend Sub New(ByVal inner As Global.Mono.Data.Sqlite.SqliteDataReader)
            _inner = inner
        End Sub

        Public Function Read() As Boolean
            Return _inner.Read()
        End Function

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return _inner.Item(name)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return _inner.Item(ordinal)
            End Get
        End Property

        Public ReadOnly Property IsClosed As Boolean
            Get
                Return _inner.IsClosed
            End Get
        End Property

        Public Sub Close()
            _inner.Close()
        End Sub

        Public Sub Dispose() Implements Global.System.IDisposable.Dispose
            Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Function Fill(ByVal dataSet As Global.System.Data.DataSet) As Integer
            Return Run(Function(adapter) adapter.Fill(dataSet))
        End Function

        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Run(Function(adapter) adapter.Fill(dataTable))
        End Function

        ' As a data adapter does, opens a closed connection for the fill and closes it again.
        Private Function Run(ByVal fill As Global.System.Func(Of Global.Mono.Data.Sqlite.SqliteDataAdapter, Integer)) As Integer
            Dim opened As Boolean = SelectCommand.Connection.State = Global.System.Data.ConnectionState.Closed
            If opened Then SelectCommand.Connection.Open()
            Try
                Using adapter As New Global.Mono.Data.Sqlite.SqliteDataAdapter(SelectCommand.ToSqlite())
                    Return fill(adapter)
                End Using
            Finally
                If opened Then SelectCommand.Connection.Close()
            End Try
        End Function
    End Class

End Namespace
