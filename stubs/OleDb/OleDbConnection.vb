' Stand-in for the OLE DB provider (SQL Server reporting database) that Mono doesn't implement.
' The connection hands each call on to a PostgreSQL server through Npgsql.
Imports System.Data.Common
Imports Npgsql

''' <summary>
''' Takes the connection string that settings.vb builds for SQLOLEDB: "Data Source" (host, or
''' SQL Server's "host,port") and "Initial Catalog" choose the server and the database, "Connect
''' Timeout" is kept; the rest is ignored. The user is postgres, with no password.
''' </summary>
Public Class OleDbConnection
    Inherits System.ComponentModel.Component
    Private ReadOnly c_ConnectionString As String
    Friend Inner As NpgsqlConnection
    ''' <summary>
    ''' Every table and column name of the database, found by any case. SQL Server keeps the case
    ''' of a name and finds it by any case; PostgreSQL folds an unquoted name to lower case, so
    ''' the commands quote these names as the database spells them.
    ''' </summary>
    Friend Names As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    ''' <summary>
    ''' The reader still open on this connection. SQLOLEDB runs a new command beside an open
    ''' reader; one PostgreSQL connection can't, so a new command closes it first.
    ''' </summary>
    Friend OpenReader As OleDbDataReader

    ''' <summary>
    ''' Nothing is checked here: a wrong server or database shows when the connection opens.
    ''' </summary>
    Public Sub New(ByVal connectionString As String)
        c_ConnectionString = connectionString
    End Sub

    Public Sub Open()
        If Inner Is Nothing Then Inner = New NpgsqlConnection(ToNpgsql(c_ConnectionString))
        Inner.Open()
        Names.Clear()
        Using nameCommand As New NpgsqlCommand("SELECT table_name FROM information_schema.tables " & OwnSchemas & _
                                               " UNION SELECT column_name FROM information_schema.columns " & OwnSchemas, Inner)
            Using nameReader As NpgsqlDataReader = nameCommand.ExecuteReader()
                While nameReader.Read()
                    Names(nameReader.GetString(0)) = nameReader.GetString(0)
                End While
            End Using
        End Using
    End Sub

    Public Sub Close()
        If Inner IsNot Nothing Then Inner.Close()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then Close()
        MyBase.Dispose(disposing)
    End Sub

    Public ReadOnly Property State() As ConnectionState
        Get
            If Inner Is Nothing Then Return ConnectionState.Closed
            Return Inner.State
        End Get
    End Property

    ''' <summary>
    ''' Answers the Tables or Columns schema rowset: one row per table or view (TABLE_CATALOG,
    ''' TABLE_SCHEMA, TABLE_NAME, TABLE_TYPE) or per column (TABLE_CATALOG, TABLE_SCHEMA,
    ''' TABLE_NAME, COLUMN_NAME, ORDINAL_POSITION) of the database's own schemas. Each restriction
    ''' that is not Nothing keeps the rows whose column of that position equals it.
    ''' </summary>
    Public Function GetOleDbSchemaTable(ByVal schema As Guid, ByVal restrictions As Object()) As DataTable
        Dim rowsetQuery As String
        Dim restrictionColumns As String()
        If schema = OleDbSchemaGuid.Tables Then
            rowsetQuery = "SELECT table_catalog AS ""TABLE_CATALOG"", table_schema AS ""TABLE_SCHEMA"", table_name AS ""TABLE_NAME"", " & _
                "CASE table_type WHEN 'BASE TABLE' THEN 'TABLE' ELSE table_type END AS ""TABLE_TYPE"" FROM information_schema.tables "
            restrictionColumns = New String() {"TABLE_CATALOG", "TABLE_SCHEMA", "TABLE_NAME", "TABLE_TYPE"}
        ElseIf schema = OleDbSchemaGuid.Columns Then
            rowsetQuery = "SELECT table_catalog AS ""TABLE_CATALOG"", table_schema AS ""TABLE_SCHEMA"", table_name AS ""TABLE_NAME"", " & _
                "column_name AS ""COLUMN_NAME"", ordinal_position AS ""ORDINAL_POSITION"" FROM information_schema.columns "
            restrictionColumns = New String() {"TABLE_CATALOG", "TABLE_SCHEMA", "TABLE_NAME", "COLUMN_NAME"}
        Else
            Throw New ArgumentException("The stand-in answers only the Tables and Columns schema rowsets.", "schema")
        End If

        If OpenReader IsNot Nothing Then OpenReader.Close()
        Dim rowsetCommand As New NpgsqlCommand("SELECT * FROM (" & rowsetQuery & OwnSchemas & ") rowset WHERE true", Inner)
        If restrictions IsNot Nothing Then
            For i As Integer = 0 To Math.Min(restrictions.Length, restrictionColumns.Length) - 1
                If restrictions(i) IsNot Nothing Then
                    rowsetCommand.Parameters.Add(New NpgsqlParameter With {.Value = CStr(restrictions(i))})
                    rowsetCommand.CommandText &= " AND """ & restrictionColumns(i) & """ = $" & rowsetCommand.Parameters.Count
                End If
            Next
        End If
        Dim rowset As New DataTable
        Using rowsetAdapter As New NpgsqlDataAdapter(rowsetCommand)
            rowsetAdapter.Fill(rowset)
        End Using
        Return rowset
    End Function

    Private Const OwnSchemas As String = "WHERE table_schema NOT IN ('pg_catalog', 'information_schema')"

    Private Shared Function ToNpgsql(ByVal oleDbConnectionString As String) As String
        Dim oleDb As New DbConnectionStringBuilder With {.ConnectionString = oleDbConnectionString}
        ' No pooling, as the string's "OLE DB Services=-4" asks: a closed connection is closed.
        Dim target As New NpgsqlConnectionStringBuilder With {.Username = "postgres", .Pooling = False}
        If oleDb.ContainsKey("Data Source") Then
            Dim server As String() = CStr(oleDb("Data Source")).Split(","c)
            target.Host = server(0).Trim()
            If server.Length > 1 Then target.Port = CInt(server(1).Trim())
        End If
        If oleDb.ContainsKey("Initial Catalog") Then target.Database = CStr(oleDb("Initial Catalog"))
        If oleDb.ContainsKey("Connect Timeout") Then target.Timeout = CInt(oleDb("Connect Timeout"))
        Return target.ConnectionString
    End Function
End Class
