' Exercises the B7100 table adapter against a freshly rebuilt database file. Each test recreates
' the file from B7100.sql through TestDatabase.Create and seeds rows with PutRow on that setup
' connection. It then closes that connection and lets a new B7100TableAdapter open its own from
' the same connection string. The tests cover reading through GetData and Fill, a batch Update of
' a changed table, and the direct Insert, Update and Delete calls, with emphasis on how null
' columns take part in matching rows.
Imports System.Data
Imports System.Data.OracleClient
Imports CommonClassv2
Imports CommonClassv2.DataSet1TableAdapters
Imports Xunit

Public Class B7100TableAdapterTests

    ''' <summary>
    ''' Fixed PAID_DATE for every seeded row; together with SLIP_NO it forms the key that
    ''' FindByPAID_DATESLIP_NO looks up.
    ''' </summary>
    Private Shared ReadOnly Day As New Date(2024, 3, 1)

    Private Shared Function FreshDatabase() As OracleConnection
        ' Deletes and rebuilds the file, so each test starts with an empty B7100, and returns the
        ' connection still open for seeding.
        Return TestDatabase.Create(Of OracleConnection)("ConnectionString", "B7100.sql")
    End Function

    Private Shared Sub PutRow(ByVal connection As OracleConnection, ByVal slipNo As String, ByVal nonga As String, ByVal ipQty As Object)
        ' Binds the five values to $p0..$p4 in order. Nothing for nonga or ipQty is sent as
        ' DBNull, so the stored row is null there. IP_DATE is always three days before Day.
        TestDatabase.Run(connection, "INSERT INTO CHICK.B7100 (PAID_DATE, SLIP_NO, NONGA, IP_QTY, IP_DATE) VALUES ($p0, $p1, $p2, $p3, $p4)", Day, slipNo, nonga, ipQty, Day.AddDays(-3))
    End Sub

    <Fact>
    Public Sub Loads_ThroughGetDataAndFill()
        Using connection = FreshDatabase()
            PutRow(connection, "S1", "N1", 5.5D)
            PutRow(connection, "S2", Nothing, Nothing)
        End Using
        Dim adapter As New B7100TableAdapter()
        Dim table = adapter.GetData()
        Assert.Equal(2, table.Count)
        Dim first = table.FindByPAID_DATESLIP_NO(Day, "S1")
        Assert.Equal("N1", first.NONGA)
        Assert.Equal(5.5D, first.IP_QTY)
        Assert.Equal(Day.AddDays(-3), first.IP_DATE)
        Dim second = table.FindByPAID_DATESLIP_NO(Day, "S2")
        ' S2 was seeded with Nothing, so NONGA and IP_QTY come back as DBNull, which the Is...Null
        ' checks report.
        Assert.True(second.IsNONGANull())
        Assert.True(second.IsIP_QTYNull())
        Dim ds As New DataSet1()
        ' Fill loads into an existing table and returns the number of rows read, here the two
        ' seeded.
        Assert.Equal(2, adapter.Fill(ds.B7100))
        Assert.Equal(5.5D, ds.B7100.FindByPAID_DATESLIP_NO(Day, "S1").IP_QTY)
    End Sub

    <Fact>
    Public Sub Update_WritesAddedChangedAndDeletedRows_WithNullColumns()
        Using connection = FreshDatabase()
            PutRow(connection, "S1", "N1", 5D)
            PutRow(connection, "S2", Nothing, Nothing)
            PutRow(connection, "S3", Nothing, 1D)
        End Using
        Dim adapter As New B7100TableAdapter()
        Dim table = adapter.GetData()
        Dim added = table.NewB7100Row()
        added.PAID_DATE = Day
        added.SLIP_NO = "S4"
        added.BIGO = "new"
        table.AddB7100Row(added)
        Dim changed = table.FindByPAID_DATESLIP_NO(Day, "S2")
        changed.NONGA = "N2"
        changed.IP_AMT = 30D
        ' Three pending changes make Update return 3: S4 added, S2 modified and S3 deleted. S2 and
        ' S3 were seeded with nulls, so their UPDATE and DELETE find them only if a null original
        ' value matches a null stored value.
        table.FindByPAID_DATESLIP_NO(Day, "S3").Delete()
        Assert.Equal(3, adapter.Update(table))
        Dim after = adapter.GetData()
        Assert.Equal(3, after.Count)
        Assert.Null(after.FindByPAID_DATESLIP_NO(Day, "S3"))
        Assert.Equal("new", after.FindByPAID_DATESLIP_NO(Day, "S4").BIGO)
        ' S4 never set IP_QTY, so it was written as null.
        Assert.True(after.FindByPAID_DATESLIP_NO(Day, "S4").IsIP_QTYNull())
        Assert.Equal("N2", after.FindByPAID_DATESLIP_NO(Day, "S2").NONGA)
        Assert.Equal(30D, after.FindByPAID_DATESLIP_NO(Day, "S2").IP_AMT)
        Assert.Equal(5D, after.FindByPAID_DATESLIP_NO(Day, "S1").IP_QTY)
    End Sub

    <Fact>
    Public Sub InsertUpdateDelete_ChangeOneRowEach()
        FreshDatabase().Dispose()
        Dim adapter As New B7100TableAdapter()
        Assert.Equal(1, adapter.Insert(Day, "S1", "G", Nothing, Day, Nothing, Nothing, 5D, 100D, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "memo", Nothing, Nothing, "1", Nothing, Nothing))
        Assert.Equal(1, adapter.Insert(Day, "S2", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
        ' Update takes the 29 new values followed by the 29 original values. The originals must
        ' equal the stored S1 row (NONGA Nothing, IP_QTY 5) for exactly one row to change.
        Assert.Equal(1, adapter.Update(Day, "S1", "G", "N9", Day, Nothing, Nothing, 6D, 100D, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "memo", Nothing, Nothing, "1", Nothing, Nothing,
                                       Day, "S1", "G", Nothing, Day, Nothing, Nothing, 5D, 100D, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "memo", Nothing, Nothing, "1", Nothing, Nothing))
        Dim row = adapter.GetData().FindByPAID_DATESLIP_NO(Day, "S1")
        Assert.Equal("N9", row.NONGA)
        Assert.Equal(6D, row.IP_QTY)
        ' Nothing for a nullable column matches the row that is null there.
        Assert.Equal(1, adapter.Delete(Day, "S2", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
        ' After the update S1 holds NONGA N9 and IP_QTY 6. This call passes Nothing for NONGA, so
        ' no row matches, 0 is returned and S1 remains as the one row.
        Assert.Equal(0, adapter.Delete(Day, "S1", "G", Nothing, Day, Nothing, Nothing, 6D, 100D, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "memo", Nothing, Nothing, "1", Nothing, Nothing))
        Assert.Equal(1, adapter.GetData().Count)
        ' SLIP_NO is part of the key, so Nothing there throws ArgumentNullException instead of
        ' being matched against null as the nullable columns are.
        Assert.Throws(Of ArgumentNullException)(Function() adapter.Delete(Day, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
    End Sub

End Class
