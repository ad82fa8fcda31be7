' Stand-in for the OLE DB provider (SQL Server reporting database) that Mono doesn't implement.
' The command hands its SQL, written for SQL Server, on to PostgreSQL through Npgsql.
Imports System.Text
Imports Npgsql

Public Class OleDbCommand
    Inherits System.ComponentModel.Component
    Public CommandText As String
    Public Connection As OleDbConnection
    Public ReadOnly Parameters As New OleDbParameterCollection

    Public Sub New()
    End Sub

    Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
        Me.CommandText = commandText
        Me.Connection = connection
    End Sub

    Public Function ExecuteReader() As OleDbDataReader
        Dim reader As New OleDbDataReader(ToNpgsql().ExecuteReader(), Connection)
        Connection.OpenReader = reader
        Return reader
    End Function

    ''' <summary>
    ''' The Npgsql command that runs this one: a reader still open on the connection is closed
    ''' first, and the values go as positional parameters in the order they were added.
    ''' </summary>
    Friend Function ToNpgsql() As NpgsqlCommand
        If Connection.OpenReader IsNot Nothing Then Connection.OpenReader.Close()
        Dim target As New NpgsqlCommand(ToPostgres(CommandText, Connection.Names), Connection.Inner)
        For Each value As Object In Parameters.Values
            target.Parameters.Add(New NpgsqlParameter With {.Value = If(value, DBNull.Value)})
        Next
        Return target
    End Function

    ''' <summary>
    ''' Rewrites what SQL Server reads and PostgreSQL doesn't: each ? placeholder becomes $1, $2 ...
    ''' in turn, and each table or column name, written in any case, becomes the database's own
    ''' spelling in double quotes (a name followed by "(" is a function and stays). Quoted text and
    ''' quoted names are copied as they are. ISNULL, the dbo schema and bit comparisons are met by
    ''' the schema (stubs/db/schema.sql).
    ''' </summary>
    Friend Shared Function ToPostgres(ByVal sql As String, ByVal names As Dictionary(Of String, String)) As String
        Dim output As New StringBuilder
        Dim placeholder As Integer = 0
        Dim i As Integer = 0
        While i < sql.Length
            Dim c As Char = sql(i)
            If c = "'"c OrElse c = """"c Then
                ' The text runs to the next lone quote of its kind; a doubled quote stays inside.
                Dim j As Integer = i + 1
                Do While j < sql.Length
                    If sql(j) <> c Then
                        j += 1
                    ElseIf j + 1 < sql.Length AndAlso sql(j + 1) = c Then
                        j += 2
                    Else
                        Exit Do
                    End If
                Loop
                j = Math.Min(j + 1, sql.Length)
                output.Append(sql, i, j - i)
                i = j
            ElseIf c = "?"c Then
                placeholder += 1
                output.Append("$").Append(placeholder)
                i += 1
            ElseIf Char.IsLetterOrDigit(c) OrElse c = "_"c Then
                Dim j As Integer = i
                Do While j < sql.Length AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c)
                    j += 1
                Loop
                Dim word As String = sql.Substring(i, j - i)
                Dim k As Integer = j
                Do While k < sql.Length AndAlso Char.IsWhiteSpace(sql(k))
                    k += 1
                Loop
                Dim spelled As String = Nothing
                If Not Char.IsDigit(c) AndAlso Not (k < sql.Length AndAlso sql(k) = "("c) AndAlso names.TryGetValue(word, spelled) Then
                    output.Append(""""c).Append(spelled).Append(""""c)
                Else
                    output.Append(word)
                End If
                i = j
            Else
                output.Append(c)
                i += 1
            End If
        End While
        Return output.ToString()
    End Function
End Class

''' <summary>
''' OLE DB binds ? placeholders by position, so the names given are not used.
''' </summary>
Public Class OleDbParameterCollection
    Friend ReadOnly Values As New List(Of Object)

    Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
        Values.Add(value)
    End Sub
End Class
