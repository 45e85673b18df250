Namespace Test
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
Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableDocumenti As DocumentiDataTable
    
    Private tableDocumentiDettagli As DocumentiDettagliDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Documenti")) Is Nothing) Then
                MyBase.Tables.Add(New DocumentiDataTable(ds.Tables("Documenti")))
            End If
            If (Not (ds.Tables("DocumentiDettagli")) Is Nothing) Then
                MyBase.Tables.Add(New DocumentiDettagliDataTable(ds.Tables("DocumentiDettagli")))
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
    Public ReadOnly Property Documenti() As DocumentiDataTable
        Get
            Return Me.tableDocumenti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DocumentiDettagli() As DocumentiDettagliDataTable
        Get
            Return Me.tableDocumentiDettagli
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Documenti")) Is Nothing) Then
                MyBase.Tables.Add(New DocumentiDataTable(ds.Tables("Documenti")))
            End If
            If (Not (ds.Tables("DocumentiDettagli")) Is Nothing) Then
                MyBase.Tables.Add(New DocumentiDettagliDataTable(ds.Tables("DocumentiDettagli")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableDocumenti = CType(MyBase.Tables("Documenti"),DocumentiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocumenti) Is Nothing) Then
                Me.tableDocumenti.InitVars
            End If
        End If
        Me.tableDocumentiDettagli = CType(MyBase.Tables("DocumentiDettagli"),DocumentiDettagliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocumentiDettagli) Is Nothing) Then
                Me.tableDocumentiDettagli.InitVars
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
        Me.tableDocumenti = New DocumentiDataTable
        MyBase.Tables.Add(Me.tableDocumenti)
        Me.tableDocumentiDettagli = New DocumentiDettagliDataTable
        MyBase.Tables.Add(Me.tableDocumentiDettagli)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDocumenti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDocumentiDettagli() As Boolean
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
        Dim ds As DataSet1 = New DataSet1
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub DocumentiRowChangeEventHandler(ByVal sender As Object, ByVal e As DocumentiRowChangeEvent)
    
    Public Delegate Sub DocumentiDettagliRowChangeEventHandler(ByVal sender As Object, ByVal e As DocumentiDettagliRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DocumentiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnTipo_documento As Global.System.Data.DataColumn
        
        Private columnNumero_documento As Global.System.Data.DataColumn
        
        Private columnData_documento As Global.System.Data.DataColumn
        
        Private columnData_noleggio As Global.System.Data.DataColumn
        
        Private columnCodice_cliente As Global.System.Data.DataColumn
        
        Private columnRagione_sociale As Global.System.Data.DataColumn
        
        Private columnDenominazione As Global.System.Data.DataColumn
        
        Private columnGruppo As Global.System.Data.DataColumn
        
        Private columnPartita_IVA As Global.System.Data.DataColumn
        
        Private columnCodice_Fiscale As Global.System.Data.DataColumn
        
        Private columnIndirizzo As Global.System.Data.DataColumn
        
        Private columnCAP As Global.System.Data.DataColumn
        
        Private columnCittà As Global.System.Data.DataColumn
        
        Private columnProvincia As Global.System.Data.DataColumn
        
        Private columnTipo_pagamento As Global.System.Data.DataColumn
        
        Private columnPagamento_a_scarico As Global.System.Data.DataColumn
        
        Private columnContratto_a_scarico As Global.System.Data.DataColumn
        
        Private columnTipo_esercizio As Global.System.Data.DataColumn
        
        Private columnReparto As Global.System.Data.DataColumn
        
        Private columnGiorno_consegna As Global.System.Data.DataColumn
        
        Private columnFrequenza_consegna As Global.System.Data.DataColumn
        
        Private columnGiro As Global.System.Data.DataColumn
        
        Private columnIndirizzo_consegna As Global.System.Data.DataColumn
        
        Private columnCAP_consegna As Global.System.Data.DataColumn
        
        Private columnCittà_consegna As Global.System.Data.DataColumn
        
        Private columnProvincia_consegna As Global.System.Data.DataColumn
        
        Private columnAppartenenza As Global.System.Data.DataColumn
        
        Private columnCodice_agente As Global.System.Data.DataColumn
        
        Private columnImponibile_totale As Global.System.Data.DataColumn
        
        Private columnImposta_totale As Global.System.Data.DataColumn
        
        Private columnImporto_totale As Global.System.Data.DataColumn
        
        Private columnSpese_di_trasporto As Global.System.Data.DataColumn
        
        Private columnConducente As Global.System.Data.DataColumn
        
        Private columnTrasporto_a_mezzo As Global.System.Data.DataColumn
        
        Private columnCausale_trasporto As Global.System.Data.DataColumn
        
        Private columnAspetto_colli As Global.System.Data.DataColumn
        
        Private columnNumero_colli As Global.System.Data.DataColumn
        
        Private columnNumero_occorrenze As Global.System.Data.DataColumn
        
        Private columnTotale_prodotti As Global.System.Data.DataColumn
        
        Private columnTotale_dotazioni As Global.System.Data.DataColumn
        
        Private columnFatturazione_gruppo As Global.System.Data.DataColumn
        
        Private columnDdT_fatturato As Global.System.Data.DataColumn
        
        Private columnDdT_numero_fattura As Global.System.Data.DataColumn
        
        Private columnDdT_data_fattura As Global.System.Data.DataColumn
        
        Private columnDdT_scaricato As Global.System.Data.DataColumn
        
        Private columnPagato As Global.System.Data.DataColumn
        
        Private columnData_pagamento As Global.System.Data.DataColumn
        
        Private columnImporto_pagato As Global.System.Data.DataColumn
        
        Private columnSaldo As Global.System.Data.DataColumn
        
        Private columnSaldato As Global.System.Data.DataColumn
        
        Private columnScadenza_pagamento As Global.System.Data.DataColumn
        
        Private columnNote_pagamento As Global.System.Data.DataColumn
        
        Private columnNote_documento As Global.System.Data.DataColumn
        
        Private columnLastUpdate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Documenti"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tipo_documentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_documento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Numero_documentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_documento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Data_documentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData_documento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Data_noleggioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData_noleggio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codice_clienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_cliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ragione_socialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRagione_sociale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DenominazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenominazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GruppoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGruppo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Partita_IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartita_IVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codice_FiscaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_Fiscale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IndirizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirizzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CittàColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCittà
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tipo_pagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_pagamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pagamento_a_scaricoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagamento_a_scarico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contratto_a_scaricoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContratto_a_scarico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tipo_esercizioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_esercizio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RepartoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReparto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Giorno_consegnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGiorno_consegna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Frequenza_consegnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrequenza_consegna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GiroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGiro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Indirizzo_consegnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirizzo_consegna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAP_consegnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAP_consegna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Città_consegnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCittà_consegna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Provincia_consegnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia_consegna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AppartenenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAppartenenza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codice_agenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_agente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Imponibile_totaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImponibile_totale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Imposta_totaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImposta_totale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Importo_totaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporto_totale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Spese_di_trasportoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpese_di_trasporto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConducenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConducente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Trasporto_a_mezzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrasporto_a_mezzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Causale_trasportoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCausale_trasporto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Aspetto_colliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAspetto_colli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Numero_colliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_colli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Numero_occorrenzeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_occorrenze
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Totale_prodottiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotale_prodotti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Totale_dotazioniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotale_dotazioni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatturazione_gruppoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatturazione_gruppo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DdT_fatturatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDdT_fatturato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DdT_numero_fatturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDdT_numero_fattura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DdT_data_fatturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDdT_data_fattura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DdT_scaricatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDdT_scaricato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PagatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Data_pagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData_pagamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Importo_pagatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporto_pagato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaldatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Scadenza_pagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScadenza_pagamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Note_pagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote_pagamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Note_documentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote_documento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DocumentiRow
            Get
                Return CType(Me.Rows(index),DocumentiRow)
            End Get
        End Property
        
        Public Event DocumentiRowChanging As DocumentiRowChangeEventHandler
        
        Public Event DocumentiRowChanged As DocumentiRowChangeEventHandler
        
        Public Event DocumentiRowDeleting As DocumentiRowChangeEventHandler
        
        Public Event DocumentiRowDeleted As DocumentiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDocumentiRow(ByVal row As DocumentiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDocumentiRow( _
                    ByVal Tipo_documento As String,  _
                    ByVal Numero_documento As Long,  _
                    ByVal Data_documento As Date,  _
                    ByVal Data_noleggio As Date,  _
                    ByVal Codice_cliente As Long,  _
                    ByVal Ragione_sociale As String,  _
                    ByVal Denominazione As String,  _
                    ByVal Gruppo As String,  _
                    ByVal Partita_IVA As String,  _
                    ByVal Codice_Fiscale As String,  _
                    ByVal Indirizzo As String,  _
                    ByVal CAP As String,  _
                    ByVal Città As String,  _
                    ByVal Provincia As String,  _
                    ByVal Tipo_pagamento As String,  _
                    ByVal Pagamento_a_scarico As String,  _
                    ByVal Contratto_a_scarico As String,  _
                    ByVal Tipo_esercizio As String,  _
                    ByVal Reparto As String,  _
                    ByVal Giorno_consegna As String,  _
                    ByVal Frequenza_consegna As Integer,  _
                    ByVal Giro As String,  _
                    ByVal Indirizzo_consegna As String,  _
                    ByVal CAP_consegna As String,  _
                    ByVal Città_consegna As String,  _
                    ByVal Provincia_consegna As String,  _
                    ByVal Appartenenza As String,  _
                    ByVal Codice_agente As Long,  _
                    ByVal Imponibile_totale As Double,  _
                    ByVal Imposta_totale As Double,  _
                    ByVal Importo_totale As Double,  _
                    ByVal Spese_di_trasporto As Double,  _
                    ByVal Conducente As String,  _
                    ByVal Trasporto_a_mezzo As String,  _
                    ByVal Causale_trasporto As String,  _
                    ByVal Aspetto_colli As String,  _
                    ByVal Numero_colli As Integer,  _
                    ByVal Numero_occorrenze As Integer,  _
                    ByVal Totale_prodotti As Integer,  _
                    ByVal Totale_dotazioni As Integer,  _
                    ByVal Fatturazione_gruppo As String,  _
                    ByVal DdT_fatturato As String,  _
                    ByVal DdT_numero_fattura As Long,  _
                    ByVal DdT_data_fattura As Date,  _
                    ByVal DdT_scaricato As String,  _
                    ByVal Pagato As String,  _
                    ByVal Data_pagamento As Date,  _
                    ByVal Importo_pagato As Double,  _
                    ByVal Saldo As Double,  _
                    ByVal Saldato As String,  _
                    ByVal Scadenza_pagamento As Date,  _
                    ByVal Note_pagamento As String,  _
                    ByVal Note_documento As String,  _
                    ByVal LastUpdate() As Byte) As DocumentiRow
            Dim rowDocumentiRow As DocumentiRow = CType(Me.NewRow,DocumentiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Tipo_documento, Numero_documento, Data_documento, Data_noleggio, Codice_cliente, Ragione_sociale, Denominazione, Gruppo, Partita_IVA, Codice_Fiscale, Indirizzo, CAP, Città, Provincia, Tipo_pagamento, Pagamento_a_scarico, Contratto_a_scarico, Tipo_esercizio, Reparto, Giorno_consegna, Frequenza_consegna, Giro, Indirizzo_consegna, CAP_consegna, Città_consegna, Provincia_consegna, Appartenenza, Codice_agente, Imponibile_totale, Imposta_totale, Importo_totale, Spese_di_trasporto, Conducente, Trasporto_a_mezzo, Causale_trasporto, Aspetto_colli, Numero_colli, Numero_occorrenze, Totale_prodotti, Totale_dotazioni, Fatturazione_gruppo, DdT_fatturato, DdT_numero_fattura, DdT_data_fattura, DdT_scaricato, Pagato, Data_pagamento, Importo_pagato, Saldo, Saldato, Scadenza_pagamento, Note_pagamento, Note_documento, LastUpdate}
            rowDocumentiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDocumentiRow)
            Return rowDocumentiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Long) As DocumentiRow
            Return CType(Me.Rows.Find(New Object() {ID}),DocumentiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DocumentiDataTable = CType(MyBase.Clone,DocumentiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DocumentiDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnTipo_documento = MyBase.Columns("Tipo documento")
            Me.columnNumero_documento = MyBase.Columns("Numero documento")
            Me.columnData_documento = MyBase.Columns("Data documento")
            Me.columnData_noleggio = MyBase.Columns("Data noleggio")
            Me.columnCodice_cliente = MyBase.Columns("Codice cliente")
            Me.columnRagione_sociale = MyBase.Columns("Ragione sociale")
            Me.columnDenominazione = MyBase.Columns("Denominazione")
            Me.columnGruppo = MyBase.Columns("Gruppo")
            Me.columnPartita_IVA = MyBase.Columns("Partita IVA")
            Me.columnCodice_Fiscale = MyBase.Columns("Codice Fiscale")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnCAP = MyBase.Columns("CAP")
            Me.columnCittà = MyBase.Columns("Città")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnTipo_pagamento = MyBase.Columns("Tipo pagamento")
            Me.columnPagamento_a_scarico = MyBase.Columns("Pagamento a scarico")
            Me.columnContratto_a_scarico = MyBase.Columns("Contratto a scarico")
            Me.columnTipo_esercizio = MyBase.Columns("Tipo esercizio")
            Me.columnReparto = MyBase.Columns("Reparto")
            Me.columnGiorno_consegna = MyBase.Columns("Giorno consegna")
            Me.columnFrequenza_consegna = MyBase.Columns("Frequenza consegna")
            Me.columnGiro = MyBase.Columns("Giro")
            Me.columnIndirizzo_consegna = MyBase.Columns("Indirizzo consegna")
            Me.columnCAP_consegna = MyBase.Columns("CAP consegna")
            Me.columnCittà_consegna = MyBase.Columns("Città consegna")
            Me.columnProvincia_consegna = MyBase.Columns("Provincia consegna")
            Me.columnAppartenenza = MyBase.Columns("Appartenenza")
            Me.columnCodice_agente = MyBase.Columns("Codice agente")
            Me.columnImponibile_totale = MyBase.Columns("Imponibile totale")
            Me.columnImposta_totale = MyBase.Columns("Imposta totale")
            Me.columnImporto_totale = MyBase.Columns("Importo totale")
            Me.columnSpese_di_trasporto = MyBase.Columns("Spese di trasporto")
            Me.columnConducente = MyBase.Columns("Conducente")
            Me.columnTrasporto_a_mezzo = MyBase.Columns("Trasporto a mezzo")
            Me.columnCausale_trasporto = MyBase.Columns("Causale trasporto")
            Me.columnAspetto_colli = MyBase.Columns("Aspetto colli")
            Me.columnNumero_colli = MyBase.Columns("Numero colli")
            Me.columnNumero_occorrenze = MyBase.Columns("Numero occorrenze")
            Me.columnTotale_prodotti = MyBase.Columns("Totale prodotti")
            Me.columnTotale_dotazioni = MyBase.Columns("Totale dotazioni")
            Me.columnFatturazione_gruppo = MyBase.Columns("Fatturazione gruppo")
            Me.columnDdT_fatturato = MyBase.Columns("DdT fatturato")
            Me.columnDdT_numero_fattura = MyBase.Columns("DdT numero fattura")
            Me.columnDdT_data_fattura = MyBase.Columns("DdT data fattura")
            Me.columnDdT_scaricato = MyBase.Columns("DdT scaricato")
            Me.columnPagato = MyBase.Columns("Pagato")
            Me.columnData_pagamento = MyBase.Columns("Data pagamento")
            Me.columnImporto_pagato = MyBase.Columns("Importo pagato")
            Me.columnSaldo = MyBase.Columns("Saldo")
            Me.columnSaldato = MyBase.Columns("Saldato")
            Me.columnScadenza_pagamento = MyBase.Columns("Scadenza pagamento")
            Me.columnNote_pagamento = MyBase.Columns("Note pagamento")
            Me.columnNote_documento = MyBase.Columns("Note documento")
            Me.columnLastUpdate = MyBase.Columns("LastUpdate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnTipo_documento = New Global.System.Data.DataColumn("Tipo documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnTipo_documento.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Tipo_documento")
            Me.columnTipo_documento.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Tipo_documentoColumn")
            Me.columnTipo_documento.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnTipo_documento")
            Me.columnTipo_documento.ExtendedProperties.Add("Generator_UserColumnName", "Tipo documento")
            MyBase.Columns.Add(Me.columnTipo_documento)
            Me.columnNumero_documento = New Global.System.Data.DataColumn("Numero documento", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.columnNumero_documento.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Numero_documento")
            Me.columnNumero_documento.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Numero_documentoColumn")
            Me.columnNumero_documento.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnNumero_documento")
            Me.columnNumero_documento.ExtendedProperties.Add("Generator_UserColumnName", "Numero documento")
            MyBase.Columns.Add(Me.columnNumero_documento)
            Me.columnData_documento = New Global.System.Data.DataColumn("Data documento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnData_documento.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Data_documento")
            Me.columnData_documento.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Data_documentoColumn")
            Me.columnData_documento.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnData_documento")
            Me.columnData_documento.ExtendedProperties.Add("Generator_UserColumnName", "Data documento")
            MyBase.Columns.Add(Me.columnData_documento)
            Me.columnData_noleggio = New Global.System.Data.DataColumn("Data noleggio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnData_noleggio.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Data_noleggio")
            Me.columnData_noleggio.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Data_noleggioColumn")
            Me.columnData_noleggio.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnData_noleggio")
            Me.columnData_noleggio.ExtendedProperties.Add("Generator_UserColumnName", "Data noleggio")
            MyBase.Columns.Add(Me.columnData_noleggio)
            Me.columnCodice_cliente = New Global.System.Data.DataColumn("Codice cliente", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.columnCodice_cliente.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Codice_cliente")
            Me.columnCodice_cliente.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Codice_clienteColumn")
            Me.columnCodice_cliente.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnCodice_cliente")
            Me.columnCodice_cliente.ExtendedProperties.Add("Generator_UserColumnName", "Codice cliente")
            MyBase.Columns.Add(Me.columnCodice_cliente)
            Me.columnRagione_sociale = New Global.System.Data.DataColumn("Ragione sociale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnRagione_sociale.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Ragione_sociale")
            Me.columnRagione_sociale.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Ragione_socialeColumn")
            Me.columnRagione_sociale.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnRagione_sociale")
            Me.columnRagione_sociale.ExtendedProperties.Add("Generator_UserColumnName", "Ragione sociale")
            MyBase.Columns.Add(Me.columnRagione_sociale)
            Me.columnDenominazione = New Global.System.Data.DataColumn("Denominazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenominazione)
            Me.columnGruppo = New Global.System.Data.DataColumn("Gruppo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGruppo)
            Me.columnPartita_IVA = New Global.System.Data.DataColumn("Partita IVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnPartita_IVA.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Partita_IVA")
            Me.columnPartita_IVA.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Partita_IVAColumn")
            Me.columnPartita_IVA.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnPartita_IVA")
            Me.columnPartita_IVA.ExtendedProperties.Add("Generator_UserColumnName", "Partita IVA")
            MyBase.Columns.Add(Me.columnPartita_IVA)
            Me.columnCodice_Fiscale = New Global.System.Data.DataColumn("Codice Fiscale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnCodice_Fiscale.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Codice_Fiscale")
            Me.columnCodice_Fiscale.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Codice_FiscaleColumn")
            Me.columnCodice_Fiscale.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnCodice_Fiscale")
            Me.columnCodice_Fiscale.ExtendedProperties.Add("Generator_UserColumnName", "Codice Fiscale")
            MyBase.Columns.Add(Me.columnCodice_Fiscale)
            Me.columnIndirizzo = New Global.System.Data.DataColumn("Indirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo)
            Me.columnCAP = New Global.System.Data.DataColumn("CAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAP)
            Me.columnCittà = New Global.System.Data.DataColumn("Città", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCittà)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnTipo_pagamento = New Global.System.Data.DataColumn("Tipo pagamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnTipo_pagamento.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Tipo_pagamento")
            Me.columnTipo_pagamento.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Tipo_pagamentoColumn")
            Me.columnTipo_pagamento.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnTipo_pagamento")
            Me.columnTipo_pagamento.ExtendedProperties.Add("Generator_UserColumnName", "Tipo pagamento")
            MyBase.Columns.Add(Me.columnTipo_pagamento)
            Me.columnPagamento_a_scarico = New Global.System.Data.DataColumn("Pagamento a scarico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnPagamento_a_scarico.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Pagamento_a_scarico")
            Me.columnPagamento_a_scarico.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Pagamento_a_scaricoColumn")
            Me.columnPagamento_a_scarico.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnPagamento_a_scarico")
            Me.columnPagamento_a_scarico.ExtendedProperties.Add("Generator_UserColumnName", "Pagamento a scarico")
            MyBase.Columns.Add(Me.columnPagamento_a_scarico)
            Me.columnContratto_a_scarico = New Global.System.Data.DataColumn("Contratto a scarico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnContratto_a_scarico.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Contratto_a_scarico")
            Me.columnContratto_a_scarico.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Contratto_a_scaricoColumn")
            Me.columnContratto_a_scarico.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnContratto_a_scarico")
            Me.columnContratto_a_scarico.ExtendedProperties.Add("Generator_UserColumnName", "Contratto a scarico")
            MyBase.Columns.Add(Me.columnContratto_a_scarico)
            Me.columnTipo_esercizio = New Global.System.Data.DataColumn("Tipo esercizio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnTipo_esercizio.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Tipo_esercizio")
            Me.columnTipo_esercizio.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Tipo_esercizioColumn")
            Me.columnTipo_esercizio.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnTipo_esercizio")
            Me.columnTipo_esercizio.ExtendedProperties.Add("Generator_UserColumnName", "Tipo esercizio")
            MyBase.Columns.Add(Me.columnTipo_esercizio)
            Me.columnReparto = New Global.System.Data.DataColumn("Reparto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReparto)
            Me.columnGiorno_consegna = New Global.System.Data.DataColumn("Giorno consegna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnGiorno_consegna.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Giorno_consegna")
            Me.columnGiorno_consegna.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Giorno_consegnaColumn")
            Me.columnGiorno_consegna.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnGiorno_consegna")
            Me.columnGiorno_consegna.ExtendedProperties.Add("Generator_UserColumnName", "Giorno consegna")
            MyBase.Columns.Add(Me.columnGiorno_consegna)
            Me.columnFrequenza_consegna = New Global.System.Data.DataColumn("Frequenza consegna", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnFrequenza_consegna.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Frequenza_consegna")
            Me.columnFrequenza_consegna.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Frequenza_consegnaColumn")
            Me.columnFrequenza_consegna.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnFrequenza_consegna")
            Me.columnFrequenza_consegna.ExtendedProperties.Add("Generator_UserColumnName", "Frequenza consegna")
            MyBase.Columns.Add(Me.columnFrequenza_consegna)
            Me.columnGiro = New Global.System.Data.DataColumn("Giro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiro)
            Me.columnIndirizzo_consegna = New Global.System.Data.DataColumn("Indirizzo consegna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnIndirizzo_consegna.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Indirizzo_consegna")
            Me.columnIndirizzo_consegna.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Indirizzo_consegnaColumn")
            Me.columnIndirizzo_consegna.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnIndirizzo_consegna")
            Me.columnIndirizzo_consegna.ExtendedProperties.Add("Generator_UserColumnName", "Indirizzo consegna")
            MyBase.Columns.Add(Me.columnIndirizzo_consegna)
            Me.columnCAP_consegna = New Global.System.Data.DataColumn("CAP consegna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnCAP_consegna.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "CAP_consegna")
            Me.columnCAP_consegna.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "CAP_consegnaColumn")
            Me.columnCAP_consegna.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnCAP_consegna")
            Me.columnCAP_consegna.ExtendedProperties.Add("Generator_UserColumnName", "CAP consegna")
            MyBase.Columns.Add(Me.columnCAP_consegna)
            Me.columnCittà_consegna = New Global.System.Data.DataColumn("Città consegna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnCittà_consegna.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Città_consegna")
            Me.columnCittà_consegna.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Città_consegnaColumn")
            Me.columnCittà_consegna.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnCittà_consegna")
            Me.columnCittà_consegna.ExtendedProperties.Add("Generator_UserColumnName", "Città consegna")
            MyBase.Columns.Add(Me.columnCittà_consegna)
            Me.columnProvincia_consegna = New Global.System.Data.DataColumn("Provincia consegna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnProvincia_consegna.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Provincia_consegna")
            Me.columnProvincia_consegna.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Provincia_consegnaColumn")
            Me.columnProvincia_consegna.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnProvincia_consegna")
            Me.columnProvincia_consegna.ExtendedProperties.Add("Generator_UserColumnName", "Provincia consegna")
            MyBase.Columns.Add(Me.columnProvincia_consegna)
            Me.columnAppartenenza = New Global.System.Data.DataColumn("Appartenenza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppartenenza)
            Me.columnCodice_agente = New Global.System.Data.DataColumn("Codice agente", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.columnCodice_agente.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Codice_agente")
            Me.columnCodice_agente.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Codice_agenteColumn")
            Me.columnCodice_agente.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnCodice_agente")
            Me.columnCodice_agente.ExtendedProperties.Add("Generator_UserColumnName", "Codice agente")
            MyBase.Columns.Add(Me.columnCodice_agente)
            Me.columnImponibile_totale = New Global.System.Data.DataColumn("Imponibile totale", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.columnImponibile_totale.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Imponibile_totale")
            Me.columnImponibile_totale.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Imponibile_totaleColumn")
            Me.columnImponibile_totale.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnImponibile_totale")
            Me.columnImponibile_totale.ExtendedProperties.Add("Generator_UserColumnName", "Imponibile totale")
            MyBase.Columns.Add(Me.columnImponibile_totale)
            Me.columnImposta_totale = New Global.System.Data.DataColumn("Imposta totale", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.columnImposta_totale.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Imposta_totale")
            Me.columnImposta_totale.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Imposta_totaleColumn")
            Me.columnImposta_totale.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnImposta_totale")
            Me.columnImposta_totale.ExtendedProperties.Add("Generator_UserColumnName", "Imposta totale")
            MyBase.Columns.Add(Me.columnImposta_totale)
            Me.columnImporto_totale = New Global.System.Data.DataColumn("Importo totale", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.columnImporto_totale.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Importo_totale")
            Me.columnImporto_totale.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Importo_totaleColumn")
            Me.columnImporto_totale.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnImporto_totale")
            Me.columnImporto_totale.ExtendedProperties.Add("Generator_UserColumnName", "Importo totale")
            MyBase.Columns.Add(Me.columnImporto_totale)
            Me.columnSpese_di_trasporto = New Global.System.Data.DataColumn("Spese di trasporto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.columnSpese_di_trasporto.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Spese_di_trasporto")
            Me.columnSpese_di_trasporto.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Spese_di_trasportoColumn")
            Me.columnSpese_di_trasporto.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnSpese_di_trasporto")
            Me.columnSpese_di_trasporto.ExtendedProperties.Add("Generator_UserColumnName", "Spese di trasporto")
            MyBase.Columns.Add(Me.columnSpese_di_trasporto)
            Me.columnConducente = New Global.System.Data.DataColumn("Conducente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConducente)
            Me.columnTrasporto_a_mezzo = New Global.System.Data.DataColumn("Trasporto a mezzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnTrasporto_a_mezzo.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Trasporto_a_mezzo")
            Me.columnTrasporto_a_mezzo.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Trasporto_a_mezzoColumn")
            Me.columnTrasporto_a_mezzo.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnTrasporto_a_mezzo")
            Me.columnTrasporto_a_mezzo.ExtendedProperties.Add("Generator_UserColumnName", "Trasporto a mezzo")
            MyBase.Columns.Add(Me.columnTrasporto_a_mezzo)
            Me.columnCausale_trasporto = New Global.System.Data.DataColumn("Causale trasporto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnCausale_trasporto.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Causale_trasporto")
            Me.columnCausale_trasporto.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Causale_trasportoColumn")
            Me.columnCausale_trasporto.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnCausale_trasporto")
            Me.columnCausale_trasporto.ExtendedProperties.Add("Generator_UserColumnName", "Causale trasporto")
            MyBase.Columns.Add(Me.columnCausale_trasporto)
            Me.columnAspetto_colli = New Global.System.Data.DataColumn("Aspetto colli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnAspetto_colli.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Aspetto_colli")
            Me.columnAspetto_colli.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Aspetto_colliColumn")
            Me.columnAspetto_colli.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnAspetto_colli")
            Me.columnAspetto_colli.ExtendedProperties.Add("Generator_UserColumnName", "Aspetto colli")
            MyBase.Columns.Add(Me.columnAspetto_colli)
            Me.columnNumero_colli = New Global.System.Data.DataColumn("Numero colli", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnNumero_colli.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Numero_colli")
            Me.columnNumero_colli.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Numero_colliColumn")
            Me.columnNumero_colli.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnNumero_colli")
            Me.columnNumero_colli.ExtendedProperties.Add("Generator_UserColumnName", "Numero colli")
            MyBase.Columns.Add(Me.columnNumero_colli)
            Me.columnNumero_occorrenze = New Global.System.Data.DataColumn("Numero occorrenze", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnNumero_occorrenze.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Numero_occorrenze")
            Me.columnNumero_occorrenze.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Numero_occorrenzeColumn")
            Me.columnNumero_occorrenze.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnNumero_occorrenze")
            Me.columnNumero_occorrenze.ExtendedProperties.Add("Generator_UserColumnName", "Numero occorrenze")
            MyBase.Columns.Add(Me.columnNumero_occorrenze)
            Me.columnTotale_prodotti = New Global.System.Data.DataColumn("Totale prodotti", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnTotale_prodotti.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Totale_prodotti")
            Me.columnTotale_prodotti.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Totale_prodottiColumn")
            Me.columnTotale_prodotti.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnTotale_prodotti")
            Me.columnTotale_prodotti.ExtendedProperties.Add("Generator_UserColumnName", "Totale prodotti")
            MyBase.Columns.Add(Me.columnTotale_prodotti)
            Me.columnTotale_dotazioni = New Global.System.Data.DataColumn("Totale dotazioni", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnTotale_dotazioni.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Totale_dotazioni")
            Me.columnTotale_dotazioni.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Totale_dotazioniColumn")
            Me.columnTotale_dotazioni.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnTotale_dotazioni")
            Me.columnTotale_dotazioni.ExtendedProperties.Add("Generator_UserColumnName", "Totale dotazioni")
            MyBase.Columns.Add(Me.columnTotale_dotazioni)
            Me.columnFatturazione_gruppo = New Global.System.Data.DataColumn("Fatturazione gruppo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnFatturazione_gruppo.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Fatturazione_gruppo")
            Me.columnFatturazione_gruppo.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Fatturazione_gruppoColumn")
            Me.columnFatturazione_gruppo.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnFatturazione_gruppo")
            Me.columnFatturazione_gruppo.ExtendedProperties.Add("Generator_UserColumnName", "Fatturazione gruppo")
            MyBase.Columns.Add(Me.columnFatturazione_gruppo)
            Me.columnDdT_fatturato = New Global.System.Data.DataColumn("DdT fatturato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDdT_fatturato.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "DdT_fatturato")
            Me.columnDdT_fatturato.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DdT_fatturatoColumn")
            Me.columnDdT_fatturato.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDdT_fatturato")
            Me.columnDdT_fatturato.ExtendedProperties.Add("Generator_UserColumnName", "DdT fatturato")
            MyBase.Columns.Add(Me.columnDdT_fatturato)
            Me.columnDdT_numero_fattura = New Global.System.Data.DataColumn("DdT numero fattura", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDdT_numero_fattura.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "DdT_numero_fattura")
            Me.columnDdT_numero_fattura.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DdT_numero_fatturaColumn")
            Me.columnDdT_numero_fattura.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDdT_numero_fattura")
            Me.columnDdT_numero_fattura.ExtendedProperties.Add("Generator_UserColumnName", "DdT numero fattura")
            MyBase.Columns.Add(Me.columnDdT_numero_fattura)
            Me.columnDdT_data_fattura = New Global.System.Data.DataColumn("DdT data fattura", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDdT_data_fattura.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "DdT_data_fattura")
            Me.columnDdT_data_fattura.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DdT_data_fatturaColumn")
            Me.columnDdT_data_fattura.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDdT_data_fattura")
            Me.columnDdT_data_fattura.ExtendedProperties.Add("Generator_UserColumnName", "DdT data fattura")
            MyBase.Columns.Add(Me.columnDdT_data_fattura)
            Me.columnDdT_scaricato = New Global.System.Data.DataColumn("DdT scaricato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDdT_scaricato.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "DdT_scaricato")
            Me.columnDdT_scaricato.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DdT_scaricatoColumn")
            Me.columnDdT_scaricato.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDdT_scaricato")
            Me.columnDdT_scaricato.ExtendedProperties.Add("Generator_UserColumnName", "DdT scaricato")
            MyBase.Columns.Add(Me.columnDdT_scaricato)
            Me.columnPagato = New Global.System.Data.DataColumn("Pagato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPagato)
            Me.columnData_pagamento = New Global.System.Data.DataColumn("Data pagamento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnData_pagamento.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Data_pagamento")
            Me.columnData_pagamento.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Data_pagamentoColumn")
            Me.columnData_pagamento.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnData_pagamento")
            Me.columnData_pagamento.ExtendedProperties.Add("Generator_UserColumnName", "Data pagamento")
            MyBase.Columns.Add(Me.columnData_pagamento)
            Me.columnImporto_pagato = New Global.System.Data.DataColumn("Importo pagato", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.columnImporto_pagato.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Importo_pagato")
            Me.columnImporto_pagato.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Importo_pagatoColumn")
            Me.columnImporto_pagato.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnImporto_pagato")
            Me.columnImporto_pagato.ExtendedProperties.Add("Generator_UserColumnName", "Importo pagato")
            MyBase.Columns.Add(Me.columnImporto_pagato)
            Me.columnSaldo = New Global.System.Data.DataColumn("Saldo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo)
            Me.columnSaldato = New Global.System.Data.DataColumn("Saldato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldato)
            Me.columnScadenza_pagamento = New Global.System.Data.DataColumn("Scadenza pagamento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnScadenza_pagamento.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Scadenza_pagamento")
            Me.columnScadenza_pagamento.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Scadenza_pagamentoColumn")
            Me.columnScadenza_pagamento.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnScadenza_pagamento")
            Me.columnScadenza_pagamento.ExtendedProperties.Add("Generator_UserColumnName", "Scadenza pagamento")
            MyBase.Columns.Add(Me.columnScadenza_pagamento)
            Me.columnNote_pagamento = New Global.System.Data.DataColumn("Note pagamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnNote_pagamento.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Note_pagamento")
            Me.columnNote_pagamento.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Note_pagamentoColumn")
            Me.columnNote_pagamento.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnNote_pagamento")
            Me.columnNote_pagamento.ExtendedProperties.Add("Generator_UserColumnName", "Note pagamento")
            MyBase.Columns.Add(Me.columnNote_pagamento)
            Me.columnNote_documento = New Global.System.Data.DataColumn("Note documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnNote_documento.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Note_documento")
            Me.columnNote_documento.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Note_documentoColumn")
            Me.columnNote_documento.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnNote_documento")
            Me.columnNote_documento.ExtendedProperties.Add("Generator_UserColumnName", "Note documento")
            MyBase.Columns.Add(Me.columnNote_documento)
            Me.columnLastUpdate = New Global.System.Data.DataColumn("LastUpdate", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnTipo_documento.MaxLength = 50
            Me.columnRagione_sociale.MaxLength = 100
            Me.columnDenominazione.MaxLength = 100
            Me.columnGruppo.MaxLength = 50
            Me.columnPartita_IVA.MaxLength = 16
            Me.columnCodice_Fiscale.MaxLength = 16
            Me.columnIndirizzo.MaxLength = 150
            Me.columnCAP.MaxLength = 5
            Me.columnCittà.MaxLength = 50
            Me.columnProvincia.MaxLength = 2
            Me.columnTipo_pagamento.MaxLength = 50
            Me.columnPagamento_a_scarico.MaxLength = 2
            Me.columnContratto_a_scarico.MaxLength = 2
            Me.columnTipo_esercizio.MaxLength = 50
            Me.columnReparto.MaxLength = 50
            Me.columnGiorno_consegna.MaxLength = 50
            Me.columnGiro.MaxLength = 50
            Me.columnIndirizzo_consegna.MaxLength = 150
            Me.columnCAP_consegna.MaxLength = 5
            Me.columnCittà_consegna.MaxLength = 50
            Me.columnProvincia_consegna.MaxLength = 2
            Me.columnAppartenenza.MaxLength = 50
            Me.columnConducente.MaxLength = 50
            Me.columnTrasporto_a_mezzo.MaxLength = 50
            Me.columnCausale_trasporto.MaxLength = 50
            Me.columnAspetto_colli.MaxLength = 50
            Me.columnFatturazione_gruppo.MaxLength = 2
            Me.columnDdT_fatturato.MaxLength = 2
            Me.columnDdT_scaricato.MaxLength = 2
            Me.columnPagato.MaxLength = 2
            Me.columnSaldato.MaxLength = 2
            Me.columnNote_pagamento.MaxLength = 150
            Me.columnNote_documento.MaxLength = 150
            Me.columnLastUpdate.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDocumentiRow() As DocumentiRow
            Return CType(Me.NewRow,DocumentiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DocumentiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DocumentiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DocumentiRowChanged(Me, New DocumentiRowChangeEvent(CType(e.Row,DocumentiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DocumentiRowChanging(Me, New DocumentiRowChangeEvent(CType(e.Row,DocumentiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DocumentiRowDeleted(Me, New DocumentiRowChangeEvent(CType(e.Row,DocumentiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DocumentiRowDeleting(Me, New DocumentiRowChangeEvent(CType(e.Row,DocumentiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDocumentiRow(ByVal row As DocumentiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet1 = New DataSet1
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DocumentiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DocumentiDettagliDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnCodice_documento As Global.System.Data.DataColumn
        
        Private columnCodice_cliente As Global.System.Data.DataColumn
        
        Private columnCodice_articolo As Global.System.Data.DataColumn
        
        Private columnDescrizione As Global.System.Data.DataColumn
        
        Private columnUM As Global.System.Data.DataColumn
        
        Private columnQuantità As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnPrezzo As Global.System.Data.DataColumn
        
        Private columnIVA As Global.System.Data.DataColumn
        
        Private columnImponibile As Global.System.Data.DataColumn
        
        Private columnImposta As Global.System.Data.DataColumn
        
        Private columnImporto As Global.System.Data.DataColumn
        
        Private columnLastUpdate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DocumentiDettagli"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codice_documentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_documento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codice_clienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_cliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codice_articoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_articolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuantitàColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantità
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrezzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImponibileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImponibile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImpostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImposta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImportoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DocumentiDettagliRow
            Get
                Return CType(Me.Rows(index),DocumentiDettagliRow)
            End Get
        End Property
        
        Public Event DocumentiDettagliRowChanging As DocumentiDettagliRowChangeEventHandler
        
        Public Event DocumentiDettagliRowChanged As DocumentiDettagliRowChangeEventHandler
        
        Public Event DocumentiDettagliRowDeleting As DocumentiDettagliRowChangeEventHandler
        
        Public Event DocumentiDettagliRowDeleted As DocumentiDettagliRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDocumentiDettagliRow(ByVal row As DocumentiDettagliRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDocumentiDettagliRow( _
                    ByVal Codice_documento As Long,  _
                    ByVal Codice_cliente As Long,  _
                    ByVal Codice_articolo As String,  _
                    ByVal Descrizione As String,  _
                    ByVal UM As String,  _
                    ByVal Quantità As Integer,  _
                    ByVal Tipo As String,  _
                    ByVal Prezzo As Double,  _
                    ByVal IVA As Double,  _
                    ByVal Imponibile As Double,  _
                    ByVal Imposta As Double,  _
                    ByVal Importo As Double,  _
                    ByVal LastUpdate() As Byte) As DocumentiDettagliRow
            Dim rowDocumentiDettagliRow As DocumentiDettagliRow = CType(Me.NewRow,DocumentiDettagliRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Codice_documento, Codice_cliente, Codice_articolo, Descrizione, UM, Quantità, Tipo, Prezzo, IVA, Imponibile, Imposta, Importo, LastUpdate}
            rowDocumentiDettagliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDocumentiDettagliRow)
            Return rowDocumentiDettagliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Long) As DocumentiDettagliRow
            Return CType(Me.Rows.Find(New Object() {ID}),DocumentiDettagliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DocumentiDettagliDataTable = CType(MyBase.Clone,DocumentiDettagliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DocumentiDettagliDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnCodice_documento = MyBase.Columns("Codice documento")
            Me.columnCodice_cliente = MyBase.Columns("Codice cliente")
            Me.columnCodice_articolo = MyBase.Columns("Codice articolo")
            Me.columnDescrizione = MyBase.Columns("Descrizione")
            Me.columnUM = MyBase.Columns("UM")
            Me.columnQuantità = MyBase.Columns("Quantità")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnPrezzo = MyBase.Columns("Prezzo")
            Me.columnIVA = MyBase.Columns("IVA")
            Me.columnImponibile = MyBase.Columns("Imponibile")
            Me.columnImposta = MyBase.Columns("Imposta")
            Me.columnImporto = MyBase.Columns("Importo")
            Me.columnLastUpdate = MyBase.Columns("LastUpdate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnCodice_documento = New Global.System.Data.DataColumn("Codice documento", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.columnCodice_documento.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Codice_documento")
            Me.columnCodice_documento.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Codice_documentoColumn")
            Me.columnCodice_documento.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnCodice_documento")
            Me.columnCodice_documento.ExtendedProperties.Add("Generator_UserColumnName", "Codice documento")
            MyBase.Columns.Add(Me.columnCodice_documento)
            Me.columnCodice_cliente = New Global.System.Data.DataColumn("Codice cliente", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.columnCodice_cliente.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Codice_cliente")
            Me.columnCodice_cliente.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Codice_clienteColumn")
            Me.columnCodice_cliente.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnCodice_cliente")
            Me.columnCodice_cliente.ExtendedProperties.Add("Generator_UserColumnName", "Codice cliente")
            MyBase.Columns.Add(Me.columnCodice_cliente)
            Me.columnCodice_articolo = New Global.System.Data.DataColumn("Codice articolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnCodice_articolo.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Codice_articolo")
            Me.columnCodice_articolo.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Codice_articoloColumn")
            Me.columnCodice_articolo.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnCodice_articolo")
            Me.columnCodice_articolo.ExtendedProperties.Add("Generator_UserColumnName", "Codice articolo")
            MyBase.Columns.Add(Me.columnCodice_articolo)
            Me.columnDescrizione = New Global.System.Data.DataColumn("Descrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizione)
            Me.columnUM = New Global.System.Data.DataColumn("UM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUM)
            Me.columnQuantità = New Global.System.Data.DataColumn("Quantità", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantità)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnPrezzo = New Global.System.Data.DataColumn("Prezzo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezzo)
            Me.columnIVA = New Global.System.Data.DataColumn("IVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.columnImponibile = New Global.System.Data.DataColumn("Imponibile", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImponibile)
            Me.columnImposta = New Global.System.Data.DataColumn("Imposta", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImposta)
            Me.columnImporto = New Global.System.Data.DataColumn("Importo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporto)
            Me.columnLastUpdate = New Global.System.Data.DataColumn("LastUpdate", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnCodice_articolo.MaxLength = 50
            Me.columnDescrizione.MaxLength = 300
            Me.columnUM.MaxLength = 2
            Me.columnTipo.MaxLength = 3
            Me.columnLastUpdate.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDocumentiDettagliRow() As DocumentiDettagliRow
            Return CType(Me.NewRow,DocumentiDettagliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DocumentiDettagliRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DocumentiDettagliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DocumentiDettagliRowChanged(Me, New DocumentiDettagliRowChangeEvent(CType(e.Row,DocumentiDettagliRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DocumentiDettagliRowChanging(Me, New DocumentiDettagliRowChangeEvent(CType(e.Row,DocumentiDettagliRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DocumentiDettagliRowDeleted(Me, New DocumentiDettagliRowChangeEvent(CType(e.Row,DocumentiDettagliRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DocumentiDettagliRowDeleting(Me, New DocumentiDettagliRowChangeEvent(CType(e.Row,DocumentiDettagliRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDocumentiDettagliRow(ByVal row As DocumentiDettagliRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet1 = New DataSet1
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DocumentiDettagliDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DocumentiRow
        Inherits Global.System.Data.DataRow
        
        Private tableDocumenti As DocumentiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocumenti = CType(Me.Table,DocumentiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tableDocumenti.IDColumn),Long)
            End Get
            Set
                Me(Me.tableDocumenti.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipo_documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Tipo_documentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tipo documento' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Tipo_documentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Numero_documento() As Long
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Numero_documentoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Numero documento' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Numero_documentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data_documento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Data_documentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Data documento' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Data_documentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data_noleggio() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Data_noleggioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Data noleggio' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Data_noleggioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice_cliente() As Long
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Codice_clienteColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice cliente' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Codice_clienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ragione_sociale() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Ragione_socialeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ragione sociale' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Ragione_socialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Denominazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.DenominazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Denominazione' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.DenominazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gruppo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.GruppoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Gruppo' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.GruppoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Partita_IVA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Partita_IVAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Partita IVA' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Partita_IVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice_Fiscale() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Codice_FiscaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice Fiscale' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Codice_FiscaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Indirizzo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IndirizzoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Indirizzo' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IndirizzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAP() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.CAPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CAP' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.CAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Città() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.CittàColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Città' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.CittàColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Provincia' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.ProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipo_pagamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Tipo_pagamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tipo pagamento' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Tipo_pagamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pagamento_a_scarico() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Pagamento_a_scaricoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pagamento a scarico' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Pagamento_a_scaricoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contratto_a_scarico() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Contratto_a_scaricoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Contratto a scarico' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Contratto_a_scaricoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipo_esercizio() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Tipo_esercizioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tipo esercizio' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Tipo_esercizioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reparto() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.RepartoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Reparto' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.RepartoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Giorno_consegna() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Giorno_consegnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Giorno consegna' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Giorno_consegnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Frequenza_consegna() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Frequenza_consegnaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Frequenza consegna' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Frequenza_consegnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Giro() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.GiroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Giro' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.GiroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Indirizzo_consegna() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Indirizzo_consegnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Indirizzo consegna' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Indirizzo_consegnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAP_consegna() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.CAP_consegnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CAP consegna' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.CAP_consegnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Città_consegna() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Città_consegnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Città consegna' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Città_consegnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provincia_consegna() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Provincia_consegnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Provincia consegna' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Provincia_consegnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Appartenenza() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.AppartenenzaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Appartenenza' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.AppartenenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice_agente() As Long
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Codice_agenteColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice agente' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Codice_agenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Imponibile_totale() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Imponibile_totaleColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Imponibile totale' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Imponibile_totaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Imposta_totale() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Imposta_totaleColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Imposta totale' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Imposta_totaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Importo_totale() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Importo_totaleColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Importo totale' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Importo_totaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Spese_di_trasporto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Spese_di_trasportoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Spese di trasporto' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Spese_di_trasportoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Conducente() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.ConducenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Conducente' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.ConducenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Trasporto_a_mezzo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Trasporto_a_mezzoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Trasporto a mezzo' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Trasporto_a_mezzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Causale_trasporto() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Causale_trasportoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Causale trasporto' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Causale_trasportoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aspetto_colli() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Aspetto_colliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Aspetto colli' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Aspetto_colliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Numero_colli() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Numero_colliColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Numero colli' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Numero_colliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Numero_occorrenze() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Numero_occorrenzeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Numero occorrenze' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Numero_occorrenzeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Totale_prodotti() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Totale_prodottiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Totale prodotti' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Totale_prodottiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Totale_dotazioni() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Totale_dotazioniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Totale dotazioni' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Totale_dotazioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatturazione_gruppo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Fatturazione_gruppoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatturazione gruppo' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Fatturazione_gruppoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DdT_fatturato() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.DdT_fatturatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DdT fatturato' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.DdT_fatturatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DdT_numero_fattura() As Long
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.DdT_numero_fatturaColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DdT numero fattura' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.DdT_numero_fatturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DdT_data_fattura() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.DdT_data_fatturaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DdT data fattura' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.DdT_data_fatturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DdT_scaricato() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.DdT_scaricatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DdT scaricato' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.DdT_scaricatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pagato() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.PagatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pagato' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.PagatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data_pagamento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Data_pagamentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Data pagamento' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Data_pagamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Importo_pagato() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Importo_pagatoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Importo pagato' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Importo_pagatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Saldo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.SaldoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Saldo' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.SaldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Saldato() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.SaldatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Saldato' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.SaldatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Scadenza_pagamento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Scadenza_pagamentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Scadenza pagamento' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Scadenza_pagamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note_pagamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Note_pagamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Note pagamento' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Note_pagamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note_documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.Note_documentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Note documento' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.Note_documentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdate() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.LastUpdateColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LastUpdate' nella tabella 'Documenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.LastUpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipo_documentoNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Tipo_documentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipo_documentoNull()
            Me(Me.tableDocumenti.Tipo_documentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumero_documentoNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Numero_documentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumero_documentoNull()
            Me(Me.tableDocumenti.Numero_documentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsData_documentoNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Data_documentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetData_documentoNull()
            Me(Me.tableDocumenti.Data_documentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsData_noleggioNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Data_noleggioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetData_noleggioNull()
            Me(Me.tableDocumenti.Data_noleggioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodice_clienteNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Codice_clienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodice_clienteNull()
            Me(Me.tableDocumenti.Codice_clienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRagione_socialeNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Ragione_socialeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRagione_socialeNull()
            Me(Me.tableDocumenti.Ragione_socialeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDenominazioneNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.DenominazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDenominazioneNull()
            Me(Me.tableDocumenti.DenominazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGruppoNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.GruppoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGruppoNull()
            Me(Me.tableDocumenti.GruppoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartita_IVANull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Partita_IVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartita_IVANull()
            Me(Me.tableDocumenti.Partita_IVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodice_FiscaleNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Codice_FiscaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodice_FiscaleNull()
            Me(Me.tableDocumenti.Codice_FiscaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndirizzoNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.IndirizzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndirizzoNull()
            Me(Me.tableDocumenti.IndirizzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAPNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.CAPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAPNull()
            Me(Me.tableDocumenti.CAPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCittàNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.CittàColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCittàNull()
            Me(Me.tableDocumenti.CittàColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvinciaNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.ProvinciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvinciaNull()
            Me(Me.tableDocumenti.ProvinciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipo_pagamentoNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Tipo_pagamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipo_pagamentoNull()
            Me(Me.tableDocumenti.Tipo_pagamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPagamento_a_scaricoNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Pagamento_a_scaricoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPagamento_a_scaricoNull()
            Me(Me.tableDocumenti.Pagamento_a_scaricoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContratto_a_scaricoNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Contratto_a_scaricoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContratto_a_scaricoNull()
            Me(Me.tableDocumenti.Contratto_a_scaricoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipo_esercizioNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Tipo_esercizioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipo_esercizioNull()
            Me(Me.tableDocumenti.Tipo_esercizioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRepartoNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.RepartoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRepartoNull()
            Me(Me.tableDocumenti.RepartoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGiorno_consegnaNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Giorno_consegnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGiorno_consegnaNull()
            Me(Me.tableDocumenti.Giorno_consegnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFrequenza_consegnaNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Frequenza_consegnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFrequenza_consegnaNull()
            Me(Me.tableDocumenti.Frequenza_consegnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGiroNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.GiroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGiroNull()
            Me(Me.tableDocumenti.GiroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndirizzo_consegnaNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Indirizzo_consegnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndirizzo_consegnaNull()
            Me(Me.tableDocumenti.Indirizzo_consegnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAP_consegnaNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.CAP_consegnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAP_consegnaNull()
            Me(Me.tableDocumenti.CAP_consegnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCittà_consegnaNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Città_consegnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCittà_consegnaNull()
            Me(Me.tableDocumenti.Città_consegnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvincia_consegnaNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Provincia_consegnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvincia_consegnaNull()
            Me(Me.tableDocumenti.Provincia_consegnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAppartenenzaNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.AppartenenzaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAppartenenzaNull()
            Me(Me.tableDocumenti.AppartenenzaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodice_agenteNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Codice_agenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodice_agenteNull()
            Me(Me.tableDocumenti.Codice_agenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImponibile_totaleNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Imponibile_totaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImponibile_totaleNull()
            Me(Me.tableDocumenti.Imponibile_totaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImposta_totaleNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Imposta_totaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImposta_totaleNull()
            Me(Me.tableDocumenti.Imposta_totaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporto_totaleNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Importo_totaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporto_totaleNull()
            Me(Me.tableDocumenti.Importo_totaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpese_di_trasportoNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Spese_di_trasportoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpese_di_trasportoNull()
            Me(Me.tableDocumenti.Spese_di_trasportoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConducenteNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.ConducenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConducenteNull()
            Me(Me.tableDocumenti.ConducenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTrasporto_a_mezzoNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Trasporto_a_mezzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTrasporto_a_mezzoNull()
            Me(Me.tableDocumenti.Trasporto_a_mezzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCausale_trasportoNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Causale_trasportoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCausale_trasportoNull()
            Me(Me.tableDocumenti.Causale_trasportoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAspetto_colliNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Aspetto_colliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAspetto_colliNull()
            Me(Me.tableDocumenti.Aspetto_colliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumero_colliNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Numero_colliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumero_colliNull()
            Me(Me.tableDocumenti.Numero_colliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumero_occorrenzeNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Numero_occorrenzeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumero_occorrenzeNull()
            Me(Me.tableDocumenti.Numero_occorrenzeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotale_prodottiNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Totale_prodottiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotale_prodottiNull()
            Me(Me.tableDocumenti.Totale_prodottiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotale_dotazioniNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Totale_dotazioniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotale_dotazioniNull()
            Me(Me.tableDocumenti.Totale_dotazioniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatturazione_gruppoNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Fatturazione_gruppoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatturazione_gruppoNull()
            Me(Me.tableDocumenti.Fatturazione_gruppoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDdT_fatturatoNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.DdT_fatturatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDdT_fatturatoNull()
            Me(Me.tableDocumenti.DdT_fatturatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDdT_numero_fatturaNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.DdT_numero_fatturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDdT_numero_fatturaNull()
            Me(Me.tableDocumenti.DdT_numero_fatturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDdT_data_fatturaNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.DdT_data_fatturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDdT_data_fatturaNull()
            Me(Me.tableDocumenti.DdT_data_fatturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDdT_scaricatoNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.DdT_scaricatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDdT_scaricatoNull()
            Me(Me.tableDocumenti.DdT_scaricatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPagatoNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.PagatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPagatoNull()
            Me(Me.tableDocumenti.PagatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsData_pagamentoNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Data_pagamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetData_pagamentoNull()
            Me(Me.tableDocumenti.Data_pagamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporto_pagatoNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Importo_pagatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporto_pagatoNull()
            Me(Me.tableDocumenti.Importo_pagatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaldoNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.SaldoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaldoNull()
            Me(Me.tableDocumenti.SaldoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaldatoNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.SaldatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaldatoNull()
            Me(Me.tableDocumenti.SaldatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsScadenza_pagamentoNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Scadenza_pagamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetScadenza_pagamentoNull()
            Me(Me.tableDocumenti.Scadenza_pagamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNote_pagamentoNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Note_pagamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNote_pagamentoNull()
            Me(Me.tableDocumenti.Note_pagamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNote_documentoNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.Note_documentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNote_documentoNull()
            Me(Me.tableDocumenti.Note_documentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastUpdateNull() As Boolean
            Return Me.IsNull(Me.tableDocumenti.LastUpdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastUpdateNull()
            Me(Me.tableDocumenti.LastUpdateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DocumentiDettagliRow
        Inherits Global.System.Data.DataRow
        
        Private tableDocumentiDettagli As DocumentiDettagliDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocumentiDettagli = CType(Me.Table,DocumentiDettagliDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tableDocumentiDettagli.IDColumn),Long)
            End Get
            Set
                Me(Me.tableDocumentiDettagli.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice_documento() As Long
            Get
                Try 
                    Return CType(Me(Me.tableDocumentiDettagli.Codice_documentoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice documento' nella tabella 'DocumentiDettagli' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentiDettagli.Codice_documentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice_cliente() As Long
            Get
                Try 
                    Return CType(Me(Me.tableDocumentiDettagli.Codice_clienteColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice cliente' nella tabella 'DocumentiDettagli' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentiDettagli.Codice_clienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice_articolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentiDettagli.Codice_articoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice articolo' nella tabella 'DocumentiDettagli' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentiDettagli.Codice_articoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentiDettagli.DescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descrizione' nella tabella 'DocumentiDettagli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentiDettagli.DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UM() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentiDettagli.UMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UM' nella tabella 'DocumentiDettagli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentiDettagli.UMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantità() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumentiDettagli.QuantitàColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Quantità' nella tabella 'DocumentiDettagli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentiDettagli.QuantitàColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentiDettagli.TipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tipo' nella tabella 'DocumentiDettagli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentiDettagli.TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumentiDettagli.PrezzoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo' nella tabella 'DocumentiDettagli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentiDettagli.PrezzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IVA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumentiDettagli.IVAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IVA' nella tabella 'DocumentiDettagli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentiDettagli.IVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Imponibile() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumentiDettagli.ImponibileColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Imponibile' nella tabella 'DocumentiDettagli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentiDettagli.ImponibileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Imposta() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumentiDettagli.ImpostaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Imposta' nella tabella 'DocumentiDettagli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentiDettagli.ImpostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Importo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumentiDettagli.ImportoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Importo' nella tabella 'DocumentiDettagli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentiDettagli.ImportoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdate() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDocumentiDettagli.LastUpdateColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LastUpdate' nella tabella 'DocumentiDettagli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentiDettagli.LastUpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodice_documentoNull() As Boolean
            Return Me.IsNull(Me.tableDocumentiDettagli.Codice_documentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodice_documentoNull()
            Me(Me.tableDocumentiDettagli.Codice_documentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodice_clienteNull() As Boolean
            Return Me.IsNull(Me.tableDocumentiDettagli.Codice_clienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodice_clienteNull()
            Me(Me.tableDocumentiDettagli.Codice_clienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodice_articoloNull() As Boolean
            Return Me.IsNull(Me.tableDocumentiDettagli.Codice_articoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodice_articoloNull()
            Me(Me.tableDocumentiDettagli.Codice_articoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableDocumentiDettagli.DescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneNull()
            Me(Me.tableDocumentiDettagli.DescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUMNull() As Boolean
            Return Me.IsNull(Me.tableDocumentiDettagli.UMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUMNull()
            Me(Me.tableDocumentiDettagli.UMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantitàNull() As Boolean
            Return Me.IsNull(Me.tableDocumentiDettagli.QuantitàColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantitàNull()
            Me(Me.tableDocumentiDettagli.QuantitàColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableDocumentiDettagli.TipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoNull()
            Me(Me.tableDocumentiDettagli.TipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzoNull() As Boolean
            Return Me.IsNull(Me.tableDocumentiDettagli.PrezzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzoNull()
            Me(Me.tableDocumentiDettagli.PrezzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIVANull() As Boolean
            Return Me.IsNull(Me.tableDocumentiDettagli.IVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIVANull()
            Me(Me.tableDocumentiDettagli.IVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImponibileNull() As Boolean
            Return Me.IsNull(Me.tableDocumentiDettagli.ImponibileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImponibileNull()
            Me(Me.tableDocumentiDettagli.ImponibileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpostaNull() As Boolean
            Return Me.IsNull(Me.tableDocumentiDettagli.ImpostaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpostaNull()
            Me(Me.tableDocumentiDettagli.ImpostaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImportoNull() As Boolean
            Return Me.IsNull(Me.tableDocumentiDettagli.ImportoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImportoNull()
            Me(Me.tableDocumentiDettagli.ImportoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastUpdateNull() As Boolean
            Return Me.IsNull(Me.tableDocumentiDettagli.LastUpdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastUpdateNull()
            Me(Me.tableDocumentiDettagli.LastUpdateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DocumentiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DocumentiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DocumentiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DocumentiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DocumentiDettagliRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DocumentiDettagliRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DocumentiDettagliRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DocumentiDettagliRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace
