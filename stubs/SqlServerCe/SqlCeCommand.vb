' Stand-in for SQL Server Compact's ADO.NET provider: the command, handed to Microsoft.Data.Sqlite.
Public Class SqlCeCommand
    Inherits Global.Microsoft.Data.Sqlite.SqliteCommand

    ' The TableAdapters hand their SqlCeTransaction on to every command.
    Public Shadows Property Transaction() As SqlCeTransaction
End Class
