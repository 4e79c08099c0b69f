' Stand-in for SQL Server Compact's ADO.NET provider: the transaction type that the TableAdapters'
' Transaction property holds and hands on to their commands. Nothing here begins one.
Public NotInheritable Class SqlCeTransaction
End Class
