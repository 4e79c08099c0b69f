' Stand-in for SQL Server Compact's ADO.NET provider: the parameter, handed to Microsoft.Data.Sqlite.
Public Class SqlCeParameter
    Inherits Global.Microsoft.Data.Sqlite.SqliteParameter

    Public Sub New(ByVal parameterName As String, ByVal dbType As Global.System.Data.SqlDbType, ByVal size As Integer, ByVal direction As Global.System.Data.ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As Global.System.Data.DataRowVersion, ByVal value As Object)
        MyBase.New(parameterName, If(dbType = Global.System.Data.SqlDbType.Int OrElse dbType = Global.System.Data.SqlDbType.Bit, Global.Microsoft.Data.Sqlite.SqliteType.Integer, Global.Microsoft.Data.Sqlite.SqliteType.Text))
        ' Size 0 means no limit here, but SqliteParameter would cut a text value to it.
        If size > 0 Then
            Me.Size = size
        End If
        Me.Direction = direction
        Me.IsNullable = isNullable
        Me.Precision = precision
        Me.Scale = scale
        Me.SourceColumn = sourceColumn
        Me.SourceVersion = sourceVersion
        Me.Value = value
    End Sub

    ' A date goes to SQLite as ISO 8601 text with a "T", which a DataTable reads back as the same
    ' Gregorian date whatever the culture's calendar.
    Public Overrides Property Value() As Object
        Get
            Return MyBase.Value
        End Get
        Set(ByVal value As Object)
            If TypeOf value Is Date Then
                value = CDate(value).ToString("yyyy-MM-ddTHH:mm:ss.FFFFFFF", Global.System.Globalization.CultureInfo.InvariantCulture)
            End If
            MyBase.Value = value
        End Set
    End Property
End Class
