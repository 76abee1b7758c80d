' Stand-in for the System.Data.OleDb members that src/ModuleDATA/PDFHelper.vb calls, compiled into
' QUATETIA on a build that is not on Windows: the Jet OLE DB provider has no build for this platform
' and Mono's System.Data.OleDb is not implemented. It hands the work on to SQLite through
' Mono.Data.Sqlite, opening the file that the connection string's Data Source names (src/TBFPDB.sql
' built into TBFPDB.mdb) as an SQLite database.
Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        VarChar = 200
    End Enum

    Public Class OleDbConnection
        Implements IDisposable

        Friend ReadOnly Connection As Mono.Data.Sqlite.SqliteConnection

        ''' <summary>
        ''' Keeps the Data Source of an OLE DB connection string. |DataDirectory| stands, as in .NET,
        ''' for the AppDomain's "DataDirectory" data, else the application's base folder.
        ''' </summary>
        Public Sub New(ByVal connectionString As String)
            Const DataDirectoryMacro As String = "|DataDirectory|"
            Dim builder As New Common.DbConnectionStringBuilder()
            builder.ConnectionString = connectionString
            Dim dataSource As String = CStr(builder("Data Source")).Replace("\"c, IO.Path.DirectorySeparatorChar)
            If dataSource.StartsWith(DataDirectoryMacro, StringComparison.OrdinalIgnoreCase) Then
                Dim dataDirectory As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(dataDirectory) Then dataDirectory = AppDomain.CurrentDomain.BaseDirectory
                dataSource = IO.Path.Combine(dataDirectory, dataSource.Substring(DataDirectoryMacro.Length).TrimStart(IO.Path.DirectorySeparatorChar))
            End If
            builder.Clear()
            builder("Data Source") = dataSource
            builder("FailIfMissing") = "True"
            Me.Connection = New Mono.Data.Sqlite.SqliteConnection(builder.ConnectionString)
        End Sub

        Public ReadOnly Property State() As ConnectionState
            Get
                Return Me.Connection.State
            End Get
        End Property

        Public Sub Open()
            Me.Connection.Open()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Me.Connection.Dispose()
        End Sub
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Friend ReadOnly Command As Mono.Data.Sqlite.SqliteCommand

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            Me.Command = New Mono.Data.Sqlite.SqliteCommand(cmdText, connection.Connection)
            Me.Parameters = New OleDbParameterCollection(Me.Command.Parameters)
        End Sub

        Public ReadOnly Property Parameters() As OleDbParameterCollection

        Public Sub Dispose() Implements IDisposable.Dispose
            Me.Command.Dispose()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Private ReadOnly parameters As Mono.Data.Sqlite.SqliteParameterCollection

        Friend Sub New(ByVal parameters As Mono.Data.Sqlite.SqliteParameterCollection)
            Me.parameters = parameters
        End Sub

        Public Function Add(ByVal value As OleDbParameter) As OleDbParameter
            Me.parameters.Add(value.Parameter)
            Return value
        End Function
    End Class

    Public Class OleDbParameter
        Friend ReadOnly Parameter As Mono.Data.Sqlite.SqliteParameter

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType)
            Me.Parameter = New Mono.Data.Sqlite.SqliteParameter(name, DbType.AnsiString)
        End Sub

        Public Property Value() As Object
            Get
                Return Me.Parameter.Value
            End Get
            Set(ByVal value As Object)
                Me.Parameter.Value = value
            End Set
        End Property
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly adapter As Mono.Data.Sqlite.SqliteDataAdapter

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.adapter = New Mono.Data.Sqlite.SqliteDataAdapter(selectCommand.Command)
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return Me.adapter.Fill(dataTable)
        End Function
    End Class

End Namespace
