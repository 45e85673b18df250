Imports System.Configuration
Imports System.Data.Common
Imports System.IO
Imports Microsoft.Data.Sqlite

' A fresh database file for an adapter's connection string, made from the schema shipped beside it.
Friend Module TestDatabase

    Friend Function Create(Of T As {DbConnection, New})(ByVal setting As String, ByVal schemaFile As String) As T
        Dim connectionString As String = ConfigurationManager.ConnectionStrings("My.MySettings." & setting).ConnectionString
        Dim settings As New DbConnectionStringBuilder() With {.ConnectionString = connectionString}
        SqliteConnection.ClearAllPools()
        File.Delete(CStr(settings("Data Source")))
        Dim connection As New T()
        connection.ConnectionString = connectionString
        connection.Open()
        Run(connection, File.ReadAllText(schemaFile))
        Return connection
    End Function

    ' Runs sql with values bound to $p0, $p1, ...; returns the rows it changed.
    Friend Function Run(ByVal connection As DbConnection, ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Using command As DbCommand = connection.CreateCommand()
            command.CommandText = sql
            For i As Integer = 0 To values.Length - 1
                Dim parameter As DbParameter = command.CreateParameter()
                parameter.ParameterName = "$p" & i
                parameter.Value = If(values(i), DBNull.Value)
                command.Parameters.Add(parameter)
            Next
            Return command.ExecuteNonQuery()
        End Using
    End Function

End Module
