Option Strict Off
Option Explicit On

Namespace veltemex
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class saldenDataTable
        Inherits Global.System.Data.TypedTableBase(Of saldenRow)
        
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
            attribute2.FixedValue = "saldenDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AufträgeDataTable
        Inherits Global.System.Data.TypedTableBase(Of AufträgeRow)
        
        Private columnAuftrag_text As Global.System.Data.DataColumn
        
        Private columnArt_text As Global.System.Data.DataColumn
        
        Private columnStatus_text As Global.System.Data.DataColumn
        
        Private columnBestellnummer_text As Global.System.Data.DataColumn
        
        Private columnErfasser_text As Global.System.Data.DataColumn
        
        Private columnerfasstam_text As Global.System.Data.DataColumn
        
        Private columnNettowert_text As Global.System.Data.DataColumn
        
        Private columnAuftrag As Global.System.Data.DataColumn
        
        Private columnArt As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnBestellnummer As Global.System.Data.DataColumn
        
        Private columnErfasser As Global.System.Data.DataColumn
        
        Private columnerfasstam As Global.System.Data.DataColumn
        
        Private columnNettowert As Global.System.Data.DataColumn
        
        Private columnAufträge_text As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Aufträge"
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
        Public ReadOnly Property Auftrag_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuftrag_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Art_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArt_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bestellnummer_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBestellnummer_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Erfasser_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErfasser_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property erfasstam_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnerfasstam_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nettowert_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNettowert_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AuftragColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuftrag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BestellnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBestellnummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ErfasserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErfasser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property erfasstamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnerfasstam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NettowertColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNettowert
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Aufträge_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAufträge_text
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AufträgeRow
            Get
                Return CType(Me.Rows(index),AufträgeRow)
            End Get
        End Property
        
        Public Event AufträgeRowChanging As AufträgeRowChangeEventHandler
        
        Public Event AufträgeRowChanged As AufträgeRowChangeEventHandler
        
        Public Event AufträgeRowDeleting As AufträgeRowChangeEventHandler
        
        Public Event AufträgeRowDeleted As AufträgeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAufträgeRow(ByVal row As AufträgeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAufträgeRow( _
                    ByVal Auftrag_text As String,  _
                    ByVal Art_text As String,  _
                    ByVal Status_text As String,  _
                    ByVal Bestellnummer_text As String,  _
                    ByVal Erfasser_text As String,  _
                    ByVal erfasstam_text As String,  _
                    ByVal Nettowert_text As String,  _
                    ByVal Auftrag As String,  _
                    ByVal Art As String,  _
                    ByVal Status As String,  _
                    ByVal Bestellnummer As String,  _
                    ByVal Erfasser As String,  _
                    ByVal erfasstam As String,  _
                    ByVal Nettowert As Decimal,  _
                    ByVal Aufträge_text As String) As AufträgeRow
            Dim rowAufträgeRow As AufträgeRow = CType(Me.NewRow,AufträgeRow)
            Dim columnValuesArray() As Object = New Object() {Auftrag_text, Art_text, Status_text, Bestellnummer_text, Erfasser_text, erfasstam_text, Nettowert_text, Auftrag, Art, Status, Bestellnummer, Erfasser, erfasstam, Nettowert, Aufträge_text}
            rowAufträgeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAufträgeRow)
            Return rowAufträgeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AufträgeDataTable = CType(MyBase.Clone,AufträgeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AufträgeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAuftrag_text = MyBase.Columns("Auftrag_text")
            Me.columnArt_text = MyBase.Columns("Art_text")
            Me.columnStatus_text = MyBase.Columns("Status_text")
            Me.columnBestellnummer_text = MyBase.Columns("Bestellnummer_text")
            Me.columnErfasser_text = MyBase.Columns("Erfasser_text")
            Me.columnerfasstam_text = MyBase.Columns("erfasstam_text")
            Me.columnNettowert_text = MyBase.Columns("Nettowert_text")
            Me.columnAuftrag = MyBase.Columns("Auftrag")
            Me.columnArt = MyBase.Columns("Art")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnBestellnummer = MyBase.Columns("Bestellnummer")
            Me.columnErfasser = MyBase.Columns("Erfasser")
            Me.columnerfasstam = MyBase.Columns("erfasstam")
            Me.columnNettowert = MyBase.Columns("Nettowert")
            Me.columnAufträge_text = MyBase.Columns("Aufträge_text")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAuftrag_text = New Global.System.Data.DataColumn("Auftrag_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuftrag_text)
            Me.columnArt_text = New Global.System.Data.DataColumn("Art_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArt_text)
            Me.columnStatus_text = New Global.System.Data.DataColumn("Status_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus_text)
            Me.columnBestellnummer_text = New Global.System.Data.DataColumn("Bestellnummer_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBestellnummer_text)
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
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnBestellnummer = New Global.System.Data.DataColumn("Bestellnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBestellnummer)
            Me.columnErfasser = New Global.System.Data.DataColumn("Erfasser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErfasser)
            Me.columnerfasstam = New Global.System.Data.DataColumn("erfasstam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnerfasstam)
            Me.columnNettowert = New Global.System.Data.DataColumn("Nettowert", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettowert)
            Me.columnAufträge_text = New Global.System.Data.DataColumn("Aufträge_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAufträge_text)
            Me.columnAuftrag_text.Caption = "Auftrag"
            Me.columnArt_text.Caption = "Art"
            Me.columnStatus_text.Caption = "Status"
            Me.columnBestellnummer_text.Caption = "Bestellnummer"
            Me.columnErfasser_text.Caption = "Erfasser"
            Me.columnerfasstam_text.Caption = "erfasstam"
            Me.columnNettowert_text.Caption = "Nettowert"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAufträgeRow() As AufträgeRow
            Return CType(Me.NewRow,AufträgeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AufträgeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AufträgeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AufträgeRowChangedEvent) Is Nothing) Then
                RaiseEvent AufträgeRowChanged(Me, New AufträgeRowChangeEvent(CType(e.Row,AufträgeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AufträgeRowChangingEvent) Is Nothing) Then
                RaiseEvent AufträgeRowChanging(Me, New AufträgeRowChangeEvent(CType(e.Row,AufträgeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AufträgeRowDeletedEvent) Is Nothing) Then
                RaiseEvent AufträgeRowDeleted(Me, New AufträgeRowChangeEvent(CType(e.Row,AufträgeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AufträgeRowDeletingEvent) Is Nothing) Then
                RaiseEvent AufträgeRowDeleting(Me, New AufträgeRowChangeEvent(CType(e.Row,AufträgeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAufträgeRow(ByVal row As AufträgeRow)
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
            attribute2.FixedValue = "AufträgeDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AngeboteDataTable
        Inherits Global.System.Data.TypedTableBase(Of AngeboteRow)
        
        Private columnAngebot_text As Global.System.Data.DataColumn
        
        Private columnArt_text As Global.System.Data.DataColumn
        
        Private columnIhrZeichen_text As Global.System.Data.DataColumn
        
        Private columngueltig_von_text As Global.System.Data.DataColumn
        
        Private columngueltig_bis_text As Global.System.Data.DataColumn
        
        Private columnErfasser_text As Global.System.Data.DataColumn
        
        Private columnerfasstam_text As Global.System.Data.DataColumn
        
        Private columnNettowert_text As Global.System.Data.DataColumn
        
        Private columnAuftrag As Global.System.Data.DataColumn
        
        Private columnArt As Global.System.Data.DataColumn
        
        Private columnIhrZeichen As Global.System.Data.DataColumn
        
        Private columngueltig_von As Global.System.Data.DataColumn
        
        Private columngueltig_bis As Global.System.Data.DataColumn
        
        Private columnErfasser As Global.System.Data.DataColumn
        
        Private columnerfasstam As Global.System.Data.DataColumn
        
        Private columnNettowert As Global.System.Data.DataColumn
        
        Private columnAngebote_text As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Angebote"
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
        Public ReadOnly Property Angebot_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAngebot_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Art_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArt_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IhrZeichen_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIhrZeichen_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gueltig_von_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngueltig_von_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gueltig_bis_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngueltig_bis_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Erfasser_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErfasser_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property erfasstam_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnerfasstam_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nettowert_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNettowert_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AuftragColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuftrag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IhrZeichenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIhrZeichen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gueltig_vonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngueltig_von
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gueltig_bisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngueltig_bis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ErfasserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErfasser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property erfasstamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnerfasstam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NettowertColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNettowert
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Angebote_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAngebote_text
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AngeboteRow
            Get
                Return CType(Me.Rows(index),AngeboteRow)
            End Get
        End Property
        
        Public Event AngeboteRowChanging As AngeboteRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
