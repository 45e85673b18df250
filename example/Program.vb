Imports System.Configuration
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.IO
Imports Gestion_de_stock_informatique.DataSet1TableAdapters

' Adds the person given on the command line (ppr, nom, prénom, téléphone, bureau, poste, e-mail,
' service) to the personnel table, then prints every row of it.
Module Program

    Sub Main(ByVal args() As String)
        CreatePersonnelTable()
        Dim adapter As New personnelTableAdapter()
        If args.Length = 8 Then
            Try
                adapter.Insert(CInt(args(0)), args(1), args(2), CInt(args(3)), CInt(args(4)), CInt(args(5)), args(6), CInt(args(7)))
            Catch e As DbException
                Console.WriteLine(e.Message)
            End Try
        End If
        For Each row As Gestion_de_stock_informatique.DataSet1.personnelRow In adapter.GetData()
            Console.WriteLine(String.Join(" ", row.ItemArray))
        Next
    End Sub

    ' Creates the personnel table from the shipped schema when the database file doesn't have it.
    Private Sub CreatePersonnelTable()
        Using connection As New SqlConnection()
            connection.ConnectionString = ConfigurationManager.ConnectionStrings("My.MySettings.gestion_stockConnectionString").ConnectionString
            connection.Open()
            Dim find = connection.CreateCommand()
            find.CommandText = "SELECT COUNT(*) FROM sqlite_master WHERE type = 'table' AND name = $name"
            find.Parameters.AddWithValue("$name", "personnel")
            If CLng(find.ExecuteScalar()) = 0 Then
                Dim create = connection.CreateCommand()
                create.CommandText = File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "personnel.sql"))
                create.ExecuteNonQuery()
            End If
        End Using
    End Sub

End Module
