Option Strict Off
Option Explicit On

Namespace veltemex
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableReport As ReportDataTable
    
    Private tablesalden As saldenDataTable
    
    Private tableAufträge As AufträgeDataTable
    
    Private tableAngebote As AngeboteDataTable
    
    Private tableArtikel As ArtikelDataTable
    
    Private tableZahlung As ZahlungDataTable
    
    Private tableAnsprechpartner As AnsprechpartnerDataTable
    
    Private tableUmsatz_Material As Umsatz_MaterialDataTable
    
    Private tableUmsatz_Bestellart As Umsatz_BestellartDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Report")) Is Nothing) Then
                MyBase.Tables.Add(New ReportDataTable(ds.Tables("Report")))
            End If
            If (Not (ds.Tables("Salden")) Is Nothing) Then
                MyBase.Tables.Add(New saldenDataTable(ds.Tables("Salden")))
            End If
            If (Not (ds.Tables("Aufträge")) Is Nothing) Then
                MyBase.Tables.Add(New AufträgeDataTable(ds.Tables("Aufträge")))
            End If
            If (Not (ds.Tables("Angebote")) Is Nothing) Then
                MyBase.Tables.Add(New AngeboteDataTable(ds.Tables("Angebote")))
            End If
            If (Not (ds.Tables("Artikel")) Is Nothing) Then
                MyBase.Tables.Add(New ArtikelDataTable(ds.Tables("Artikel")))
            End If
            If (Not (ds.Tables("Zahlung")) Is Nothing) Then
                MyBase.Tables.Add(New ZahlungDataTable(ds.Tables("Zahlung")))
            End If
            If (Not (ds.Tables("Ansprechpartner")) Is Nothing) Then
                MyBase.Tables.Add(New AnsprechpartnerDataTable(ds.Tables("Ansprechpartner")))
            End If
            If (Not (ds.Tables("Umsatz_Material")) Is Nothing) Then
                MyBase.Tables.Add(New Umsatz_MaterialDataTable(ds.Tables("Umsatz_Material")))
            End If
            If (Not (ds.Tables("Umsatz_Bestellart")) Is Nothing) Then
                MyBase.Tables.Add(New Umsatz_BestellartDataTable(ds.Tables("Umsatz_Bestellart")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Report() As ReportDataTable
        Get
            Return Me.tableReport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property salden() As saldenDataTable
        Get
            Return Me.tablesalden
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Aufträge() As AufträgeDataTable
        Get
            Return Me.tableAufträge
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Angebote() As AngeboteDataTable
        Get
            Return Me.tableAngebote
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Artikel() As ArtikelDataTable
        Get
            Return Me.tableArtikel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Zahlung() As ZahlungDataTable
        Get
            Return Me.tableZahlung
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ansprechpartner() As AnsprechpartnerDataTable
        Get
            Return Me.tableAnsprechpartner
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Umsatz_Material() As Umsatz_MaterialDataTable
        Get
            Return Me.tableUmsatz_Material
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Umsatz_Bestellart() As Umsatz_BestellartDataTable
        Get
            Return Me.tableUmsatz_Bestellart
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet1 = CType(MyBase.Clone,DataSet1)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Report")) Is Nothing) Then
                MyBase.Tables.Add(New ReportDataTable(ds.Tables("Report")))
            End If
            If (Not (ds.Tables("Salden")) Is Nothing) Then
                MyBase.Tables.Add(New saldenDataTable(ds.Tables("Salden")))
            End If
            If (Not (ds.Tables("Aufträge")) Is Nothing) Then
                MyBase.Tables.Add(New AufträgeDataTable(ds.Tables("Aufträge")))
            End If
            If (Not (ds.Tables("Angebote")) Is Nothing) Then
                MyBase.Tables.Add(New AngeboteDataTable(ds.Tables("Angebote")))
            End If
            If (Not (ds.Tables("Artikel")) Is Nothing) Then
                MyBase.Tables.Add(New ArtikelDataTable(ds.Tables("Artikel")))
            End If
            If (Not (ds.Tables("Zahlung")) Is Nothing) Then
                MyBase.Tables.Add(New ZahlungDataTable(ds.Tables("Zahlung")))
            End If
            If (Not (ds.Tables("Ansprechpartner")) Is Nothing) Then
                MyBase.Tables.Add(New AnsprechpartnerDataTable(ds.Tables("Ansprechpartner")))
            End If
            If (Not (ds.Tables("Umsatz_Material")) Is Nothing) Then
                MyBase.Tables.Add(New Umsatz_MaterialDataTable(ds.Tables("Umsatz_Material")))
            End If
            If (Not (ds.Tables("Umsatz_Bestellart")) Is Nothing) Then
                MyBase.Tables.Add(New Umsatz_BestellartDataTable(ds.Tables("Umsatz_Bestellart")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableReport = CType(MyBase.Tables("Report"),ReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReport) Is Nothing) Then
                Me.tableReport.InitVars
            End If
        End If
        Me.tablesalden = CType(MyBase.Tables("Salden"),saldenDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesalden) Is Nothing) Then
                Me.tablesalden.InitVars
            End If
        End If
        Me.tableAufträge = CType(MyBase.Tables("Aufträge"),AufträgeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAufträge) Is Nothing) Then
                Me.tableAufträge.InitVars
            End If
        End If
        Me.tableAngebote = CType(MyBase.Tables("Angebote"),AngeboteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAngebote) Is Nothing) Then
                Me.tableAngebote.InitVars
            End If
        End If
        Me.tableArtikel = CType(MyBase.Tables("Artikel"),ArtikelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArtikel) Is Nothing) Then
                Me.tableArtikel.InitVars
            End If
        End If
        Me.tableZahlung = CType(MyBase.Tables("Zahlung"),ZahlungDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZahlung) Is Nothing) Then
                Me.tableZahlung.InitVars
            End If
        End If
        Me.tableAnsprechpartner = CType(MyBase.Tables("Ansprechpartner"),AnsprechpartnerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnsprechpartner) Is Nothing) Then
                Me.tableAnsprechpartner.InitVars
            End If
        End If
        Me.tableUmsatz_Material = CType(MyBase.Tables("Umsatz_Material"),Umsatz_MaterialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUmsatz_Material) Is Nothing) Then
                Me.tableUmsatz_Material.InitVars
            End If
        End If
        Me.tableUmsatz_Bestellart = CType(MyBase.Tables("Umsatz_Bestellart"),Umsatz_BestellartDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUmsatz_Bestellart) Is Nothing) Then
                Me.tableUmsatz_Bestellart.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableReport = New ReportDataTable()
        MyBase.Tables.Add(Me.tableReport)
        Me.tablesalden = New saldenDataTable()
        MyBase.Tables.Add(Me.tablesalden)
        Me.tableAufträge = New AufträgeDataTable()
        MyBase.Tables.Add(Me.tableAufträge)
        Me.tableAngebote = New AngeboteDataTable()
        MyBase.Tables.Add(Me.tableAngebote)
        Me.tableArtikel = New ArtikelDataTable()
        MyBase.Tables.Add(Me.tableArtikel)
        Me.tableZahlung = New ZahlungDataTable()
        MyBase.Tables.Add(Me.tableZahlung)
        Me.tableAnsprechpartner = New AnsprechpartnerDataTable()
        MyBase.Tables.Add(Me.tableAnsprechpartner)
        Me.tableUmsatz_Material = New Umsatz_MaterialDataTable()
        MyBase.Tables.Add(Me.tableUmsatz_Material)
        Me.tableUmsatz_Bestellart = New Umsatz_BestellartDataTable()
        MyBase.Tables.Add(Me.tableUmsatz_Bestellart)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeReport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesalden() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAufträge() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAngebote() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeArtikel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeZahlung() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAnsprechpartner() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUmsatz_Material() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUmsatz_Bestellart() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSet1 = New DataSet1()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ReportDataTable
        Inherits Global.System.Data.TypedTableBase(Of ReportRow)
        
        Private columncompany_small As Global.System.Data.DataColumn
        
        Private columncompany_normal As Global.System.Data.DataColumn
        
        Private columncustomer_kunnr As Global.System.Data.DataColumn
        
        Private columncustomer_name As Global.System.Data.DataColumn
        
        Private columncustomer_adress_detail As Global.System.Data.DataColumn
        
        Private columncustomer_adress_head As Global.System.Data.DataColumn
        
        Private columncontacts As Global.System.Data.DataColumn
        
        Private columnbranch As Global.System.Data.DataColumn
        
        Private columnconditions As Global.System.Data.DataColumn
        
        Private columnVerkaufsbüro As Global.System.Data.DataColumn
        
        Private columnAbcklasse As Global.System.Data.DataColumn
        
        Private columnSeite_text As Global.System.Data.DataColumn
        
        Private columnvon_text As Global.System.Data.DataColumn
        
        Private columnBranche_text As Global.System.Data.DataColumn
        
        Private columnVerkaufsbüro_text As Global.System.Data.DataColumn
        
        Private columnABC_Klasse_text As Global.System.Data.DataColumn
        
        Private columnDebitor_text As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Report"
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
        Public ReadOnly Property company_smallColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompany_small
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property company_normalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompany_normal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property customer_kunnrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncustomer_kunnr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property customer_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncustomer_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property customer_adress_detailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncustomer_adress_detail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property customer_adress_headColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncustomer_adress_head
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property contactsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontacts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property branchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbranch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property conditionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnconditions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VerkaufsbüroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVerkaufsbüro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AbcklasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbcklasse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Seite_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeite_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property von_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvon_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Branche_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBranche_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Verkaufsbüro_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVerkaufsbüro_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ABC_Klasse_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnABC_Klasse_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Debitor_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDebitor_text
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ReportRow
            Get
                Return CType(Me.Rows(index),ReportRow)
            End Get
        End Property
        
        Public Event ReportRowChanging As ReportRowChangeEventHandler
        
        Public Event ReportRowChanged As ReportRowChangeEventHandler
        
        Public Event ReportRowDeleting As ReportRowChangeEventHandler
        
        Public Event ReportRowDeleted As ReportRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddReportRow(ByVal row As ReportRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddReportRow( _
                    ByVal company_small As String,  _
                    ByVal company_normal As String,  _
                    ByVal customer_kunnr As String,  _
                    ByVal customer_name As String,  _
                    ByVal customer_adress_detail As String,  _
                    ByVal customer_adress_head As String,  _
                    ByVal contacts As String,  _
                    ByVal branch As String,  _
                    ByVal conditions As String,  _
                    ByVal Verkaufsbüro As String,  _
                    ByVal Abcklasse As String,  _
                    ByVal Seite_text As String,  _
                    ByVal von_text As String,  _
                    ByVal Branche_text As String,  _
                    ByVal Verkaufsbüro_text As String,  _
                    ByVal ABC_Klasse_text As String,  _
                    ByVal Debitor_text As String) As ReportRow
            Dim rowReportRow As ReportRow = CType(Me.NewRow,ReportRow)
            Dim columnValuesArray() As Object = New Object() {company_small, company_normal, customer_kunnr, customer_name, customer_adress_detail, customer_adress_head, contacts, branch, conditions, Verkaufsbüro, Abcklasse, Seite_text, von_text, Branche_text, Verkaufsbüro_text, ABC_Klasse_text, Debitor_text}
            rowReportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowReportRow)
            Return rowReportRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ReportDataTable = CType(MyBase.Clone,ReportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ReportDataTable()
        End Function
        
    End Class
    
End Class
End Namespace
