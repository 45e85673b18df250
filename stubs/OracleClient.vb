' Stand-in for System.Data.OracleClient (Oracle), which these machines can't reach: the types and
' members that the TableAdapters call, running their SQL on SQLite (see SqliteStandIn.vb). Oracle's
' schema is the user, so the file is attached under the connection string's User Id.
Imports System.Data
Imports System.Data.Common
Imports Microsoft.Data.Sqlite

Namespace System.Data.OracleClient

    Public Enum OracleType
        DateTime
        Int32
        Number
        VarChar
    End Enum

    Public Class OracleConnection
        Inherits SqliteStandIn.SchemaConnection

        Protected Overrides Function SchemaName(ByVal settings As DbConnectionStringBuilder) As String
            Dim user As Object = Nothing
            settings.TryGetValue("User Id", user)
            Return CStr(user)
        End Function
    End Class

    Public Class OracleCommand
        Inherits SqliteCommand

        Public Shadows Property Connection() As OracleConnection
            Get
                Return CType(MyBase.Connection, OracleConnection)
            End Get
            Set(ByVal value As OracleConnection)
                MyBase.Connection = value
            End Set
        End Property
    End Class

    Public Class OracleParameter
        Inherits SqliteStandIn.VersionedParameter

        Public Sub New(ByVal name As String, ByVal oracleType As OracleType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal srcColumnNullMapping As Boolean, ByVal value As Object)
            MyBase.New(name, size, direction, srcColumn, srcVersion, srcColumnNullMapping, value)
        End Sub
    End Class

    Public Class OracleDataAdapter
        Inherits DbDataAdapter

        Public Shadows Property SelectCommand() As OracleCommand
            Get
                Return CType(MyBase.SelectCommand, OracleCommand)
            End Get
            Set(ByVal value As OracleCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand() As OracleCommand
            Get
                Return CType(MyBase.InsertCommand, OracleCommand)
            End Get
            Set(ByVal value As OracleCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand() As OracleCommand
            Get
                Return CType(MyBase.UpdateCommand, OracleCommand)
            End Get
            Set(ByVal value As OracleCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand() As OracleCommand
            Get
                Return CType(MyBase.DeleteCommand, OracleCommand)
            End Get
            Set(ByVal value As OracleCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

End Namespace
