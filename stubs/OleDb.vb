' Stand-in for Jet's OLE DB provider (microsoft.jet.oledb.4.0), a Windows DLL. These classes take the
' place of System.Data's OleDb classes and hand the work on to Mono's SQLite provider
' (Mono.Data.Sqlite): each .mdb file here is an SQLite database. The connection takes the code's Jet
' connection string as it is and opens the file after "data source"; like Jet, it fails on a missing
' file.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits Common.DbConnection

        Friend ReadOnly Inner As New Mono.Data.Sqlite.SqliteConnection()
        Private jet As String = ""

        Public Overrides Property ConnectionString As String
            Get
                Return jet
            End Get
            Set(ByVal value As String)
                jet = value
                Dim fichier As String = ""
                For Each part As String In value.Split(";"c)
                    Dim egal As Integer = part.IndexOf("="c)
                    If egal > 0 AndAlso part.Substring(0, egal).Trim().ToLowerInvariant() = "data source" Then
                        fichier = part.Substring(egal + 1).Trim().Replace("\"c, "/"c)
                    End If
                Next
                ' Unlike System.Data's OleDbConnection, this uses no provider. It keeps only the
                ' "data source" part, with backslashes turned into slashes, and opens that path as
                ' an SQLite file.
                Inner.ConnectionString = "Data Source=" & fichier & ";FailIfMissing=True"
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return Inner.Database
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Inner.DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Inner.ChangeDatabase(databaseName)
        End Sub

        Public Overrides Sub Open()
            Inner.Open()
        End Sub

        Public Overrides Sub Close()
            Inner.Close()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As Common.DbTransaction
            Return Inner.BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As Common.DbCommand
            Return New OleDbCommand("", Me)
        End Function
    End Class

    Public Class OleDbCommand
        Inherits Common.DbCommand

        Private ReadOnly inner As New Mono.Data.Sqlite.SqliteCommand()
        Private connexion As OleDbConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String)
            inner.CommandText = cmdText
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            Me.New(cmdText)
            DbConnection = connection
        End Sub

        Public Overrides Property CommandText As String
            Get
                Return inner.CommandText
            End Get
            Set(ByVal value As String)
                inner.CommandText = value
            End Set
        End Property

        Public Overrides Property CommandTimeout As Integer
            Get
                Return inner.CommandTimeout
            End Get
            Set(ByVal value As Integer)
                inner.CommandTimeout = value
            End Set
        End Property

        Public Overrides Property CommandType As CommandType
            Get
                Return inner.CommandType
            End Get
            Set(ByVal value As CommandType)
                inner.CommandType = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible As Boolean
            Get
                Return inner.DesignTimeVisible
            End Get
            Set(ByVal value As Boolean)
                inner.DesignTimeVisible = value
            End Set
        End Property

        Public Overrides Property UpdatedRowSource As UpdateRowSource
            Get
                Return inner.UpdatedRowSource
            End Get
            Set(ByVal value As UpdateRowSource)
                inner.UpdatedRowSource = value
            End Set
        End Property

        Protected Overrides Property DbConnection As Common.DbConnection
            Get
                Return connexion
            End Get
            Set(ByVal value As Common.DbConnection)
                connexion = value
                inner.Connection = If(connexion Is Nothing, Nothing, connexion.Inner)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As Common.DbParameterCollection
            Get
                Return inner.Parameters
            End Get
        End Property

        Protected Overrides Property DbTransaction As Common.DbTransaction
            Get
                Return inner.Transaction
            End Get
            Set(ByVal value As Common.DbTransaction)
                inner.Transaction = value
            End Set
        End Property

        Public Overrides Sub Cancel()
            inner.Cancel()
        End Sub

        Public Overrides Sub Prepare()
            inner.Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As Common.DbParameter
            Return inner.CreateParameter()
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As Common.DbDataReader
            Return inner.ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return inner.ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return inner.ExecuteScalar()
        End Function
    End Class

    Public Class OleDbDataAdapter
        Inherits Common.DbDataAdapter

        ' The command builder gives each row its INSERT, UPDATE or DELETE through this event.
        Public Event RowUpdating(ByVal sender As Object, ByVal e As Common.RowUpdatingEventArgs)

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Protected Overrides Sub OnRowUpdating(ByVal value As Common.RowUpdatingEventArgs)
            RaiseEvent RowUpdating(Me, value)
        End Sub
    End Class

    ' Writes the adapter's changes by the table's key column alone: SQLite keeps dates as text, so a
    ' WHERE that compares every original value would miss rows that Jet finds.
    Public Class OleDbCommandBuilder
        Inherits Common.DbCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            QuotePrefix = "["
            QuoteSuffix = "]"
            ' The real OleDbCommandBuilder defaults to CompareAllSearchableValues. Here, UPDATE
            ' and DELETE match rows by key alone.
            ConflictOption = ConflictOption.OverwriteChanges
            DataAdapter = adapter
        End Sub

        ''' <summary>
        ''' Empty here, so the parameter's type is not set from the schema. The real OleDb builder
        ''' sets its OleDbType from the schema.
        ''' </summary>
        Protected Overrides Sub ApplyParameterInfo(ByVal parameter As Common.DbParameter, ByVal row As DataRow, ByVal statementType As StatementType, ByVal whereClause As Boolean)
        End Sub

        Protected Overrides Function GetParameterName(ByVal parameterOrdinal As Integer) As String
            Return "@p" & parameterOrdinal
        End Function

        Protected Overrides Function GetParameterName(ByVal parameterName As String) As String
            Return "@" & parameterName
        End Function

        Protected Overrides Function GetParameterPlaceholder(ByVal parameterOrdinal As Integer) As String
            Return GetParameterName(parameterOrdinal)
        End Function

        ' Called with the new adapter to start listening, and with the old one to stop.
        Protected Overrides Sub SetRowUpdatingHandler(ByVal adapter As Common.DbDataAdapter)
            Dim dta As OleDbDataAdapter = adapter
            If adapter Is DataAdapter Then
                RemoveHandler dta.RowUpdating, AddressOf Updating
            Else
                AddHandler dta.RowUpdating, AddressOf Updating
            End If
        End Sub

        Private Sub Updating(ByVal sender As Object, ByVal e As Common.RowUpdatingEventArgs)
            RowUpdatingHandler(e)
        End Sub
    End Class
End Namespace
