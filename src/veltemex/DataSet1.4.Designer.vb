Option Strict Off
Option Explicit On

Namespace veltemex
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AngeboteDataTable
        Inherits Global.System.Data.TypedTableBase(Of AngeboteRow)
        
        Public Event AngeboteRowChanged As AngeboteRowChangeEventHandler
        
        Public Event AngeboteRowDeleting As AngeboteRowChangeEventHandler
        
        Public Event AngeboteRowDeleted As AngeboteRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAngeboteRow(ByVal row As AngeboteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAngeboteRow( _
                    ByVal Angebot_text As String,  _
                    ByVal Art_text As String,  _
                    ByVal IhrZeichen_text As String,  _
                    ByVal gueltig_von_text As String,  _
                    ByVal gueltig_bis_text As String,  _
                    ByVal Erfasser_text As String,  _
                    ByVal erfasstam_text As String,  _
                    ByVal Nettowert_text As String,  _
                    ByVal Auftrag As String,  _
                    ByVal Art As String,  _
                    ByVal IhrZeichen As String,  _
                    ByVal gueltig_von As String,  _
                    ByVal gueltig_bis As String,  _
                    ByVal Erfasser As String,  _
                    ByVal erfasstam As String,  _
                    ByVal Nettowert As Decimal,  _
                    ByVal Angebote_text As String) As AngeboteRow
            Dim rowAngeboteRow As AngeboteRow = CType(Me.NewRow,AngeboteRow)
            Dim columnValuesArray() As Object = New Object() {Angebot_text, Art_text, IhrZeichen_text, gueltig_von_text, gueltig_bis_text, Erfasser_text, erfasstam_text, Nettowert_text, Auftrag, Art, IhrZeichen, gueltig_von, gueltig_bis, Erfasser, erfasstam, Nettowert, Angebote_text}
            rowAngeboteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAngeboteRow)
            Return rowAngeboteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AngeboteDataTable = CType(MyBase.Clone,AngeboteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AngeboteDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAngebot_text = MyBase.Columns("Angebot_text")
            Me.columnArt_text = MyBase.Columns("Art_text")
            Me.columnIhrZeichen_text = MyBase.Columns("IhrZeichen_text")
            Me.columngueltig_von_text = MyBase.Columns("gueltig_von_text")
            Me.columngueltig_bis_text = MyBase.Columns("gueltig_bis_text")
            Me.columnErfasser_text = MyBase.Columns("Erfasser_text")
            Me.columnerfasstam_text = MyBase.Columns("erfasstam_text")
            Me.columnNettowert_text = MyBase.Columns("Nettowert_text")
            Me.columnAuftrag = MyBase.Columns("Auftrag")
            Me.columnArt = MyBase.Columns("Art")
            Me.columnIhrZeichen = MyBase.Columns("IhrZeichen")
            Me.columngueltig_von = MyBase.Columns("gueltig_von")
            Me.columngueltig_bis = MyBase.Columns("gueltig_bis")
            Me.columnErfasser = MyBase.Columns("Erfasser")
            Me.columnerfasstam = MyBase.Columns("erfasstam")
            Me.columnNettowert = MyBase.Columns("Nettowert")
            Me.columnAngebote_text = MyBase.Columns("Angebote_text")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAngebot_text = New Global.System.Data.DataColumn("Angebot_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAngebot_text)
            Me.columnArt_text = New Global.System.Data.DataColumn("Art_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArt_text)
            Me.columnIhrZeichen_text = New Global.System.Data.DataColumn("IhrZeichen_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIhrZeichen_text)
            Me.columngueltig_von_text = New Global.System.Data.DataColumn("gueltig_von_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngueltig_von_text)
            Me.columngueltig_bis_text = New Global.System.Data.DataColumn("gueltig_bis_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngueltig_bis_text)
            Me.columnErfasser_text = New Global.System.Data.DataColumn("Erfasser_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErfasser_text)
            Me.columnerfasstam_text = New Global.System.Data.DataColumn("erfasstam_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnerfasstam_text)
            Me.columnNettowert_text = New Global.System.Data.DataColumn("Nettowert_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettowert_text)
            Me.columnAuftrag = New Global.System.Data.DataColumn("Auftrag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuftrag)
            Me.columnArt = New Global.System.Data.DataColumn("Art", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArt)
            Me.columnIhrZeichen = New Global.System.Data.DataColumn("IhrZeichen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIhrZeichen)
            Me.columngueltig_von = New Global.System.Data.DataColumn("gueltig_von", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngueltig_von)
            Me.columngueltig_bis = New Global.System.Data.DataColumn("gueltig_bis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngueltig_bis)
            Me.columnErfasser = New Global.System.Data.DataColumn("Erfasser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErfasser)
            Me.columnerfasstam = New Global.System.Data.DataColumn("erfasstam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnerfasstam)
            Me.columnNettowert = New Global.System.Data.DataColumn("Nettowert", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettowert)
            Me.columnAngebote_text = New Global.System.Data.DataColumn("Angebote_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAngebote_text)
            Me.columnAngebot_text.Caption = "Auftrag"
            Me.columnArt_text.Caption = "Art"
            Me.columnIhrZeichen_text.Caption = "Status"
            Me.columngueltig_von_text.Caption = "Bestellnummer"
            Me.columngueltig_bis_text.Caption = "Erfasser"
            Me.columnErfasser_text.Caption = "erfasstam"
            Me.columnerfasstam_text.Caption = "Nettowert"
            Me.columnNettowert_text.Caption = "Nettowert"
            Me.columnIhrZeichen.Caption = "Status"
            Me.columngueltig_von.Caption = "Bestellnummer"
            Me.columngueltig_bis.Caption = "Erfasser"
            Me.columnErfasser.Caption = "erfasstam"
            Me.columnerfasstam.Caption = "Nettowert"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAngeboteRow() As AngeboteRow
            Return CType(Me.NewRow,AngeboteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AngeboteRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AngeboteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AngeboteRowChangedEvent) Is Nothing) Then
                RaiseEvent AngeboteRowChanged(Me, New AngeboteRowChangeEvent(CType(e.Row,AngeboteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AngeboteRowChangingEvent) Is Nothing) Then
                RaiseEvent AngeboteRowChanging(Me, New AngeboteRowChangeEvent(CType(e.Row,AngeboteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AngeboteRowDeletedEvent) Is Nothing) Then
                RaiseEvent AngeboteRowDeleted(Me, New AngeboteRowChangeEvent(CType(e.Row,AngeboteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AngeboteRowDeletingEvent) Is Nothing) Then
                RaiseEvent AngeboteRowDeleting(Me, New AngeboteRowChangeEvent(CType(e.Row,AngeboteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAngeboteRow(ByVal row As AngeboteRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AngeboteDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ArtikelDataTable
        Inherits Global.System.Data.TypedTableBase(Of ArtikelRow)
        
        Private columnArtikel_text As Global.System.Data.DataColumn
        
        Private columnBezeichnung_text As Global.System.Data.DataColumn
        
        Private columnGesamtwert_text As Global.System.Data.DataColumn
        
        Private columnAnteil_text As Global.System.Data.DataColumn
        
        Private columnArtikel As Global.System.Data.DataColumn
        
        Private columnBezeichnung As Global.System.Data.DataColumn
        
        Private columnGesamtwert As Global.System.Data.DataColumn
        
        Private columnAnteil As Global.System.Data.DataColumn
        
        Private columnArtikelname_text As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Artikel"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Artikel_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtikel_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bezeichnung_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBezeichnung_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Gesamtwert_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGesamtwert_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Anteil_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnteil_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArtikelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtikel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BezeichnungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBezeichnung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GesamtwertColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGesamtwert
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnteilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnteil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Artikelname_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtikelname_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ArtikelRow
            Get
                Return CType(Me.Rows(index),ArtikelRow)
            End Get
        End Property
        
        Public Event ArtikelRowChanging As ArtikelRowChangeEventHandler
        
        Public Event ArtikelRowChanged As ArtikelRowChangeEventHandler
        
        Public Event ArtikelRowDeleting As ArtikelRowChangeEventHandler
        
        Public Event ArtikelRowDeleted As ArtikelRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddArtikelRow(ByVal row As ArtikelRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddArtikelRow( _
                    ByVal Artikel_text As String,  _
                    ByVal Bezeichnung_text As String,  _
                    ByVal Gesamtwert_text As String,  _
                    ByVal Anteil_text As String,  _
                    ByVal Artikel As String,  _
                    ByVal Bezeichnung As String,  _
                    ByVal Gesamtwert As Decimal,  _
                    ByVal Anteil As String,  _
                    ByVal Artikelname_text As String) As ArtikelRow
            Dim rowArtikelRow As ArtikelRow = CType(Me.NewRow,ArtikelRow)
            Dim columnValuesArray() As Object = New Object() {Artikel_text, Bezeichnung_text, Gesamtwert_text, Anteil_text, Artikel, Bezeichnung, Gesamtwert, Anteil, Artikelname_text}
            rowArtikelRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArtikelRow)
            Return rowArtikelRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ArtikelDataTable = CType(MyBase.Clone,ArtikelDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ArtikelDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnArtikel_text = MyBase.Columns("Artikel_text")
            Me.columnBezeichnung_text = MyBase.Columns("Bezeichnung_text")
            Me.columnGesamtwert_text = MyBase.Columns("Gesamtwert_text")
            Me.columnAnteil_text = MyBase.Columns("Anteil_text")
            Me.columnArtikel = MyBase.Columns("Artikel")
            Me.columnBezeichnung = MyBase.Columns("Bezeichnung")
            Me.columnGesamtwert = MyBase.Columns("Gesamtwert")
            Me.columnAnteil = MyBase.Columns("Anteil")
            Me.columnArtikelname_text = MyBase.Columns("Artikelname_text")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnArtikel_text = New Global.System.Data.DataColumn("Artikel_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtikel_text)
            Me.columnBezeichnung_text = New Global.System.Data.DataColumn("Bezeichnung_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBezeichnung_text)
            Me.columnGesamtwert_text = New Global.System.Data.DataColumn("Gesamtwert_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGesamtwert_text)
            Me.columnAnteil_text = New Global.System.Data.DataColumn("Anteil_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnteil_text)
            Me.columnArtikel = New Global.System.Data.DataColumn("Artikel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtikel)
            Me.columnBezeichnung = New Global.System.Data.DataColumn("Bezeichnung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBezeichnung)
            Me.columnGesamtwert = New Global.System.Data.DataColumn("Gesamtwert", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGesamtwert)
            Me.columnAnteil = New Global.System.Data.DataColumn("Anteil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnteil)
            Me.columnArtikelname_text = New Global.System.Data.DataColumn("Artikelname_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtikelname_text)
            Me.columnArtikel_text.Caption = "Artikel"
            Me.columnBezeichnung_text.Caption = "Bezeichnung"
            Me.columnGesamtwert_text.Caption = "Gesamtwert"
            Me.columnAnteil_text.Caption = "Anteil"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewArtikelRow() As ArtikelRow
            Return CType(Me.NewRow,ArtikelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ArtikelRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ArtikelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ArtikelRowChangedEvent) Is Nothing) Then
                RaiseEvent ArtikelRowChanged(Me, New ArtikelRowChangeEvent(CType(e.Row,ArtikelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ArtikelRowChangingEvent) Is Nothing) Then
                RaiseEvent ArtikelRowChanging(Me, New ArtikelRowChangeEvent(CType(e.Row,ArtikelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ArtikelRowDeletedEvent) Is Nothing) Then
                RaiseEvent ArtikelRowDeleted(Me, New ArtikelRowChangeEvent(CType(e.Row,ArtikelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ArtikelRowDeletingEvent) Is Nothing) Then
                RaiseEvent ArtikelRowDeleting(Me, New ArtikelRowChangeEvent(CType(e.Row,ArtikelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveArtikelRow(ByVal row As ArtikelRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
