' Stand-in for SQL Server Compact's ADO.NET provider: the connection, handed to Microsoft.Data.Sqlite.
Public Class SqlCeConnection
    Inherits Global.Microsoft.Data.Sqlite.SqliteConnection

    Private Const DataDirectoryMacro As String = "|DataDirectory|"

    ' Takes SQL Server Compact's "Data Source=|DataDirectory|\ApRadarDB.sdf" and points SQLite at that file.
    Public Overrides Property ConnectionString() As String
        Get
            Return MyBase.ConnectionString
        End Get
        Set(ByVal value As String)
            ' SqliteConnection's own constructor sets Nothing.
            If value Is Nothing Then
                MyBase.ConnectionString = value
                Return
            End If
            Dim given As New Global.System.Data.Common.DbConnectionStringBuilder()
            given.ConnectionString = value
            Dim path As String = CStr(given("Data Source")).Replace("\"c, Global.System.IO.Path.DirectorySeparatorChar)
            If path.StartsWith(DataDirectoryMacro, Global.System.StringComparison.OrdinalIgnoreCase) Then
                Dim folder As String = TryCast(Global.System.AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(folder) Then
                    folder = Global.System.AppDomain.CurrentDomain.BaseDirectory
                End If
                path = Global.System.IO.Path.Combine(folder, path.Substring(DataDirectoryMacro.Length).TrimStart(Global.System.IO.Path.DirectorySeparatorChar))
            End If
            Dim sqlite As New Global.Microsoft.Data.Sqlite.SqliteConnectionStringBuilder()
            sqlite.DataSource = path
            ' Only Data Source reaches SQLite. Any other keyword given, such as Password, is
            ' dropped here, where SQL Server Compact would apply it.
            MyBase.ConnectionString = sqlite.ToString()
        End Set
    End Property
End Class
