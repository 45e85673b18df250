' Stand-in, not the real client libraries: the parts that the SQL Server and Oracle stand-ins
' (SqlClient.vb, OracleClient.vb) share. They hand the work on to Microsoft.Data.Sqlite: the
' connection string's Data Source names the SQLite file, and on open that file is attached a second
' time under the schema name that the adapters' SQL uses, so that [dbo].[x] and "CHICK"."x" resolve.
Imports System.Data
Imports System.Data.Common
Imports Microsoft.Data.Sqlite

Namespace SqliteStandIn

    Public MustInherit Class SchemaConnection
        Inherits SqliteConnection

        Private _schema As String

        ' The schema name that the SQL uses, given the connection string's settings.
        Protected MustOverride Function SchemaName(ByVal settings As DbConnectionStringBuilder) As String

        Public Overrides Property ConnectionString() As String
            Get
                Return MyBase.ConnectionString
            End Get
            Set(ByVal value As String)
                Dim settings As New DbConnectionStringBuilder()
                settings.ConnectionString = If(value, "")
                Me._schema = Me.SchemaName(settings)
                Dim file As New SqliteConnectionStringBuilder()
                If settings.ContainsKey("Data Source") Then
                    file.DataSource = CStr(settings("Data Source"))
                End If
                MyBase.ConnectionString = file.ToString()
            End Set
        End Property

        Public Overrides Sub Open()
            MyBase.Open()
            Using attach As SqliteCommand = Me.CreateCommand()
                attach.CommandText = "ATTACH DATABASE $file AS """ & Me._schema & """"
                attach.Parameters.AddWithValue("$file", MyBase.DataSource)
                attach.ExecuteNonQuery()
            End Using
        End Sub

        Public Overrides Sub Close()
            If Me.State = ConnectionState.Open Then
                Using detach As SqliteCommand = Me.CreateCommand()
                    detach.CommandText = "DETACH DATABASE """ & Me._schema & """"
                    detach.ExecuteNonQuery()
                End Using
            End If
            MyBase.Close()
        End Sub
    End Class

    ' A command whose connection is the stand-in's own connection type.
    Public Class StandInCommand(Of TConnection As SqliteConnection)
        Inherits SqliteCommand

        Public Shadows Property Connection() As TConnection
            Get
                Return CType(MyBase.Connection, TConnection)
            End Get
            Set(ByVal value As TConnection)
                MyBase.Connection = value
            End Set
        End Property
    End Class

    ' A DataAdapter whose commands are the stand-in's own command type.
    Public Class StandInDataAdapter(Of TCommand As SqliteCommand)
        Inherits DbDataAdapter

        Public Shadows Property SelectCommand() As TCommand
            Get
                Return CType(MyBase.SelectCommand, TCommand)
            End Get
            Set(ByVal value As TCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand() As TCommand
            Get
                Return CType(MyBase.InsertCommand, TCommand)
            End Get
            Set(ByVal value As TCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand() As TCommand
            Get
                Return CType(MyBase.UpdateCommand, TCommand)
            End Get
            Set(ByVal value As TCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand() As TCommand
            Get
                Return CType(MyBase.DeleteCommand, TCommand)
            End Get
            Set(ByVal value As TCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

    ' A parameter that keeps the row version it is given, which SqliteParameter does not.
    Public MustInherit Class VersionedParameter
        Inherits SqliteParameter

        Private _sourceVersion As DataRowVersion = DataRowVersion.Current

        Protected Sub New(ByVal parameterName As String, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.ParameterName = parameterName
            If size > 0 Then
                Me.Size = size
            End If
            Me.Direction = direction
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            If value IsNot Nothing Then
                Me.Value = value
            End If
        End Sub

        Public Overrides Property SourceVersion() As DataRowVersion
            Get
                Return Me._sourceVersion
            End Get
            Set(ByVal value As DataRowVersion)
                Me._sourceVersion = value
            End Set
        End Property
    End Class

End Namespace
