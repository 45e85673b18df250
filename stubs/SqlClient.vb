' Stand-in for System.Data.SqlClient (SQL Server), which these machines can't reach: the types and
' members that the TableAdapters call, running their SQL on SQLite (see SqliteStandIn.vb). The SQL
' names the schema [dbo].
Imports System.Data
Imports System.Data.Common

Namespace System.Data.SqlClient

    Public Class SqlConnection
        Inherits SqliteStandIn.SchemaConnection

        Protected Overrides Function SchemaName(ByVal settings As DbConnectionStringBuilder) As String
            Return "dbo"
        End Function
    End Class

    ' The adapters hand a transaction on to their commands; nothing here begins one.
    Public Class SqlTransaction
    End Class

    Public Class SqlCommand
        Inherits SqliteStandIn.StandInCommand(Of SqlConnection)

        Private _transaction As SqlTransaction

        Public Shadows Property Transaction() As SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set(ByVal value As SqlTransaction)
                Me._transaction = value
            End Set
        End Property
    End Class

    Public Class SqlParameter
        Inherits SqliteStandIn.VersionedParameter

        Public Sub New(ByVal parameterName As String, ByVal dbType As SqlDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object, ByVal xmlSchemaCollectionDatabase As String, ByVal xmlSchemaCollectionOwningSchema As String, ByVal xmlSchemaCollectionName As String)
            MyBase.New(parameterName, size, direction, sourceColumn, sourceVersion, sourceColumnNullMapping, value)
        End Sub
    End Class

    Public Class SqlDataAdapter
        Inherits SqliteStandIn.StandInDataAdapter(Of SqlCommand)
    End Class

End Namespace
