' Tests WindowsApplication1's DataSet1 in two parts. WindowsApplication1Tests works in memory on
' the Perfil tables and Schools, covering generated ids, typed columns whose property names
' replace spaces and brackets, an XML round-trip and cloning. SchoolsTableAdapterTests rebuilds
' the database file from Schools.sql for each test, seeds it through the setup connection and
' closes that connection. It then drives SchoolsTableAdapter through GetData, Fill, an Update of a
' whole DataSet, and the direct insert, update and delete methods.
Imports System.Data.SqlClient
Imports System.IO
Imports WindowsApplication1
Imports WindowsApplication1.DataSet1TableAdapters
Imports Xunit

Public Class WindowsApplication1Tests

    <Fact>
    Public Sub KeepsTypedProfileRecords()
        Dim ds As New DataSet1()
        Dim first = ds.Perfil_UPN.AddPerfil_UPNRow("UPN 80", 80D, 45D, 6D, 8D, 8.64D, 11D)
        Dim second = ds.Perfil_UPN.AddPerfil_UPNRow("UPN 100", 100D, 50D, 6D, 8.5D, 10.6D, 13.5D)
        ' Each table counts its ids down from -1: the first UPN row gets -1, the second -2, and
        ' the first HEA row again -1.
        Assert.Equal(-1, first.Id)
        Assert.Equal(-2, second.Id)
        Assert.Same(second, ds.Perfil_UPN.FindById(-2))
        ' The third argument fills _B__mm_ and the seventh _Sección___cm2_.
        Assert.Equal(45D, ds.Perfil_UPN.FindById(-1)._B__mm_)
        Assert.Equal(11D, first._Sección___cm2_)

        Dim hea = CType(ds.Perfil_HEA.NewRow(), DataSet1.Perfil_HEARow)
        hea.Perfil = "HEA 100"
        hea._b_mm_ = 100D
        ds.Perfil_HEA.Rows.Add(hea)
        Assert.Equal(-1, hea.Id)
        Assert.Equal(100D, hea._b_mm_)
        Assert.True(hea.Is_Sección__cm2_Null())
        Dim hem = CType(ds.Perfil_HEM.NewRow(), DataSet1.Perfil_HEMRow)
        ' Unlike the other Perfil tables used here, Perfil_HEM takes a Decimal in its Perfil
        ' column.
        hem.Perfil = 100D
        ds.Perfil_HEM.Rows.Add(hem)
        Assert.Equal(100D, hem.Perfil)
        Assert.True(hem.Is_Seccion__cm2_Null())
        Dim ipe = CType(ds.Perfil_IPE.NewRow(), DataSet1.Perfil_IPERow)
        ipe._h1__mm_ = 59.6D
        ds.Perfil_IPE.Rows.Add(ipe)
        Assert.Equal(59.6D, ipe._h1__mm_)
        ' Perfil was never set on this IPE row, so it is null.
        Assert.True(ipe.IsPerfilNull())
        Assert.IsType(Of DataSet1.Perfil_HEBRow)(ds.Perfil_HEB.NewRow())
        Assert.IsType(Of DataSet1.Perfil_IPNRow)(ds.Perfil_IPN.NewRow())
    End Sub

    <Fact>
    Public Sub SurvivesXmlRoundTrip()
        Dim ds As New DataSet1()
        ds.Perfil_UPN.AddPerfil_UPNRow("UPN 80", 80D, 45D, 6D, 8D, 8.64D, 11D)
        Dim ipn = CType(ds.Perfil_IPN.NewRow(), DataSet1.Perfil_IPNRow)
        ipn._Peso__kg_m_ = 5.94D
        ds.Perfil_IPN.Rows.Add(ipn)
        ' Rows.Add fills the nine Schools columns by position, with id first and name second.
        ds.Schools.Rows.Add(1, "Escola", "1", "S", "A", "L", "F", "e@example.org", "p")
        Dim xml As New StringWriter()
        ' WriteSchema embeds the schema in the XML, and ReadXml puts the rows from it into the
        ' typed tables of a fresh DataSet1.
        ds.WriteXml(xml, Data.XmlWriteMode.WriteSchema)
        Dim copy As New DataSet1()
        copy.ReadXml(New StringReader(xml.ToString()))
        Assert.Equal(7, copy.Tables.Count)
        ' Id -1 survives the round trip, so FindById still finds the row. _h1__mm_ was the fifth
        ' argument, 8.
        Assert.Equal(8D, copy.Perfil_UPN.FindById(-1)._h1__mm_)
        Assert.Equal(5.94D, CType(copy.Perfil_IPN.Rows(0), DataSet1.Perfil_IPNRow)._Peso__kg_m_)
        Assert.Equal("Escola", copy.Schools(0).name)
        ' Clone must rebind the typed fields. The table named Perfil HEA, with a space, must be
        ' the same object as the Perfil_HEA property, and column h (mm) the one behind
        ' _h__mm_Column.
        Dim clone = CType(copy.Clone(), DataSet1)
        Assert.Same(clone.Tables("Perfil HEA"), clone.Perfil_HEA)
        Assert.Same(clone.Perfil_HEA.Columns("h (mm)"), clone.Perfil_HEA._h__mm_Column)
        Dim schemas As New Xml.Schema.XmlSchemaSet()
        ' GetTypedTableSchema adds one schema to the set and returns a type whose last attribute
        ' carries the table class name as its fixed value.
        Assert.Equal("Perfil_UPNDataTable", DataSet1.Perfil_UPNDataTable.GetTypedTableSchema(schemas).Attributes.OfType(Of Xml.Schema.XmlSchemaAttribute)().Last().FixedValue)
        Assert.Equal(1, schemas.Count)
    End Sub

End Class

Public Class SchoolsTableAdapterTests

    Private Shared Function FreshDatabase() As SqlConnection
        ' Rebuilds the file named by Database2ConnectionString from Schools.sql and returns the
        ' connection still open.
        Return TestDatabase.Create(Of SqlConnection)("Database2ConnectionString", "Schools.sql")
    End Function

    Private Shared Sub PutSchool(ByVal connection As SqlConnection, ByVal id As Integer, ByVal name As String)
        ' Only id and name are bound; the other seven columns get fixed literals, so location is
        ' always Porto.
        TestDatabase.Run(connection, "INSERT INTO [dbo].[Schools] VALUES ($p0, $p1, '555', 'Ana', 'Rui', 'Porto', '556', 'school@example.org', 'secret')", id, name)
    End Sub

    <Fact>
    Public Sub Loads_ThroughGetDataAndFill()
        Using connection = FreshDatabase()
            PutSchool(connection, 1, "Norte")
            PutSchool(connection, 2, "Sul")
        End Using
        Dim adapter As New SchoolsTableAdapter()
        Dim table = adapter.GetData()
        Assert.Equal(2, table.Count)
        ' Rows come back in the order they were seeded: row 0 is id 1 and row 1 is Sul.
        Assert.Equal(1, table(0).id)
        Assert.Equal("Sul", table(1).name)
        Assert.Equal("Porto", table(1).location)
        Dim ds As New DataSet1()
        Assert.Equal(2, adapter.Fill(ds.Schools))
        Assert.Equal("Norte", ds.Schools(0).name)
    End Sub

    <Fact>
    Public Sub Update_WritesAddedChangedAndDeletedRows()
        Using connection = FreshDatabase()
            PutSchool(connection, 1, "Norte")
            PutSchool(connection, 2, "Sul")
        End Using
        Dim adapter As New SchoolsTableAdapter()
        Dim ds As New DataSet1()
        adapter.Fill(ds.Schools)
        ds.Schools.Rows.Add(3, "Centro", "557", "Eva", "Rui", "Coimbra", "558", "c@example.org", "pw")
        ds.Schools(0).phone = "999"
        ds.Schools(1).Delete()
        ' One added row (3), one modified (1) and one deleted (2), so Update reports 3.
        Assert.Equal(3, adapter.Update(ds))
        Dim after = adapter.GetData()
        Assert.Equal(2, after.Count)
        ' Rows.Find looks up the primary key id.
        Assert.Equal("999", CType(after.Rows.Find(1), DataSet1.SchoolsRow).phone)
        Assert.Null(after.Rows.Find(2))
        Assert.Equal("Coimbra", CType(after.Rows.Find(3), DataSet1.SchoolsRow).location)
    End Sub

    <Fact>
    Public Sub InsertUpdateDelete_ChangeOneRowEach()
        FreshDatabase().Dispose()
        Dim adapter As New SchoolsTableAdapter()
        Assert.Equal(1, adapter.Insert(1, "Norte", "555", "Ana", "Rui", "Porto", "556", "n@example.org", "pw"))
        Assert.Equal(1, adapter.InsertSchool(2, "Sul", "555", "Ana", "Rui", "Faro", "556", "s@example.org", "pw"))
        ' Nine new values come first, then nine original values. The originals must match the
        ' stored row for the row to change, and the same holds for UpdateSchool.
        Assert.Equal(1, adapter.Update(1, "Norte 2", "555", "Ana", "Rui", "Porto", "556", "n@example.org", "pw", 1, "Norte", "555", "Ana", "Rui", "Porto", "556", "n@example.org", "pw"))
        Assert.Equal(1, adapter.UpdateSchool(2, "Sul 2", "555", "Ana", "Rui", "Faro", "556", "s@example.org", "pw", 2, "Sul", "555", "Ana", "Rui", "Faro", "556", "s@example.org", "pw"))
        Dim table = adapter.GetData()
        Assert.Equal("Norte 2", table(0).name)
        Assert.Equal("Sul 2", table(1).name)
        ' Delete matches on all nine columns, so it must pass the updated name Sul 2.
        Assert.Equal(1, adapter.Delete(2, "Sul 2", "555", "Ana", "Rui", "Faro", "556", "s@example.org", "pw"))
        Assert.Equal(1, adapter.GetData().Count)
        ' Passing Nothing for name throws ArgumentNullException, so Insert accepts no null in that
        ' column.
        Assert.Throws(Of ArgumentNullException)(Function() adapter.Insert(3, Nothing, "555", "Ana", "Rui", "Porto", "556", "x@example.org", "pw"))
    End Sub

End Class
