Namespace veltemex
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnsprechpartnerDataTable
        Inherits Global.System.Data.TypedTableBase(Of AnsprechpartnerRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AnsprechpartnerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnName = MyBase.Columns("Name")
            Me.columnFunktion = MyBase.Columns("Funktion")
            Me.columnTelefon = MyBase.Columns("Telefon")
            Me._columnE_Mail = MyBase.Columns("E-Mail")
            Me.columnName_text = MyBase.Columns("Name_text")
            Me.columnFunktion_text = MyBase.Columns("Funktion_text")
            Me.columnTelefon_text = MyBase.Columns("Telefon_text")
            Me.columnAnsprechpartner_text = MyBase.Columns("Ansprechpartner_text")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnFunktion = New Global.System.Data.DataColumn("Funktion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFunktion)
            Me.columnTelefon = New Global.System.Data.DataColumn("Telefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon)
            Me._columnE_Mail = New Global.System.Data.DataColumn("E-Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnE_Mail.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnE_Mail")
            Me._columnE_Mail.ExtendedProperties.Add("Generator_UserColumnName", "E-Mail")
            MyBase.Columns.Add(Me._columnE_Mail)
            Me.columnName_text = New Global.System.Data.DataColumn("Name_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName_text)
            Me.columnFunktion_text = New Global.System.Data.DataColumn("Funktion_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFunktion_text)
            Me.columnTelefon_text = New Global.System.Data.DataColumn("Telefon_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon_text)
            Me.columnAnsprechpartner_text = New Global.System.Data.DataColumn("Ansprechpartner_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnsprechpartner_text)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAnsprechpartnerRow() As AnsprechpartnerRow
            Return CType(Me.NewRow,AnsprechpartnerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AnsprechpartnerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AnsprechpartnerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AnsprechpartnerRowChangedEvent) Is Nothing) Then
                RaiseEvent AnsprechpartnerRowChanged(Me, New AnsprechpartnerRowChangeEvent(CType(e.Row,AnsprechpartnerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AnsprechpartnerRowChangingEvent) Is Nothing) Then
                RaiseEvent AnsprechpartnerRowChanging(Me, New AnsprechpartnerRowChangeEvent(CType(e.Row,AnsprechpartnerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AnsprechpartnerRowDeletedEvent) Is Nothing) Then
                RaiseEvent AnsprechpartnerRowDeleted(Me, New AnsprechpartnerRowChangeEvent(CType(e.Row,AnsprechpartnerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AnsprechpartnerRowDeletingEvent) Is Nothing) Then
                RaiseEvent AnsprechpartnerRowDeleting(Me, New AnsprechpartnerRowChangeEvent(CType(e.Row,AnsprechpartnerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAnsprechpartnerRow(ByVal row As AnsprechpartnerRow)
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
            attribute2.FixedValue = "AnsprechpartnerDataTable"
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
    Partial Public Class Umsatz_MaterialDataTable
        Inherits Global.System.Data.TypedTableBase(Of Umsatz_MaterialRow)
        
        Private columnUmsatz_pro_Materialart_text As Global.System.Data.DataColumn
        
        Private columnkondmtext As Global.System.Data.DataColumn
        
        Private columnumnetwr0 As Global.System.Data.DataColumn
        
        Private columnumnetwr1 As Global.System.Data.DataColumn
        
        Private columnumnetwr2 As Global.System.Data.DataColumn
        
        Private columnumnetwr3 As Global.System.Data.DataColumn
        
        Private columnumnetwr4 As Global.System.Data.DataColumn
        
        Private columnumnetwr5 As Global.System.Data.DataColumn
        
        Private columnumnetwr6 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Umsatz_Material"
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
        Public ReadOnly Property Umsatz_pro_Materialart_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUmsatz_pro_Materialart_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property kondmtextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkondmtext
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property umnetwr0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnumnetwr0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property umnetwr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnumnetwr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property umnetwr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnumnetwr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property umnetwr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnumnetwr3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property umnetwr4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnumnetwr4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property umnetwr5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnumnetwr5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property umnetwr6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnumnetwr6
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Umsatz_MaterialRow
            Get
                Return CType(Me.Rows(index),Umsatz_MaterialRow)
            End Get
        End Property
        
        Public Event Umsatz_MaterialRowChanging As Umsatz_MaterialRowChangeEventHandler
        
        Public Event Umsatz_MaterialRowChanged As Umsatz_MaterialRowChangeEventHandler
        
        Public Event Umsatz_MaterialRowDeleting As Umsatz_MaterialRowChangeEventHandler
        
        Public Event Umsatz_MaterialRowDeleted As Umsatz_MaterialRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddUmsatz_MaterialRow(ByVal row As Umsatz_MaterialRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddUmsatz_MaterialRow( _
                    ByVal Umsatz_pro_Materialart_text As String,  _
                    ByVal kondmtext As String,  _
                    ByVal umnetwr0 As Decimal,  _
                    ByVal umnetwr1 As Decimal,  _
                    ByVal umnetwr2 As Decimal,  _
                    ByVal umnetwr3 As Decimal,  _
                    ByVal umnetwr4 As Decimal,  _
                    ByVal umnetwr5 As Decimal,  _
                    ByVal umnetwr6 As Decimal) As Umsatz_MaterialRow
            Dim rowUmsatz_MaterialRow As Umsatz_MaterialRow = CType(Me.NewRow,Umsatz_MaterialRow)
            Dim columnValuesArray() As Object = New Object() {Umsatz_pro_Materialart_text, kondmtext, umnetwr0, umnetwr1, umnetwr2, umnetwr3, umnetwr4, umnetwr5, umnetwr6}
            rowUmsatz_MaterialRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUmsatz_MaterialRow)
            Return rowUmsatz_MaterialRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Umsatz_MaterialDataTable = CType(MyBase.Clone,Umsatz_MaterialDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Umsatz_MaterialDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnUmsatz_pro_Materialart_text = MyBase.Columns("Umsatz_pro_Materialart_text")
            Me.columnkondmtext = MyBase.Columns("kondmtext")
            Me.columnumnetwr0 = MyBase.Columns("umnetwr0")
            Me.columnumnetwr1 = MyBase.Columns("umnetwr1")
            Me.columnumnetwr2 = MyBase.Columns("umnetwr2")
            Me.columnumnetwr3 = MyBase.Columns("umnetwr3")
            Me.columnumnetwr4 = MyBase.Columns("umnetwr4")
            Me.columnumnetwr5 = MyBase.Columns("umnetwr5")
            Me.columnumnetwr6 = MyBase.Columns("umnetwr6")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnUmsatz_pro_Materialart_text = New Global.System.Data.DataColumn("Umsatz_pro_Materialart_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUmsatz_pro_Materialart_text)
            Me.columnkondmtext = New Global.System.Data.DataColumn("kondmtext", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkondmtext)
            Me.columnumnetwr0 = New Global.System.Data.DataColumn("umnetwr0", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnumnetwr0)
            Me.columnumnetwr1 = New Global.System.Data.DataColumn("umnetwr1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnumnetwr1)
            Me.columnumnetwr2 = New Global.System.Data.DataColumn("umnetwr2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnumnetwr2)
            Me.columnumnetwr3 = New Global.System.Data.DataColumn("umnetwr3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnumnetwr3)
            Me.columnumnetwr4 = New Global.System.Data.DataColumn("umnetwr4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnumnetwr4)
            Me.columnumnetwr5 = New Global.System.Data.DataColumn("umnetwr5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnumnetwr5)
            Me.columnumnetwr6 = New Global.System.Data.DataColumn("umnetwr6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnumnetwr6)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewUmsatz_MaterialRow() As Umsatz_MaterialRow
            Return CType(Me.NewRow,Umsatz_MaterialRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Umsatz_MaterialRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Umsatz_MaterialRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Umsatz_MaterialRowChangedEvent) Is Nothing) Then
                RaiseEvent Umsatz_MaterialRowChanged(Me, New Umsatz_MaterialRowChangeEvent(CType(e.Row,Umsatz_MaterialRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Umsatz_MaterialRowChangingEvent) Is Nothing) Then
                RaiseEvent Umsatz_MaterialRowChanging(Me, New Umsatz_MaterialRowChangeEvent(CType(e.Row,Umsatz_MaterialRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Umsatz_MaterialRowDeletedEvent) Is Nothing) Then
                RaiseEvent Umsatz_MaterialRowDeleted(Me, New Umsatz_MaterialRowChangeEvent(CType(e.Row,Umsatz_MaterialRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Umsatz_MaterialRowDeletingEvent) Is Nothing) Then
                RaiseEvent Umsatz_MaterialRowDeleting(Me, New Umsatz_MaterialRowChangeEvent(CType(e.Row,Umsatz_MaterialRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveUmsatz_MaterialRow(ByVal row As Umsatz_MaterialRow)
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
            attribute2.FixedValue = "Umsatz_MaterialDataTable"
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
    Partial Public Class Umsatz_BestellartDataTable
        Inherits Global.System.Data.TypedTableBase(Of Umsatz_BestellartRow)
        
        Private columnUmsatz_pro_Bestellart_text As Global.System.Data.DataColumn
        
        Private columnLetzter_Auftrag_text As Global.System.Data.DataColumn
        
        Private columnin_Tausend_text As Global.System.Data.DataColumn
        
        Private columnDatum_text As Global.System.Data.DataColumn
        
        Private columnArt_text As Global.System.Data.DataColumn
        
        Private columnAufNr_text As Global.System.Data.DataColumn
        
        Private columnAufträge_text As Global.System.Data.DataColumn
        
        Private columnUmsatz_text As Global.System.Data.DataColumn
        
        Private columnJahr1_text As Global.System.Data.DataColumn
        
        Private columnJahr2_text As Global.System.Data.DataColumn
        
        Private columnanzau1 As Global.System.Data.DataColumn
        
        Private columnumnetwr1 As Global.System.Data.DataColumn
        
        Private columnumnetw0 As Global.System.Data.DataColumn
        
        Private columnanzau0 As Global.System.Data.DataColumn
        
        Private columnerdat As Global.System.Data.DataColumn
        
        Private columnzz_le_bel As Global.System.Data.DataColumn
        
        Private columnauart As Global.System.Data.DataColumn
        
        Private columnbsarktext As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Umsatz_Bestellart"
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
        Public ReadOnly Property Umsatz_pro_Bestellart_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUmsatz_pro_Bestellart_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Letzter_Auftrag_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLetzter_Auftrag_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property in_Tausend_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnin_Tausend_text
            End Get
        End Property
        
        Public Event Umsatz_BestellartRowChanging As Umsatz_BestellartRowChangeEventHandler
        
        Public Event Umsatz_BestellartRowChanged As Umsatz_BestellartRowChangeEventHandler
        
        Public Event Umsatz_BestellartRowDeleting As Umsatz_BestellartRowChangeEventHandler
        
        Public Event Umsatz_BestellartRowDeleted As Umsatz_BestellartRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
