' Stand-in for the OLE DB provider (SQL Server reporting database) that Mono doesn't implement.
' Files that write "OleDb.OleDbConnection" find namespace JaltaDor.OleDb before System.Data.OleDb;
' its classes are the ones of namespace JaltaDor under that name, so either spelling may be
' handed to the other's members.

Namespace OleDb
    Public Class OleDbConnection
        Inherits Global.JaltaDor.OleDbConnection
        Public Sub New(ByVal connectionString As String)
            MyBase.New(connectionString)
        End Sub
    End Class

    Public Class OleDbCommand
        Inherits Global.JaltaDor.OleDbCommand
    End Class

    Public Class OleDbDataAdapter
        Inherits Global.JaltaDor.OleDbDataAdapter
        Public Sub New(ByVal selectCommand As Global.JaltaDor.OleDbCommand)
            MyBase.New(selectCommand)
        End Sub
    End Class

    Public Class OleDbSchemaGuid
        Inherits Global.JaltaDor.OleDbSchemaGuid
    End Class
End Namespace
