' Stand-in for the OLE DB provider (SQL Server reporting database) that Mono doesn't implement.
' The reader passes on the rows of an Npgsql reader.
Imports Npgsql

Public Class OleDbDataReader
    Private ReadOnly r_Reader As NpgsqlDataReader
    Private ReadOnly r_Connection As OleDbConnection

    Friend Sub New(ByVal reader As NpgsqlDataReader, ByVal connection As OleDbConnection)
        r_Reader = reader
        r_Connection = connection
    End Sub

    Public Function Read() As Boolean
        Return r_Reader.Read()
    End Function

    ''' <summary>
    ''' A column is found by its name in any case, as SQL Server finds it.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal name As String) As Object
        Get
            Return r_Reader(name)
        End Get
    End Property

    Default Public ReadOnly Property Item(ByVal index As Integer) As Object
        Get
            Return r_Reader(index)
        End Get
    End Property

    ''' <summary>
    ''' Closing twice does no harm.
    ''' </summary>
    Public Sub Close()
        r_Reader.Close()
        If r_Connection.OpenReader Is Me Then r_Connection.OpenReader = Nothing
    End Sub
End Class
