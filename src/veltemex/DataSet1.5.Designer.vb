Option Strict Off
Option Explicit On

Namespace veltemex
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArtikelDataTable
        Inherits Global.System.Data.TypedTableBase(Of ArtikelRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet1 = New DataSet1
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
            attribute2.FixedValue = "ArtikelDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class ZahlungDataTable
        Inherits Global.System.Data.TypedTableBase(Of ZahlungRow)
        
        Private columnMahnsperre_text As Global.System.Data.DataColumn
        
        Private columnLiefersperre_text As Global.System.Data.DataColumn
        
        Private columnKreditlimit_text As Global.System.Data.DataColumn
        
        Private columnAuftragssperre_text As Global.System.Data.DataColumn
        
        Private columnFakturasperre_text As Global.System.Data.DataColumn
        
        Private columnZahlungsbedingungen_text As Global.System.Data.DataColumn
        
        Private columnMahnsperre As Global.System.Data.DataColumn
        
        Private columnLiefersperre As Global.System.Data.DataColumn
        
        Private columnKreditlimit As Global.System.Data.DataColumn
        
        Private columnAuftragssperre As Global.System.Data.DataColumn
        
        Private columnFakturasperre As Global.System.Data.DataColumn
        
        Private columnZahlungsbedingungen As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Zahlung"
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
        Public ReadOnly Property Mahnsperre_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMahnsperre_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Liefersperre_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLiefersperre_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kreditlimit_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKreditlimit_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Auftragssperre_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuftragssperre_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fakturasperre_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFakturasperre_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Zahlungsbedingungen_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZahlungsbedingungen_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MahnsperreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMahnsperre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LiefersperreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLiefersperre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KreditlimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKreditlimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AuftragssperreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuftragssperre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FakturasperreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFakturasperre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZahlungsbedingungenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZahlungsbedingungen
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ZahlungRow
            Get
                Return CType(Me.Rows(index),ZahlungRow)
            End Get
        End Property
        
        Public Event ZahlungRowChanging As ZahlungRowChangeEventHandler
        
        Public Event ZahlungRowChanged As ZahlungRowChangeEventHandler
        
        Public Event ZahlungRowDeleting As ZahlungRowChangeEventHandler
        
        Public Event ZahlungRowDeleted As ZahlungRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddZahlungRow(ByVal row As ZahlungRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddZahlungRow( _
                    ByVal Mahnsperre_text As String,  _
                    ByVal Liefersperre_text As String,  _
                    ByVal Kreditlimit_text As String,  _
                    ByVal Auftragssperre_text As String,  _
                    ByVal Fakturasperre_text As String,  _
                    ByVal Zahlungsbedingungen_text As String,  _
                    ByVal Mahnsperre As String,  _
                    ByVal Liefersperre As String,  _
                    ByVal Kreditlimit As Decimal,  _
                    ByVal Auftragssperre As String,  _
                    ByVal Fakturasperre As String,  _
                    ByVal Zahlungsbedingungen As String) As ZahlungRow
            Dim rowZahlungRow As ZahlungRow = CType(Me.NewRow,ZahlungRow)
            Dim columnValuesArray() As Object = New Object() {Mahnsperre_text, Liefersperre_text, Kreditlimit_text, Auftragssperre_text, Fakturasperre_text, Zahlungsbedingungen_text, Mahnsperre, Liefersperre, Kreditlimit, Auftragssperre, Fakturasperre, Zahlungsbedingungen}
            rowZahlungRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowZahlungRow)
            Return rowZahlungRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ZahlungDataTable = CType(MyBase.Clone,ZahlungDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ZahlungDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMahnsperre_text = MyBase.Columns("Mahnsperre_text")
            Me.columnLiefersperre_text = MyBase.Columns("Liefersperre_text")
            Me.columnKreditlimit_text = MyBase.Columns("Kreditlimit_text")
            Me.columnAuftragssperre_text = MyBase.Columns("Auftragssperre_text")
            Me.columnFakturasperre_text = MyBase.Columns("Fakturasperre_text")
            Me.columnZahlungsbedingungen_text = MyBase.Columns("Zahlungsbedingungen_text")
            Me.columnMahnsperre = MyBase.Columns("Mahnsperre")
            Me.columnLiefersperre = MyBase.Columns("Liefersperre")
            Me.columnKreditlimit = MyBase.Columns("Kreditlimit")
            Me.columnAuftragssperre = MyBase.Columns("Auftragssperre")
            Me.columnFakturasperre = MyBase.Columns("Fakturasperre")
            Me.columnZahlungsbedingungen = MyBase.Columns("Zahlungsbedingungen")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMahnsperre_text = New Global.System.Data.DataColumn("Mahnsperre_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMahnsperre_text)
            Me.columnLiefersperre_text = New Global.System.Data.DataColumn("Liefersperre_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLiefersperre_text)
            Me.columnKreditlimit_text = New Global.System.Data.DataColumn("Kreditlimit_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKreditlimit_text)
            Me.columnAuftragssperre_text = New Global.System.Data.DataColumn("Auftragssperre_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuftragssperre_text)
            Me.columnFakturasperre_text = New Global.System.Data.DataColumn("Fakturasperre_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakturasperre_text)
            Me.columnZahlungsbedingungen_text = New Global.System.Data.DataColumn("Zahlungsbedingungen_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZahlungsbedingungen_text)
            Me.columnMahnsperre = New Global.System.Data.DataColumn("Mahnsperre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMahnsperre)
            Me.columnLiefersperre = New Global.System.Data.DataColumn("Liefersperre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLiefersperre)
            Me.columnKreditlimit = New Global.System.Data.DataColumn("Kreditlimit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKreditlimit)
            Me.columnAuftragssperre = New Global.System.Data.DataColumn("Auftragssperre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuftragssperre)
            Me.columnFakturasperre = New Global.System.Data.DataColumn("Fakturasperre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakturasperre)
            Me.columnZahlungsbedingungen = New Global.System.Data.DataColumn("Zahlungsbedingungen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZahlungsbedingungen)
            Me.columnMahnsperre_text.Caption = "Mahnsperre"
            Me.columnLiefersperre_text.Caption = "Liefersperre"
            Me.columnKreditlimit_text.Caption = "Kreditlimit"
            Me.columnAuftragssperre_text.Caption = "Auftragssperre"
            Me.columnFakturasperre_text.Caption = "Fakturasperre"
            Me.columnZahlungsbedingungen_text.Caption = "Zahlungsbedingungen"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewZahlungRow() As ZahlungRow
            Return CType(Me.NewRow,ZahlungRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ZahlungRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ZahlungRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ZahlungRowChangedEvent) Is Nothing) Then
               RaiseEvent ZahlungRowChanged(Me, New ZahlungRowChangeEvent(CType(e.Row,ZahlungRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ZahlungRowChangingEvent) Is Nothing) Then
               RaiseEvent ZahlungRowChanging(Me, New ZahlungRowChangeEvent(CType(e.Row,ZahlungRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ZahlungRowDeletedEvent) Is Nothing) Then
               RaiseEvent ZahlungRowDeleted(Me, New ZahlungRowChangeEvent(CType(e.Row,ZahlungRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ZahlungRowDeletingEvent) Is Nothing) Then
               RaiseEvent ZahlungRowDeleting(Me, New ZahlungRowChangeEvent(CType(e.Row,ZahlungRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveZahlungRow(ByVal row As ZahlungRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet1 = New DataSet1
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
            attribute2.FixedValue = "ZahlungDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class AnsprechpartnerDataTable
        Inherits Global.System.Data.TypedTableBase(Of AnsprechpartnerRow)
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnFunktion As Global.System.Data.DataColumn
        
        Private columnTelefon As Global.System.Data.DataColumn
        
        Private _columnE_Mail As Global.System.Data.DataColumn
        
        Private columnName_text As Global.System.Data.DataColumn
        
        Private columnFunktion_text As Global.System.Data.DataColumn
        
        Private columnTelefon_text As Global.System.Data.DataColumn
        
        Private columnAnsprechpartner_text As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Ansprechpartner"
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
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FunktionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFunktion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _E_MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnE_Mail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Name_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Funktion_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFunktion_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Telefon_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ansprechpartner_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnsprechpartner_text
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AnsprechpartnerRow
            Get
                Return CType(Me.Rows(index),AnsprechpartnerRow)
            End Get
        End Property
        
        Public Event AnsprechpartnerRowChanging As AnsprechpartnerRowChangeEventHandler
        
        Public Event AnsprechpartnerRowChanged As AnsprechpartnerRowChangeEventHandler
        
        Public Event AnsprechpartnerRowDeleting As AnsprechpartnerRowChangeEventHandler
        
        Public Event AnsprechpartnerRowDeleted As AnsprechpartnerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAnsprechpartnerRow(ByVal row As AnsprechpartnerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAnsprechpartnerRow( _
                    ByVal Name As String,  _
                    ByVal Funktion As String,  _
                    ByVal Telefon As String,  _
                    ByVal _E_Mail As String,  _
                    ByVal Name_text As String,  _
                    ByVal Funktion_text As String,  _
                    ByVal Telefon_text As String,  _
                    ByVal Ansprechpartner_text As String) As AnsprechpartnerRow
            Dim rowAnsprechpartnerRow As AnsprechpartnerRow = CType(Me.NewRow,AnsprechpartnerRow)
            Dim columnValuesArray() As Object = New Object() {Name, Funktion, Telefon, _E_Mail, Name_text, Funktion_text, Telefon_text, Ansprechpartner_text}
            rowAnsprechpartnerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAnsprechpartnerRow)
            Return rowAnsprechpartnerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AnsprechpartnerDataTable = CType(MyBase.Clone,AnsprechpartnerDataTable)
            cln.InitVars
            Return cln
        End Function
        
    End Class
    
End Class
End Namespace
