' Stand-in for SQL Server Compact's ADO.NET provider: the data adapter. DbDataAdapter does Fill and Update
' through the SqlCeCommands it is given.
Public Class SqlCeDataAdapter
    Inherits Global.System.Data.Common.DbDataAdapter

    Public Shadows Property SelectCommand() As SqlCeCommand
        Get
            Return CType(MyBase.SelectCommand, SqlCeCommand)
        End Get
        Set(ByVal value As SqlCeCommand)
            MyBase.SelectCommand = value
        End Set
    End Property

    Public Shadows Property InsertCommand() As SqlCeCommand
        Get
            Return CType(MyBase.InsertCommand, SqlCeCommand)
        End Get
        Set(ByVal value As SqlCeCommand)
            MyBase.InsertCommand = value
        End Set
    End Property

    Public Shadows Property UpdateCommand() As SqlCeCommand
        Get
            Return CType(MyBase.UpdateCommand, SqlCeCommand)
        End Get
        Set(ByVal value As SqlCeCommand)
            MyBase.UpdateCommand = value
        End Set
    End Property

    Public Shadows Property DeleteCommand() As SqlCeCommand
        Get
            Return CType(MyBase.DeleteCommand, SqlCeCommand)
        End Get
        Set(ByVal value As SqlCeCommand)
            MyBase.DeleteCommand = value
        End Set
    End Property
End Class
