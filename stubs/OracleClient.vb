' Stand-in for System.Data.OracleClient (Oracle), which these machines can't reach: the types and
' members that the TableAdapters call, running their SQL on SQLite (see SqliteStandIn.vb). Oracle's
' schema is the user, so the file is attached under the connection string's User Id.
Imports System.Data
Imports System.Data.Common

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
        Inherits SqliteStandIn.StandInCommand(Of OracleConnection)
    End Class

    Public Class OracleParameter
        Inherits SqliteStandIn.VersionedParameter

        Public Sub New(ByVal name As String, ByVal oracleType As OracleType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal srcColumnNullMapping As Boolean, ByVal value As Object)
            MyBase.New(name, size, direction, srcColumn, srcVersion, srcColumnNullMapping, value)
        End Sub
    End Class

    Public Class OracleDataAdapter
        Inherits SqliteStandIn.StandInDataAdapter(Of OracleCommand)
    End Class

End Namespace
