' Stand-in for the OLE DB provider (SQL Server reporting database) that Mono doesn't implement.
' The adapter fills tables through Npgsql's adapter.
Imports Npgsql

Public Class OleDbDataAdapter
    Inherits System.ComponentModel.Component
    Private ReadOnly a_SelectCommand As OleDbCommand

    Public Sub New(ByVal selectCommand As OleDbCommand)
        a_SelectCommand = selectCommand
    End Sub

    ''' <summary>
    ''' Fills the data set's table of that name, adding it or its missing columns; columns are
    ''' matched by name in any case.
    ''' </summary>
    Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
        Using adapter As New NpgsqlDataAdapter(a_SelectCommand.ToNpgsql())
            Return adapter.Fill(dataSet, srcTable)
        End Using
    End Function

    Public Function Fill(ByVal dataTable As DataTable) As Integer
        Using adapter As New NpgsqlDataAdapter(a_SelectCommand.ToNpgsql())
            Return adapter.Fill(dataTable)
        End Using
    End Function
End Class
