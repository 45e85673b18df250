' Checks three more typed DataSet1 classes (veltemex, Test and CommonClassv2) in memory. The tests
' cover typed adds and key lookups, nulls through Is...Null, Set...Null and StrongTypingException,
' and key constraint violations. An XmlSerializer round-trip must restore both the table count and
' the stored values.
Imports System.Data
Imports System.IO
Imports System.Xml.Serialization
Imports Xunit

Public Class TypedDataSetTests

    ''' <summary>
    ''' Serializes ds to a string and deserializes it as a new instance of T, so assertions on the
    ''' result test what the XML carried.
    ''' </summary>
    Private Shared Function RoundTrip(Of T As DataSet)(ByVal ds As T) As T
        Dim serializer As New XmlSerializer(GetType(T))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, ds)
        Return CType(serializer.Deserialize(New StringReader(writer.ToString())), T)
    End Function

    <Fact>
    Public Sub Veltemex_KeepsTypedRecords()
        Dim ds As New veltemex.DataSet1()
        ' Seventeen values in column order: Jahr first, Umsatz second (10.5) and Zinsen eighth
        ' (2.25).
        Dim row = ds.salden.AddsaldenRow("2024", 10.5D, 20D, 3D, 4D, 0D, 1D, 2.25D, "Jahr", "Umsatz", "Kum", "Soll", "Haben", "Skonto", "Abzug", "Zinsen", "Salden")
        Assert.Equal("2024", ds.salden(0).Jahr)
        Assert.Equal(10.5D, ds.salden(0).Umsatz)
        Assert.False(row.IsZinsenNull())
        row.SetZinsenNull()
        Assert.True(row.IsZinsenNull())
        Assert.Throws(Of StrongTypingException)(Function() row.Zinsen)
        ' The third argument, Telefon, is Nothing and so is stored as null.
        Dim contact = ds.Ansprechpartner.AddAnsprechpartnerRow("Maier", "Einkauf", Nothing, "m@example.org", "N", "F", "T", "A")
        Assert.True(contact.IsTelefonNull())
        Assert.Throws(Of StrongTypingException)(Function() contact.Telefon)
    End Sub

    <Fact>
    Public Sub Veltemex_SurvivesXmlRoundTrip()
        Dim ds As New veltemex.DataSet1()
        ds.salden.AddsaldenRow("2024", 10.5D, 20D, 3D, 4D, 0D, 1D, 2.25D, "Jahr", "Umsatz", "Kum", "Soll", "Haben", "Skonto", "Abzug", "Zinsen", "Salden")
        ds.Ansprechpartner.AddAnsprechpartnerRow("Maier", "Einkauf", "0711", "m@example.org", "N", "F", "T", "A")
        Dim copy = RoundTrip(ds)
        ' All nine tables come back, including those left empty.
        Assert.Equal(9, copy.Tables.Count)
        Assert.Equal(2.25D, copy.salden(0).Zinsen)
        Assert.Equal("0711", copy.Ansprechpartner(0).Telefon)
    End Sub

    <Fact>
    Public Sub Test_KeepsTypedRecordsByKey()
        Dim ds As New Test.DataSet1()
        Dim first = ds.DocumentiDettagli.AddDocumentiDettagliRow(7, 3, "A-1", "Vite", "pz", 5, "P", 1.5, 22, 7.5, 1.65, 9.15, Nothing)
        Dim second = ds.DocumentiDettagli.AddDocumentiDettagliRow(7, 3, "A-2", Nothing, "pz", 1, "P", 2, 22, 2, 0.44, 2.44, Nothing)
        Assert.NotEqual(first.ID, second.ID)
        Assert.Same(second, ds.DocumentiDettagli.FindByID(second.ID))
        Assert.Equal("A-1", ds.DocumentiDettagli.FindByID(first.ID).Codice_articolo)
        Assert.Equal(5, first.Quantità)
        Assert.True(second.IsDescrizioneNull())
        Assert.Throws(Of StrongTypingException)(Function() second.Descrizione)
        ' A new row gets its own ID. Overwriting it with first.ID makes the add collide with the
        ' existing key, which raises ConstraintException.
        Dim duplicate = ds.DocumentiDettagli.NewDocumentiDettagliRow()
        duplicate.ID = first.ID
        Assert.Throws(Of ConstraintException)(Sub() ds.DocumentiDettagli.AddDocumentiDettagliRow(duplicate))
    End Sub

    <Fact>
    Public Sub Test_SurvivesXmlRoundTrip()
        Dim ds As New Test.DataSet1()
        Dim row = ds.DocumentiDettagli.AddDocumentiDettagliRow(7, 3, "A-1", "Vite", "pz", 5, "P", 1.5, 22, 7.5, 1.65, 9.15, Nothing)
        Dim copy = RoundTrip(ds)
        Assert.Equal(2, copy.Tables.Count)
        Dim back = copy.DocumentiDettagli.FindByID(row.ID)
        Assert.Equal("Vite", back.Descrizione)
        ' Importo, the twelfth argument, round-trips as 9.15.
        Assert.Equal(9.15, back.Importo)
    End Sub

    <Fact>
    Public Sub CommonClassv2_KeepsTypedRecordsByCompoundKey()
        Dim ds As New CommonClassv2.DataSet1()
        Dim day As New Date(2024, 3, 1)
        ds.B7011.AddB7011Row(day, "N1", "B", 2D, 300D)
        Dim other = ds.B7011.AddB7011Row(day, "N1", "C", 1D, 100D)
        ' B7011 is keyed on PAID_DATE, NONGA and BUY_GUBUN together, so rows that differ only in
        ' BUY_GUBUN (B and C) coexist.
        Assert.Same(other, ds.B7011.FindByPAID_DATENONGABUY_GUBUN(day, "N1", "C"))
        Assert.Equal(300D, ds.B7011.FindByPAID_DATENONGABUY_GUBUN(day, "N1", "B").AMT)
        other.SetQTYNull()
        Assert.True(other.IsQTYNull())
        Assert.Throws(Of StrongTypingException)(Function() other.QTY)
        ' Repeating (day, N1, B) breaks that key even though QTY and AMT differ.
        Assert.Throws(Of ConstraintException)(Sub() ds.B7011.AddB7011Row(day, "N1", "B", 9D, 9D))
    End Sub

    <Fact>
    Public Sub CommonClassv2_SurvivesXmlRoundTrip()
        Dim ds As New CommonClassv2.DataSet1()
        Dim day As New Date(2024, 3, 1)
        ds.B7011.AddB7011Row(day, "N1", "B", 2D, 300D)
        Dim copy = RoundTrip(ds)
        Assert.Equal(2, copy.Tables.Count)
        ' QTY is the fourth argument passed, 2.
        Assert.Equal(2D, copy.B7011.FindByPAID_DATENONGABUY_GUBUN(day, "N1", "B").QTY)
    End Sub

End Class
