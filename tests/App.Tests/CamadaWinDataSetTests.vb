Imports System.Data
Imports System.IO
Imports System.Xml.Serialization
Imports CamadaWin
Imports Xunit

Public Class CamadaWinDataSetTests

    <Fact>
    Public Sub KeepsTypedRecords()
        Dim ds As New DataSet1()
        ' Grafico01 fills ID itself, so the two added rows get distinct IDs, and FindByID resolves
        ' them back to the same row objects.
        Dim first = ds.Grafico01.AddGrafico01Row("1.5", "2.5")
        Dim second = ds.Grafico01.AddGrafico01Row("3", Nothing)
        Assert.NotEqual(first.ID, second.ID)
        Assert.Same(second, ds.Grafico01.FindByID(second.ID))
        Assert.Equal("2.5", ds.Grafico01.FindByID(first.ID).Y)
        Assert.True(second.IsYNull())
        ' Reading a null column through its typed property throws StrongTypingException, so
        ' IsYNull is the way to test for it first.
        Assert.Throws(Of StrongTypingException)(Function() second.Y)

        ' The untyped NewRow still yields a Grafico02Row, so a column can be set by name and read
        ' back through its typed property.
        Dim curve = ds.Grafico02.NewRow()
        curve("X") = "4"
        ds.Grafico02.Rows.Add(curve)
        Assert.Equal("4", Assert.IsType(Of DataSet1.Grafico02Row)(curve).X)
        ' The first row added to Grafico02 gets ID -1.
        Assert.Equal(-1, CType(curve, DataSet1.Grafico02Row).ID)

        Dim result = Assert.IsType(Of DataSet1.DataGridResultadoRow)(ds.DataGridResultado.NewRow())
        result.Concentracao = "10"
        result.valido = "sim"
        ds.DataGridResultado.Rows.Add(result)
        Assert.Equal("sim", CType(ds.DataGridResultado.Rows(0), DataSet1.DataGridResultadoRow).valido)
        ' SetvalidoNull stores DBNull, after which the typed getter throws just as it does for a
        ' column never set.
        result.SetvalidoNull()
        Assert.True(result.IsvalidoNull())
        Assert.Throws(Of StrongTypingException)(Function() result.valido)

        ' Arguments follow column order: the fourth fills LogGama, and the sixth, Nothing here,
        ' leaves GamaRegLinear null.
        Dim hidden = ds.DadosInvisiveis.AddDadosInvisiveisRow("1", "50", "0.2", "-0.7", "0", Nothing)
        Assert.Equal("-0.7", hidden.LogGama)
        Assert.True(hidden.IsGamaRegLinearNull())
        ' Of the 27 arguments, the first fills CE20 and the twelfth TipodeSerie. CE50 was passed
        ' Nothing, so reading it throws.
        Dim settings = ds.DataTable1.AddDataTable1Row("0.8", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Serie A", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "7")
        Assert.Equal("0.8", settings.CE20)
        Assert.Equal("Serie A", settings.TipodeSerie)
        Assert.Throws(Of StrongTypingException)(Function() settings.CE50)
    End Sub

    <Fact>
    Public Sub RowEvents_AreRaisedWithTheRow()
        Dim ds As New DataSet1()
        Dim seen As New List(Of String)
        ' Each handler reads a column through e.Row, so the recorded text proves both which typed
        ' events fire and that e.Row arrives already typed.
        AddHandler ds.DataGridResultado.DataGridResultadoRowChanged, Sub(sender, e) seen.Add("DataGridResultado " & e.Row.FD & " " & e.Action.ToString())
        AddHandler ds.Grafico01.Grafico01RowChanging, Sub(sender, e) seen.Add("Grafico01 " & e.Row.X)
        AddHandler ds.Grafico01.Grafico01RowDeleted, Sub(sender, e) seen.Add("Grafico01 deleted")
        AddHandler ds.Grafico02.Grafico02RowChanged, Sub(sender, e) seen.Add("Grafico02 " & e.Row.X)
        AddHandler ds.DataTable1.DataTable1RowChanging, Sub(sender, e) seen.Add("DataTable1 " & e.Row.TipodeSerie)
        AddHandler ds.DadosInvisiveis.DadosInvisiveisRowChanged, Sub(sender, e) seen.Add("DadosInvisiveis " & e.Row.Gama)
        Dim result = CType(ds.DataGridResultado.NewRow(), DataSet1.DataGridResultadoRow)
        result.FD = "2"
        ds.DataGridResultado.Rows.Add(result)
        ' Adding this row raises Grafico01RowChanging with X 5, and deleting it raises
        ' Grafico01RowDeleted, giving two entries in that order.
        ds.Grafico01.AddGrafico01Row("5", "6").Delete()
        Dim curve = ds.Grafico02.NewRow()
        curve("X") = "7"
        ds.Grafico02.Rows.Add(curve)
        ds.DataTable1.AddDataTable1Row(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Serie B", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        ds.DadosInvisiveis.AddDadosInvisiveisRow(Nothing, Nothing, "0.3", Nothing, Nothing, Nothing)
        ' The list holds exactly one entry per subscribed event except Grafico01, which has two,
        ' all in the order the rows were added.
        Assert.Equal({"DataGridResultado 2 Add", "Grafico01 5", "Grafico01 deleted", "Grafico02 7", "DataTable1 Serie B", "DadosInvisiveis 0.3"}, seen)
    End Sub

    <Fact>
    Public Sub SurvivesXmlRoundTrip_AllTenTablesTyped()
        Dim ds As New DataSet1()
        Dim result = CType(ds.DataGridResultado.NewRow(), DataSet1.DataGridResultadoRow)
        result.inibicaoMedia = "12"
        ds.DataGridResultado.Rows.Add(result)
        ds.Grafico01.AddGrafico01Row("1", "2")
        Dim curve = ds.Grafico02.NewRow()
        curve("Y") = "9"
        ds.Grafico02.Rows.Add(curve)
        ds.DadosInvisiveis.AddDadosInvisiveisRow("1", "2", "3", "4", "5", "6")
        ds.DataTableCES.AddDataTableCESRow("CE50", "0.4")
        ' The whole DataSet1 is serialized to a string and read back. Tables left empty, such as
        ' DataTable1 and DataTable2, must still come back as their typed classes.
        Dim serializer As New XmlSerializer(GetType(DataSet1))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, ds)
        Dim copy = CType(serializer.Deserialize(New StringReader(writer.ToString())), DataSet1)
        ' All ten tables are recreated, whether or not they held rows.
        Assert.Equal(10, copy.Tables.Count)
        Assert.IsType(Of DataSet1.DataTable1DataTable)(copy.DataTable1)
        Assert.IsType(Of DataSet1.DataGridResultadoref02DataTable)(copy.DataGridResultadoref02)
        Assert.IsType(Of DataSet1.DataTable2DataTable)(copy.DataTable2)
        Assert.Equal("12", CType(copy.DataGridResultado.Rows(0), DataSet1.DataGridResultadoRow).inibicaoMedia)
        Assert.Equal("2", copy.Grafico01(0).Y)
        Assert.Equal("9", CType(copy.Grafico02.Rows(0), DataSet1.Grafico02Row).Y)
        Assert.Equal("6", copy.DadosInvisiveis(0).GamaRegLinear)
        Assert.Equal("0.4", copy.DataTableCES(0).Valor)
    End Sub

    <Fact>
    Public Sub Grafico01Table_SurvivesXmlRoundTripOnItsOwn()
        Dim table As New DataSet1.Grafico01DataTable()
        table.AddGrafico01Row("1", "2")
        table.AddGrafico01Row("3", "4")
        ' A single typed table can be serialized on its own as well, and row order is kept:
        ' copy(0) is the first row added.
        Dim serializer As New XmlSerializer(GetType(DataSet1.Grafico01DataTable))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, table)
        Dim copy = CType(serializer.Deserialize(New StringReader(writer.ToString())), DataSet1.Grafico01DataTable)
        Assert.Equal(2, copy.Count)
        Assert.Equal("2", copy(0).Y)
        Assert.Equal("3", copy(1).X)
    End Sub

End Class
