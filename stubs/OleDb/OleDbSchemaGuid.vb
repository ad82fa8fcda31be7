' Stand-in for the OLE DB provider (SQL Server reporting database) that Mono doesn't implement.
' The schema rowsets that OleDbConnection.GetOleDbSchemaTable answers.

Public Class OleDbSchemaGuid
    Public Shared ReadOnly Tables As New Guid("c8b52229-5cf3-11ce-ade5-00aa0044773d")
    Public Shared ReadOnly Columns As New Guid("c8b52214-5cf3-11ce-ade5-00aa0044773d")
End Class
