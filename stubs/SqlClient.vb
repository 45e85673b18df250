' Stand-in for System.Data.SqlClient (SQL Server), which these machines can't reach: the types and
' members that the TableAdapters call, running their SQL on SQLite (see SqliteStandIn.vb). The SQL
' names the schema [dbo].
Imports System.Data
Imports System.Data.Common
Imports Microsoft.Data.Sqlite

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
        Inherits SqliteCommand

        Private _transaction As SqlTransaction

        Public Shadows Property Connection() As SqlConnection
            Get
                Return CType(MyBase.Connection, SqlConnection)
            End Get
            Set(ByVal value As SqlConnection)
                MyBase.Connection = value
            End Set
        End Property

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
        Inherits DbDataAdapter

        Public Shadows Property SelectCommand() As SqlCommand
            Get
                Return CType(MyBase.SelectCommand, SqlCommand)
            End Get
            Set(ByVal value As SqlCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand() As SqlCommand
            Get
                Return CType(MyBase.InsertCommand, SqlCommand)
            End Get
            Set(ByVal value As SqlCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand() As SqlCommand
            Get
                Return CType(MyBase.UpdateCommand, SqlCommand)
            End Get
            Set(ByVal value As SqlCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand() As SqlCommand
            Get
                Return CType(MyBase.DeleteCommand, SqlCommand)
            End Get
            Set(ByVal value As SqlCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

End Namespace
