Namespace CommonClassv2
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableB7011 As B7011DataTable
    
    Private tableB7100 As B7100DataTable
    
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
            If (Not (ds.Tables("B7011")) Is Nothing) Then
                MyBase.Tables.Add(New B7011DataTable(ds.Tables("B7011")))
            End If
            If (Not (ds.Tables("B7100")) Is Nothing) Then
                MyBase.Tables.Add(New B7100DataTable(ds.Tables("B7100")))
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
    Public ReadOnly Property B7011() As B7011DataTable
        Get
            Return Me.tableB7011
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property B7100() As B7100DataTable
        Get
            Return Me.tableB7100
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
            If (Not (ds.Tables("B7011")) Is Nothing) Then
                MyBase.Tables.Add(New B7011DataTable(ds.Tables("B7011")))
            End If
            If (Not (ds.Tables("B7100")) Is Nothing) Then
                MyBase.Tables.Add(New B7100DataTable(ds.Tables("B7100")))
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
        Me.tableB7011 = CType(MyBase.Tables("B7011"),B7011DataTable)
        If (initTable = true) Then
            If (Not (Me.tableB7011) Is Nothing) Then
                Me.tableB7011.InitVars
            End If
        End If
        Me.tableB7100 = CType(MyBase.Tables("B7100"),B7100DataTable)
        If (initTable = true) Then
            If (Not (Me.tableB7100) Is Nothing) Then
                Me.tableB7100.InitVars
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
        Me.tableB7011 = New B7011DataTable()
        MyBase.Tables.Add(Me.tableB7011)
        Me.tableB7100 = New B7100DataTable()
        MyBase.Tables.Add(Me.tableB7100)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeB7011() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeB7100() As Boolean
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
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub B7011RowChangeEventHandler(ByVal sender As Object, ByVal e As B7011RowChangeEvent)
    
    Public Delegate Sub B7100RowChangeEventHandler(ByVal sender As Object, ByVal e As B7100RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class B7011DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPAID_DATE As Global.System.Data.DataColumn
        
        Private columnNONGA As Global.System.Data.DataColumn
        
        Private columnBUY_GUBUN As Global.System.Data.DataColumn
        
        Private columnQTY As Global.System.Data.DataColumn
        
        Private columnAMT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "B7011"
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
        Public ReadOnly Property PAID_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAID_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NONGAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNONGA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BUY_GUBUNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUY_GUBUN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAMT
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As B7011Row
            Get
                Return CType(Me.Rows(index),B7011Row)
            End Get
        End Property
        
        Public Event B7011RowChanging As B7011RowChangeEventHandler
        
        Public Event B7011RowChanged As B7011RowChangeEventHandler
        
        Public Event B7011RowDeleting As B7011RowChangeEventHandler
        
        Public Event B7011RowDeleted As B7011RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddB7011Row(ByVal row As B7011Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddB7011Row(ByVal PAID_DATE As Date, ByVal NONGA As String, ByVal BUY_GUBUN As String, ByVal QTY As Decimal, ByVal AMT As Decimal) As B7011Row
            Dim rowB7011Row As B7011Row = CType(Me.NewRow,B7011Row)
            Dim columnValuesArray() As Object = New Object() {PAID_DATE, NONGA, BUY_GUBUN, QTY, AMT}
            rowB7011Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowB7011Row)
            Return rowB7011Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPAID_DATENONGABUY_GUBUN(ByVal PAID_DATE As Date, ByVal NONGA As String, ByVal BUY_GUBUN As String) As B7011Row
            Return CType(Me.Rows.Find(New Object() {PAID_DATE, NONGA, BUY_GUBUN}),B7011Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As B7011DataTable = CType(MyBase.Clone,B7011DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New B7011DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPAID_DATE = MyBase.Columns("PAID_DATE")
            Me.columnNONGA = MyBase.Columns("NONGA")
            Me.columnBUY_GUBUN = MyBase.Columns("BUY_GUBUN")
            Me.columnQTY = MyBase.Columns("QTY")
            Me.columnAMT = MyBase.Columns("AMT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPAID_DATE = New Global.System.Data.DataColumn("PAID_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAID_DATE)
            Me.columnNONGA = New Global.System.Data.DataColumn("NONGA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNONGA)
            Me.columnBUY_GUBUN = New Global.System.Data.DataColumn("BUY_GUBUN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUY_GUBUN)
            Me.columnQTY = New Global.System.Data.DataColumn("QTY", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY)
            Me.columnAMT = New Global.System.Data.DataColumn("AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAMT)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPAID_DATE, Me.columnNONGA, Me.columnBUY_GUBUN}, true))
            Me.columnPAID_DATE.AllowDBNull = false
            Me.columnNONGA.AllowDBNull = false
            Me.columnNONGA.MaxLength = 8
            Me.columnBUY_GUBUN.AllowDBNull = false
            Me.columnBUY_GUBUN.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewB7011Row() As B7011Row
            Return CType(Me.NewRow,B7011Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New B7011Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(B7011Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.B7011RowChangedEvent) Is Nothing) Then
                RaiseEvent B7011RowChanged(Me, New B7011RowChangeEvent(CType(e.Row,B7011Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.B7011RowChangingEvent) Is Nothing) Then
                RaiseEvent B7011RowChanging(Me, New B7011RowChangeEvent(CType(e.Row,B7011Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.B7011RowDeletedEvent) Is Nothing) Then
                RaiseEvent B7011RowDeleted(Me, New B7011RowChangeEvent(CType(e.Row,B7011Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.B7011RowDeletingEvent) Is Nothing) Then
                RaiseEvent B7011RowDeleting(Me, New B7011RowChangeEvent(CType(e.Row,B7011Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveB7011Row(ByVal row As B7011Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "B7011DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class B7100DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPAID_DATE As Global.System.Data.DataColumn
        
        Private columnSLIP_NO As Global.System.Data.DataColumn
        
        Private columnGUBUN As Global.System.Data.DataColumn
        
        Private columnNONGA As Global.System.Data.DataColumn
        
        Private columnIP_DATE As Global.System.Data.DataColumn
        
        Private columnFIRST_IP As Global.System.Data.DataColumn
        
        Private columnLAST_IP As Global.System.Data.DataColumn
        
        Private columnIP_QTY As Global.System.Data.DataColumn
        
        Private columnIP_AMT As Global.System.Data.DataColumn
        
        Private columnOUT_DATE As Global.System.Data.DataColumn
        
        Private columnFIRST_DATE As Global.System.Data.DataColumn
        
        Private columnLAST_DATE As Global.System.Data.DataColumn
        
        Private columnOUT_QTY As Global.System.Data.DataColumn
        
        Private columnOUT_KG As Global.System.Data.DataColumn
        
        Private columnOUT_AMT As Global.System.Data.DataColumn
        
        Private columnYOUKSUNG As Global.System.Data.DataColumn
        
        Private columnAVG_KG As Global.System.Data.DataColumn
        
        Private columnFEED_BASIC As Global.System.Data.DataColumn
        
        Private columnFEED_BASIC_RATE As Global.System.Data.DataColumn
        
        Private columnFEED_KG As Global.System.Data.DataColumn
        
        Private columnFEED_RATE As Global.System.Data.DataColumn
        
        Private columnFEED_AMT As Global.System.Data.DataColumn
        
        Private columnJISU As Global.System.Data.DataColumn
        
        Private columnBIGO As Global.System.Data.DataColumn
        
        Private columnFIRST_FEED As Global.System.Data.DataColumn
        
        Private columnLAST_FEED As Global.System.Data.DataColumn
        
        Private columnSEQ As Global.System.Data.DataColumn
        
        Private columnFIRST_DRUG As Global.System.Data.DataColumn
        
        Private columnLAST_DRUG As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "B7100"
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
        Public ReadOnly Property PAID_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAID_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SLIP_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSLIP_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GUBUNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGUBUN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NONGAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNONGA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IP_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FIRST_IPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIRST_IP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LAST_IPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAST_IP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IP_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IP_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_AMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OUT_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOUT_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FIRST_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIRST_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LAST_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAST_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OUT_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOUT_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OUT_KGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOUT_KG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OUT_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOUT_AMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YOUKSUNGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYOUKSUNG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AVG_KGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAVG_KG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FEED_BASICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFEED_BASIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FEED_BASIC_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFEED_BASIC_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FEED_KGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFEED_KG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FEED_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFEED_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FEED_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFEED_AMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JISUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJISU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BIGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIGO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FIRST_FEEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIRST_FEED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LAST_FEEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAST_FEED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FIRST_DRUGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIRST_DRUG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LAST_DRUGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAST_DRUG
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As B7100Row
            Get
                Return CType(Me.Rows(index),B7100Row)
            End Get
        End Property
        
        Public Event B7100RowChanging As B7100RowChangeEventHandler
        
        Public Event B7100RowChanged As B7100RowChangeEventHandler
        
        Public Event B7100RowDeleting As B7100RowChangeEventHandler
        
        Public Event B7100RowDeleted As B7100RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddB7100Row(ByVal row As B7100Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddB7100Row(ByVal PAID_DATE As Date, ByVal SLIP_NO As String, ByVal GUBUN As String, ByVal NONGA As String, ByVal IP_DATE As Date, ByVal FIRST_IP As Date, ByVal LAST_IP As Date, ByVal IP_QTY As Decimal, ByVal IP_AMT As Decimal, ByVal OUT_DATE As Date, ByVal FIRST_DATE As Date, ByVal LAST_DATE As Date, ByVal OUT_QTY As Decimal, ByVal OUT_KG As Decimal, ByVal OUT_AMT As Decimal, ByVal YOUKSUNG As Decimal, ByVal AVG_KG As Decimal, ByVal FEED_BASIC As Decimal, ByVal FEED_BASIC_RATE As Decimal, ByVal FEED_KG As Decimal, ByVal FEED_RATE As Decimal, ByVal FEED_AMT As Decimal, ByVal JISU As Decimal, ByVal BIGO As String, ByVal FIRST_FEED As Date, ByVal LAST_FEED As Date, ByVal SEQ As String, ByVal FIRST_DRUG As Date, ByVal LAST_DRUG As Date) As B7100Row
            Dim rowB7100Row As B7100Row = CType(Me.NewRow,B7100Row)
            Dim columnValuesArray() As Object = New Object() {PAID_DATE, SLIP_NO, GUBUN, NONGA, IP_DATE, FIRST_IP, LAST_IP, IP_QTY, IP_AMT, OUT_DATE, FIRST_DATE, LAST_DATE, OUT_QTY, OUT_KG, OUT_AMT, YOUKSUNG, AVG_KG, FEED_BASIC, FEED_BASIC_RATE, FEED_KG, FEED_RATE, FEED_AMT, JISU, BIGO, FIRST_FEED, LAST_FEED, SEQ, FIRST_DRUG, LAST_DRUG}
            rowB7100Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowB7100Row)
            Return rowB7100Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPAID_DATESLIP_NO(ByVal PAID_DATE As Date, ByVal SLIP_NO As String) As B7100Row
            Return CType(Me.Rows.Find(New Object() {PAID_DATE, SLIP_NO}),B7100Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As B7100DataTable = CType(MyBase.Clone,B7100DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New B7100DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPAID_DATE = MyBase.Columns("PAID_DATE")
            Me.columnSLIP_NO = MyBase.Columns("SLIP_NO")
            Me.columnGUBUN = MyBase.Columns("GUBUN")
            Me.columnNONGA = MyBase.Columns("NONGA")
            Me.columnIP_DATE = MyBase.Columns("IP_DATE")
            Me.columnFIRST_IP = MyBase.Columns("FIRST_IP")
            Me.columnLAST_IP = MyBase.Columns("LAST_IP")
            Me.columnIP_QTY = MyBase.Columns("IP_QTY")
            Me.columnIP_AMT = MyBase.Columns("IP_AMT")
            Me.columnOUT_DATE = MyBase.Columns("OUT_DATE")
            Me.columnFIRST_DATE = MyBase.Columns("FIRST_DATE")
            Me.columnLAST_DATE = MyBase.Columns("LAST_DATE")
            Me.columnOUT_QTY = MyBase.Columns("OUT_QTY")
            Me.columnOUT_KG = MyBase.Columns("OUT_KG")
            Me.columnOUT_AMT = MyBase.Columns("OUT_AMT")
            Me.columnYOUKSUNG = MyBase.Columns("YOUKSUNG")
            Me.columnAVG_KG = MyBase.Columns("AVG_KG")
            Me.columnFEED_BASIC = MyBase.Columns("FEED_BASIC")
            Me.columnFEED_BASIC_RATE = MyBase.Columns("FEED_BASIC_RATE")
            Me.columnFEED_KG = MyBase.Columns("FEED_KG")
            Me.columnFEED_RATE = MyBase.Columns("FEED_RATE")
            Me.columnFEED_AMT = MyBase.Columns("FEED_AMT")
            Me.columnJISU = MyBase.Columns("JISU")
            Me.columnBIGO = MyBase.Columns("BIGO")
            Me.columnFIRST_FEED = MyBase.Columns("FIRST_FEED")
            Me.columnLAST_FEED = MyBase.Columns("LAST_FEED")
            Me.columnSEQ = MyBase.Columns("SEQ")
            Me.columnFIRST_DRUG = MyBase.Columns("FIRST_DRUG")
            Me.columnLAST_DRUG = MyBase.Columns("LAST_DRUG")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPAID_DATE = New Global.System.Data.DataColumn("PAID_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAID_DATE)
            Me.columnSLIP_NO = New Global.System.Data.DataColumn("SLIP_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSLIP_NO)
            Me.columnGUBUN = New Global.System.Data.DataColumn("GUBUN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUBUN)
            Me.columnNONGA = New Global.System.Data.DataColumn("NONGA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNONGA)
            Me.columnIP_DATE = New Global.System.Data.DataColumn("IP_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_DATE)
            Me.columnFIRST_IP = New Global.System.Data.DataColumn("FIRST_IP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIRST_IP)
            Me.columnLAST_IP = New Global.System.Data.DataColumn("LAST_IP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAST_IP)
            Me.columnIP_QTY = New Global.System.Data.DataColumn("IP_QTY", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_QTY)
            Me.columnIP_AMT = New Global.System.Data.DataColumn("IP_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_AMT)
            Me.columnOUT_DATE = New Global.System.Data.DataColumn("OUT_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOUT_DATE)
            Me.columnFIRST_DATE = New Global.System.Data.DataColumn("FIRST_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIRST_DATE)
            Me.columnLAST_DATE = New Global.System.Data.DataColumn("LAST_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAST_DATE)
            Me.columnOUT_QTY = New Global.System.Data.DataColumn("OUT_QTY", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOUT_QTY)
            Me.columnOUT_KG = New Global.System.Data.DataColumn("OUT_KG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOUT_KG)
            Me.columnOUT_AMT = New Global.System.Data.DataColumn("OUT_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOUT_AMT)
            Me.columnYOUKSUNG = New Global.System.Data.DataColumn("YOUKSUNG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYOUKSUNG)
            Me.columnAVG_KG = New Global.System.Data.DataColumn("AVG_KG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVG_KG)
            Me.columnFEED_BASIC = New Global.System.Data.DataColumn("FEED_BASIC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEED_BASIC)
            Me.columnFEED_BASIC_RATE = New Global.System.Data.DataColumn("FEED_BASIC_RATE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEED_BASIC_RATE)
            Me.columnFEED_KG = New Global.System.Data.DataColumn("FEED_KG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEED_KG)
            Me.columnFEED_RATE = New Global.System.Data.DataColumn("FEED_RATE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEED_RATE)
            Me.columnFEED_AMT = New Global.System.Data.DataColumn("FEED_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEED_AMT)
            Me.columnJISU = New Global.System.Data.DataColumn("JISU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJISU)
            Me.columnBIGO = New Global.System.Data.DataColumn("BIGO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIGO)
            Me.columnFIRST_FEED = New Global.System.Data.DataColumn("FIRST_FEED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIRST_FEED)
            Me.columnLAST_FEED = New Global.System.Data.DataColumn("LAST_FEED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAST_FEED)
            Me.columnSEQ = New Global.System.Data.DataColumn("SEQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEQ)
            Me.columnFIRST_DRUG = New Global.System.Data.DataColumn("FIRST_DRUG", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIRST_DRUG)
            Me.columnLAST_DRUG = New Global.System.Data.DataColumn("LAST_DRUG", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAST_DRUG)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPAID_DATE, Me.columnSLIP_NO}, true))
            Me.columnPAID_DATE.AllowDBNull = false
            Me.columnSLIP_NO.AllowDBNull = false
            Me.columnSLIP_NO.MaxLength = 15
            Me.columnGUBUN.MaxLength = 2
            Me.columnNONGA.MaxLength = 8
            Me.columnBIGO.MaxLength = 400
            Me.columnSEQ.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewB7100Row() As B7100Row
            Return CType(Me.NewRow,B7100Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New B7100Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(B7100Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.B7100RowChangedEvent) Is Nothing) Then
                RaiseEvent B7100RowChanged(Me, New B7100RowChangeEvent(CType(e.Row,B7100Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.B7100RowChangingEvent) Is Nothing) Then
                RaiseEvent B7100RowChanging(Me, New B7100RowChangeEvent(CType(e.Row,B7100Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.B7100RowDeletedEvent) Is Nothing) Then
                RaiseEvent B7100RowDeleted(Me, New B7100RowChangeEvent(CType(e.Row,B7100Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.B7100RowDeletingEvent) Is Nothing) Then
                RaiseEvent B7100RowDeleting(Me, New B7100RowChangeEvent(CType(e.Row,B7100Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveB7100Row(ByVal row As B7100Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "B7100DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class B7011Row
        Inherits Global.System.Data.DataRow
        
        Private tableB7011 As B7011DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableB7011 = CType(Me.Table,B7011DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAID_DATE() As Date
            Get
                Return CType(Me(Me.tableB7011.PAID_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableB7011.PAID_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NONGA() As String
            Get
                Return CType(Me(Me.tableB7011.NONGAColumn),String)
            End Get
            Set
                Me(Me.tableB7011.NONGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUY_GUBUN() As String
            Get
                Return CType(Me(Me.tableB7011.BUY_GUBUNColumn),String)
            End Get
            Set
                Me(Me.tableB7011.BUY_GUBUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableB7011.QTYColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'B7011' 테이블의 'QTY' 열의 값이 DBNull입니다.", e)
                End Try
            End Get
            Set
                Me(Me.tableB7011.QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableB7011.AMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'B7011' 테이블의 'AMT' 열의 값이 DBNull입니다.", e)
                End Try
            End Get
            Set
                Me(Me.tableB7011.AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTYNull() As Boolean
            Return Me.IsNull(Me.tableB7011.QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTYNull()
            Me(Me.tableB7011.QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAMTNull() As Boolean
            Return Me.IsNull(Me.tableB7011.AMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAMTNull()
            Me(Me.tableB7011.AMTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class B7100Row
        Inherits Global.System.Data.DataRow
        
        Private tableB7100 As B7100DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableB7100 = CType(Me.Table,B7100DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAID_DATE() As Date
            Get
                Return CType(Me(Me.tableB7100.PAID_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableB7100.PAID_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SLIP_NO() As String
            Get
                Return CType(Me(Me.tableB7100.SLIP_NOColumn),String)
            End Get
            Set
                Me(Me.tableB7100.SLIP_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GUBUN() As String
            Get
                Try 
                    Return CType(Me(Me.tableB7100.GUBUNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'B7100' 테이블의 'GUBUN' 열의 값이 DBNull입니다.", e)
                End Try
            End Get
            Set
                Me(Me.tableB7100.GUBUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NONGA() As String
            Get
                Try 
                    Return CType(Me(Me.tableB7100.NONGAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'B7100' 테이블의 'NONGA' 열의 값이 DBNull입니다.", e)
                End Try
            End Get
            Set
                Me(Me.tableB7100.NONGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IP_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableB7100.IP_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'B7100' 테이블의 'IP_DATE' 열의 값이 DBNull입니다.", e)
                End Try
            End Get
            Set
                Me(Me.tableB7100.IP_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIRST_IP() As Date
            Get
                Try 
                    Return CType(Me(Me.tableB7100.FIRST_IPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'B7100' 테이블의 'FIRST_IP' 열의 값이 DBNull입니다.", e)
                End Try
            End Get
            Set
                Me(Me.tableB7100.FIRST_IPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LAST_IP() As Date
            Get
                Try 
                    Return CType(Me(Me.tableB7100.LAST_IPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'B7100' 테이블의 'LAST_IP' 열의 값이 DBNull입니다.", e)
                End Try
            End Get
            Set
                Me(Me.tableB7100.LAST_IPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IP_QTY() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableB7100.IP_QTYColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'B7100' 테이블의 'IP_QTY' 열의 값이 DBNull입니다.", e)
                End Try
            End Get
            Set
                Me(Me.tableB7100.IP_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IP_AMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableB7100.IP_AMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'B7100' 테이블의 'IP_AMT' 열의 값이 DBNull입니다.", e)
                End Try
            End Get
            Set
                Me(Me.tableB7100.IP_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OUT_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableB7100.OUT_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'B7100' 테이블의 'OUT_DATE' 열의 값이 DBNull입니다.", e)
                End Try
            End Get
            Set
                Me(Me.tableB7100.OUT_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIRST_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableB7100.FIRST_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'B7100' 테이블의 'FIRST_DATE' 열의 값이 DBNull입니다.", e)
                End Try
            End Get
            Set
                Me(Me.tableB7100.FIRST_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LAST_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableB7100.LAST_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'B7100' 테이블의 'LAST_DATE' 열의 값이 DBNull입니다.", e)
                End Try
            End Get
            Set
                Me(Me.tableB7100.LAST_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OUT_QTY() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableB7100.OUT_QTYColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'B7100' 테이블의 'OUT_QTY' 열의 값이 DBNull입니다.", e)
                End Try
            End Get
            Set
                Me(Me.tableB7100.OUT_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OUT_KG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableB7100.OUT_KGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'B7100' 테이블의 'OUT_KG' 열의 값이 DBNull입니다.", e)
                End Try
            End Get
            Set
                Me(Me.tableB7100.OUT_KGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OUT_AMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableB7100.OUT_AMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'B7100' 테이블의 'OUT_AMT' 열의 값이 DBNull입니다.", e)
                End Try
            End Get
            Set
                Me(Me.tableB7100.OUT_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YOUKSUNG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableB7100.YOUKSUNGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'B7100' 테이블의 'YOUKSUNG' 열의 값이 DBNull입니다.", e)
                End Try
            End Get
            Set
                Me(Me.tableB7100.YOUKSUNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AVG_KG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableB7100.AVG_KGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'B7100' 테이블의 'AVG_KG' 열의 값이 DBNull입니다.", e)
                End Try
            End Get
            Set
                Me(Me.tableB7100.AVG_KGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FEED_BASIC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableB7100.FEED_BASICColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'B7100' 테이블의 'FEED_BASIC' 열의 값이 DBNull입니다.", e)
                End Try
            End Get
            Set
                Me(Me.tableB7100.FEED_BASICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FEED_BASIC_RATE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableB7100.FEED_BASIC_RATEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'B7100' 테이블의 'FEED_BASIC_RATE' 열의 값이 DBNull입니다.", e)
                End Try
            End Get
            Set
                Me(Me.tableB7100.FEED_BASIC_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FEED_KG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableB7100.FEED_KGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'B7100' 테이블의 'FEED_KG' 열의 값이 DBNull입니다.", e)
                End Try
            End Get
            Set
                Me(Me.tableB7100.FEED_KGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FEED_RATE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableB7100.FEED_RATEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'B7100' 테이블의 'FEED_RATE' 열의 값이 DBNull입니다.", e)
                End Try
            End Get
            Set
                Me(Me.tableB7100.FEED_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FEED_AMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableB7100.FEED_AMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'B7100' 테이블의 'FEED_AMT' 열의 값이 DBNull입니다.", e)
                End Try
            End Get
            Set
                Me(Me.tableB7100.FEED_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JISU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableB7100.JISUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'B7100' 테이블의 'JISU' 열의 값이 DBNull입니다.", e)
                End Try
            End Get
            Set
                Me(Me.tableB7100.JISUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BIGO() As String
            Get
                Try 
                    Return CType(Me(Me.tableB7100.BIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'B7100' 테이블의 'BIGO' 열의 값이 DBNull입니다.", e)
                End Try
            End Get
            Set
                Me(Me.tableB7100.BIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIRST_FEED() As Date
            Get
                Try 
                    Return CType(Me(Me.tableB7100.FIRST_FEEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'B7100' 테이블의 'FIRST_FEED' 열의 값이 DBNull입니다.", e)
                End Try
            End Get
            Set
                Me(Me.tableB7100.FIRST_FEEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LAST_FEED() As Date
            Get
                Try 
                    Return CType(Me(Me.tableB7100.LAST_FEEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'B7100' 테이블의 'LAST_FEED' 열의 값이 DBNull입니다.", e)
                End Try
            End Get
            Set
                Me(Me.tableB7100.LAST_FEEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEQ() As String
            Get
                Try 
                    Return CType(Me(Me.tableB7100.SEQColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'B7100' 테이블의 'SEQ' 열의 값이 DBNull입니다.", e)
                End Try
            End Get
            Set
                Me(Me.tableB7100.SEQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIRST_DRUG() As Date
            Get
                Try 
                    Return CType(Me(Me.tableB7100.FIRST_DRUGColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'B7100' 테이블의 'FIRST_DRUG' 열의 값이 DBNull입니다.", e)
                End Try
            End Get
            Set
                Me(Me.tableB7100.FIRST_DRUGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LAST_DRUG() As Date
            Get
                Try 
                    Return CType(Me(Me.tableB7100.LAST_DRUGColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'B7100' 테이블의 'LAST_DRUG' 열의 값이 DBNull입니다.", e)
                End Try
            End Get
            Set
                Me(Me.tableB7100.LAST_DRUGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGUBUNNull() As Boolean
            Return Me.IsNull(Me.tableB7100.GUBUNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGUBUNNull()
            Me(Me.tableB7100.GUBUNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNONGANull() As Boolean
            Return Me.IsNull(Me.tableB7100.NONGAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNONGANull()
            Me(Me.tableB7100.NONGAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIP_DATENull() As Boolean
            Return Me.IsNull(Me.tableB7100.IP_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIP_DATENull()
            Me(Me.tableB7100.IP_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFIRST_IPNull() As Boolean
            Return Me.IsNull(Me.tableB7100.FIRST_IPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFIRST_IPNull()
            Me(Me.tableB7100.FIRST_IPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLAST_IPNull() As Boolean
            Return Me.IsNull(Me.tableB7100.LAST_IPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLAST_IPNull()
            Me(Me.tableB7100.LAST_IPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIP_QTYNull() As Boolean
            Return Me.IsNull(Me.tableB7100.IP_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIP_QTYNull()
            Me(Me.tableB7100.IP_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIP_AMTNull() As Boolean
            Return Me.IsNull(Me.tableB7100.IP_AMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIP_AMTNull()
            Me(Me.tableB7100.IP_AMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOUT_DATENull() As Boolean
            Return Me.IsNull(Me.tableB7100.OUT_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOUT_DATENull()
            Me(Me.tableB7100.OUT_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFIRST_DATENull() As Boolean
            Return Me.IsNull(Me.tableB7100.FIRST_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFIRST_DATENull()
            Me(Me.tableB7100.FIRST_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLAST_DATENull() As Boolean
            Return Me.IsNull(Me.tableB7100.LAST_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLAST_DATENull()
            Me(Me.tableB7100.LAST_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOUT_QTYNull() As Boolean
            Return Me.IsNull(Me.tableB7100.OUT_QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOUT_QTYNull()
            Me(Me.tableB7100.OUT_QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOUT_KGNull() As Boolean
            Return Me.IsNull(Me.tableB7100.OUT_KGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOUT_KGNull()
            Me(Me.tableB7100.OUT_KGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOUT_AMTNull() As Boolean
            Return Me.IsNull(Me.tableB7100.OUT_AMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOUT_AMTNull()
            Me(Me.tableB7100.OUT_AMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYOUKSUNGNull() As Boolean
            Return Me.IsNull(Me.tableB7100.YOUKSUNGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYOUKSUNGNull()
            Me(Me.tableB7100.YOUKSUNGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAVG_KGNull() As Boolean
            Return Me.IsNull(Me.tableB7100.AVG_KGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAVG_KGNull()
            Me(Me.tableB7100.AVG_KGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFEED_BASICNull() As Boolean
            Return Me.IsNull(Me.tableB7100.FEED_BASICColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFEED_BASICNull()
            Me(Me.tableB7100.FEED_BASICColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFEED_BASIC_RATENull() As Boolean
            Return Me.IsNull(Me.tableB7100.FEED_BASIC_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFEED_BASIC_RATENull()
            Me(Me.tableB7100.FEED_BASIC_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFEED_KGNull() As Boolean
            Return Me.IsNull(Me.tableB7100.FEED_KGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFEED_KGNull()
            Me(Me.tableB7100.FEED_KGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFEED_RATENull() As Boolean
            Return Me.IsNull(Me.tableB7100.FEED_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFEED_RATENull()
            Me(Me.tableB7100.FEED_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFEED_AMTNull() As Boolean
            Return Me.IsNull(Me.tableB7100.FEED_AMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFEED_AMTNull()
            Me(Me.tableB7100.FEED_AMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJISUNull() As Boolean
            Return Me.IsNull(Me.tableB7100.JISUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJISUNull()
            Me(Me.tableB7100.JISUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBIGONull() As Boolean
            Return Me.IsNull(Me.tableB7100.BIGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBIGONull()
            Me(Me.tableB7100.BIGOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFIRST_FEEDNull() As Boolean
            Return Me.IsNull(Me.tableB7100.FIRST_FEEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFIRST_FEEDNull()
            Me(Me.tableB7100.FIRST_FEEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLAST_FEEDNull() As Boolean
            Return Me.IsNull(Me.tableB7100.LAST_FEEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLAST_FEEDNull()
            Me(Me.tableB7100.LAST_FEEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEQNull() As Boolean
            Return Me.IsNull(Me.tableB7100.SEQColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEQNull()
            Me(Me.tableB7100.SEQColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFIRST_DRUGNull() As Boolean
            Return Me.IsNull(Me.tableB7100.FIRST_DRUGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFIRST_DRUGNull()
            Me(Me.tableB7100.FIRST_DRUGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLAST_DRUGNull() As Boolean
            Return Me.IsNull(Me.tableB7100.LAST_DRUGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLAST_DRUGNull()
            Me(Me.tableB7100.LAST_DRUGColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class B7011RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As B7011Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As B7011Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As B7011Row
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
    Public Class B7100RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As B7100Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As B7100Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As B7100Row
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
