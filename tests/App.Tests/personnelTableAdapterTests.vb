Imports System.Data.SqlClient
Imports Gestion_de_stock_informatique
Imports Gestion_de_stock_informatique.DataSet1TableAdapters
Imports Xunit

Public Class personnelTableAdapterTests

    Private Shared Function FreshDatabase() As SqlConnection
        Return TestDatabase.Create(Of SqlConnection)("gestion_stockConnectionString", "personnel.sql")
    End Function

    Private Shared Sub PutPerson(ByVal connection As SqlConnection, ByVal ppr As Integer, ByVal nom As String)
        ' Only ppr and nom vary per call; every other column gets the same fixed values, so both
        ' seeded rows share the email and num_service that the later asserts check.
        TestDatabase.Run(connection, "INSERT INTO [dbo].[personnel] VALUES ($p0, $p1, 'Sara', 600, 12, 3, 'sara@example.org', 4)", ppr, nom)
    End Sub

    <Fact>
    Public Sub Loads_ThroughGetDataAndFill()
        ' The connection is disposed before the adapter runs, so the adapter must reach the seeded
        ' rows through its own configured connection.
        Using connection = FreshDatabase()
            PutPerson(connection, 7, "Alaoui")
            PutPerson(connection, 8, "Bennani")
        End Using
        Dim adapter As New personnelTableAdapter()
        Dim table = adapter.GetData()
        Assert.Equal(2, table.Count)
        ' These index-based checks rely on GetData returning ppr 7 before ppr 8.
        Assert.Equal(7, table(0).ppr)
        Assert.Equal("Alaoui", table(0).nom_personnel)
        Assert.Equal("sara@example.org", table(1).email)
        Assert.Equal(4, table(1).num_service)
        Dim ds As New DataSet1()
        ' Fill returns the number of rows it loaded, which is the same 2 rows GetData returned.
        Assert.Equal(2, adapter.Fill(ds.personnel))
        Assert.Equal("Bennani", ds.personnel(1).nom_personnel)
    End Sub

    <Fact>
    Public Sub Update_WritesAddedChangedAndDeletedRows()
        Using connection = FreshDatabase()
            PutPerson(connection, 7, "Alaoui")
            PutPerson(connection, 8, "Bennani")
        End Using
        Dim adapter As New personnelTableAdapter()
        Dim ds As New DataSet1()
        adapter.Fill(ds.personnel)
        ds.personnel.Rows.Add(9, "Chraibi", "Omar", 601, 13, 4, "omar@example.org", 2)
        ds.personnel(0).num_bureau = 20
        ds.personnel(1).Delete()
        ' One added, one modified and one deleted row give 3 affected rows.
        Assert.Equal(3, adapter.Update(ds))
        Dim after = adapter.GetData()
        Assert.Equal(2, after.Count)
        ' Rows.Find by ppr works only if ppr is the table's primary key.
        Assert.Equal(20, after.Rows.Find(7)("num_bureau"))
        Assert.Null(after.Rows.Find(8))
        Assert.Equal("Omar", CType(after.Rows.Find(9), DataSet1.personnelRow).prenom_personnel)
    End Sub

    <Fact>
    Public Sub InsertUpdateDelete_ChangeOneRowEach()
        ' The connection is disposed at once because every step after this goes through the
        ' adapter.
        FreshDatabase().Dispose()
        Dim adapter As New personnelTableAdapter()
        Assert.Equal(1, adapter.Insert(7, "Alaoui", "Sara", 600, 12, 3, "sara@example.org", 4))
        Assert.Equal(1, adapter.Insert(8, "Bennani", "Ali", 601, 12, 3, "ali@example.org", 4))
        ' The first seven arguments are new values for each column except ppr. The last eight
        ' repeat row 7 as inserted, so telephone goes from 600 to 700.
        Assert.Equal(1, adapter.Update("Alaoui", "Sara", 700, 14, 3, "sara@example.org", 5, 7, "Alaoui", "Sara", 600, 12, 3, "sara@example.org", 4))
        Assert.Equal(700, adapter.GetData()(0).telephone)
        Assert.Equal(1, adapter.Delete(8, "Bennani", "Ali", 601, 12, 3, "ali@example.org", 4))
        Assert.Equal(1, adapter.GetData().Count)
        Assert.Throws(Of ArgumentNullException)(Function() adapter.Insert(9, Nothing, "Omar", 1, 1, 1, "o@example.org", 1))
    End Sub

End Class
