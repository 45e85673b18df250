Namespace veltemex
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReportDataTable
        Inherits Global.System.Data.TypedTableBase(Of ReportRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncompany_small = MyBase.Columns("company_small")
            Me.columncompany_normal = MyBase.Columns("company_normal")
            Me.columncustomer_kunnr = MyBase.Columns("customer_kunnr")
            Me.columncustomer_name = MyBase.Columns("customer_name")
            Me.columncustomer_adress_detail = MyBase.Columns("customer_adress_detail")
            Me.columncustomer_adress_head = MyBase.Columns("customer_adress_head")
            Me.columncontacts = MyBase.Columns("contacts")
            Me.columnbranch = MyBase.Columns("branch")
            Me.columnconditions = MyBase.Columns("conditions")
            Me.columnVerkaufsbüro = MyBase.Columns("Verkaufsbüro")
            Me.columnAbcklasse = MyBase.Columns("Abcklasse")
            Me.columnSeite_text = MyBase.Columns("Seite_text")
            Me.columnvon_text = MyBase.Columns("von_text")
            Me.columnBranche_text = MyBase.Columns("Branche_text")
            Me.columnVerkaufsbüro_text = MyBase.Columns("Verkaufsbüro_text")
            Me.columnABC_Klasse_text = MyBase.Columns("ABC_Klasse_text")
            Me.columnDebitor_text = MyBase.Columns("Debitor_text")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncompany_small = New Global.System.Data.DataColumn("company_small", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompany_small)
            Me.columncompany_normal = New Global.System.Data.DataColumn("company_normal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompany_normal)
            Me.columncustomer_kunnr = New Global.System.Data.DataColumn("customer_kunnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncustomer_kunnr)
            Me.columncustomer_name = New Global.System.Data.DataColumn("customer_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncustomer_name)
            Me.columncustomer_adress_detail = New Global.System.Data.DataColumn("customer_adress_detail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncustomer_adress_detail)
            Me.columncustomer_adress_head = New Global.System.Data.DataColumn("customer_adress_head", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncustomer_adress_head)
            Me.columncontacts = New Global.System.Data.DataColumn("contacts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontacts)
            Me.columnbranch = New Global.System.Data.DataColumn("branch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbranch)
            Me.columnconditions = New Global.System.Data.DataColumn("conditions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconditions)
            Me.columnVerkaufsbüro = New Global.System.Data.DataColumn("Verkaufsbüro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerkaufsbüro)
            Me.columnAbcklasse = New Global.System.Data.DataColumn("Abcklasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbcklasse)
            Me.columnSeite_text = New Global.System.Data.DataColumn("Seite_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeite_text)
            Me.columnvon_text = New Global.System.Data.DataColumn("von_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvon_text)
            Me.columnBranche_text = New Global.System.Data.DataColumn("Branche_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranche_text)
            Me.columnVerkaufsbüro_text = New Global.System.Data.DataColumn("Verkaufsbüro_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerkaufsbüro_text)
            Me.columnABC_Klasse_text = New Global.System.Data.DataColumn("ABC_Klasse_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnABC_Klasse_text)
            Me.columnDebitor_text = New Global.System.Data.DataColumn("Debitor_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebitor_text)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewReportRow() As ReportRow
            Return CType(Me.NewRow,ReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ReportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ReportRowChangedEvent) Is Nothing) Then
                RaiseEvent ReportRowChanged(Me, New ReportRowChangeEvent(CType(e.Row,ReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ReportRowChangingEvent) Is Nothing) Then
                RaiseEvent ReportRowChanging(Me, New ReportRowChangeEvent(CType(e.Row,ReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ReportRowDeletedEvent) Is Nothing) Then
                RaiseEvent ReportRowDeleted(Me, New ReportRowChangeEvent(CType(e.Row,ReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ReportRowDeletingEvent) Is Nothing) Then
                RaiseEvent ReportRowDeleting(Me, New ReportRowChangeEvent(CType(e.Row,ReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveReportRow(ByVal row As ReportRow)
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
            attribute2.FixedValue = "ReportDataTable"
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
    Partial Public Class saldenDataTable
        Inherits Global.System.Data.TypedTableBase(Of saldenRow)
        
        Private columnJahr As Global.System.Data.DataColumn
        
        Private columnUmsatz As Global.System.Data.DataColumn
        
        Private columnKumSaldo As Global.System.Data.DataColumn
        
        Private columnSoll As Global.System.Data.DataColumn
        
        Private columnHaben As Global.System.Data.DataColumn
        
        Private columnSkonto As Global.System.Data.DataColumn
        
        Private columnAbzug As Global.System.Data.DataColumn
        
        Private columnZinsen As Global.System.Data.DataColumn
        
        Private columnJahr_text As Global.System.Data.DataColumn
        
        Private columnUmsatz_text As Global.System.Data.DataColumn
        
        Private columnKumSaldo_text As Global.System.Data.DataColumn
        
        Private columnSoll_text As Global.System.Data.DataColumn
        
        Private columnHaben_text As Global.System.Data.DataColumn
        
        Private columnSkonto_text As Global.System.Data.DataColumn
        
        Private columnAbzug_text As Global.System.Data.DataColumn
        
        Private columnZinsen_text As Global.System.Data.DataColumn
        
        Private columnSalden_text As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Salden"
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
        Public ReadOnly Property JahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJahr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UmsatzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUmsatz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KumSaldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKumSaldo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoll
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HabenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaben
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SkontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkonto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AbzugColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbzug
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZinsenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZinsen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Jahr_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJahr_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Umsatz_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUmsatz_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KumSaldo_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKumSaldo_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Soll_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoll_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Haben_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaben_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Skonto_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkonto_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Abzug_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbzug_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Zinsen_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZinsen_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Salden_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalden_text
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As saldenRow
            Get
                Return CType(Me.Rows(index),saldenRow)
            End Get
        End Property
        
        Public Event saldenRowChanging As saldenRowChangeEventHandler
        
        Public Event saldenRowChanged As saldenRowChangeEventHandler
        
        Public Event saldenRowDeleting As saldenRowChangeEventHandler
        
        Public Event saldenRowDeleted As saldenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddsaldenRow(ByVal row As saldenRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddsaldenRow(ByVal Jahr As String, ByVal Umsatz As Decimal, ByVal KumSaldo As Decimal, ByVal Soll As Decimal, ByVal Haben As Decimal, ByVal Skonto As Decimal, ByVal Abzug As Decimal, ByVal Zinsen As Decimal, ByVal Jahr_text As String, ByVal Umsatz_text As String, ByVal KumSaldo_text As String, ByVal Soll_text As String, ByVal Haben_text As String, ByVal Skonto_text As String, ByVal Abzug_text As String, ByVal Zinsen_text As String, ByVal Salden_text As String) As saldenRow
            Dim rowsaldenRow As saldenRow = CType(Me.NewRow,saldenRow)
            Dim columnValuesArray() As Object = New Object() {Jahr, Umsatz, KumSaldo, Soll, Haben, Skonto, Abzug, Zinsen, Jahr_text, Umsatz_text, KumSaldo_text, Soll_text, Haben_text, Skonto_text, Abzug_text, Zinsen_text, Salden_text}
            rowsaldenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsaldenRow)
            Return rowsaldenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As saldenDataTable = CType(MyBase.Clone,saldenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New saldenDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnJahr = MyBase.Columns("Jahr")
            Me.columnUmsatz = MyBase.Columns("Umsatz")
            Me.columnKumSaldo = MyBase.Columns("KumSaldo")
            Me.columnSoll = MyBase.Columns("Soll")
            Me.columnHaben = MyBase.Columns("Haben")
            Me.columnSkonto = MyBase.Columns("Skonto")
            Me.columnAbzug = MyBase.Columns("Abzug")
            Me.columnZinsen = MyBase.Columns("Zinsen")
            Me.columnJahr_text = MyBase.Columns("Jahr_text")
            Me.columnUmsatz_text = MyBase.Columns("Umsatz_text")
            Me.columnKumSaldo_text = MyBase.Columns("KumSaldo_text")
            Me.columnSoll_text = MyBase.Columns("Soll_text")
            Me.columnHaben_text = MyBase.Columns("Haben_text")
            Me.columnSkonto_text = MyBase.Columns("Skonto_text")
            Me.columnAbzug_text = MyBase.Columns("Abzug_text")
            Me.columnZinsen_text = MyBase.Columns("Zinsen_text")
            Me.columnSalden_text = MyBase.Columns("Salden_text")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnJahr = New Global.System.Data.DataColumn("Jahr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJahr)
            Me.columnUmsatz = New Global.System.Data.DataColumn("Umsatz", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUmsatz)
            Me.columnKumSaldo = New Global.System.Data.DataColumn("KumSaldo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKumSaldo)
            Me.columnSoll = New Global.System.Data.DataColumn("Soll", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoll)
            Me.columnHaben = New Global.System.Data.DataColumn("Haben", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaben)
            Me.columnSkonto = New Global.System.Data.DataColumn("Skonto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkonto)
            Me.columnAbzug = New Global.System.Data.DataColumn("Abzug", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbzug)
            Me.columnZinsen = New Global.System.Data.DataColumn("Zinsen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZinsen)
            Me.columnJahr_text = New Global.System.Data.DataColumn("Jahr_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJahr_text)
            Me.columnUmsatz_text = New Global.System.Data.DataColumn("Umsatz_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUmsatz_text)
            Me.columnKumSaldo_text = New Global.System.Data.DataColumn("KumSaldo_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKumSaldo_text)
            Me.columnSoll_text = New Global.System.Data.DataColumn("Soll_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoll_text)
            Me.columnHaben_text = New Global.System.Data.DataColumn("Haben_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaben_text)
            Me.columnSkonto_text = New Global.System.Data.DataColumn("Skonto_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkonto_text)
            Me.columnAbzug_text = New Global.System.Data.DataColumn("Abzug_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbzug_text)
            Me.columnZinsen_text = New Global.System.Data.DataColumn("Zinsen_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZinsen_text)
            Me.columnSalden_text = New Global.System.Data.DataColumn("Salden_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalden_text)
            Me.ExtendedProperties.Add("Generator_RowClassName", "saldenRow")
            Me.ExtendedProperties.Add("Generator_RowEvArgName", "saldenRowChangeEvent")
            Me.ExtendedProperties.Add("Generator_RowEvHandlerName", "saldenRowChangeEventHandler")
            Me.ExtendedProperties.Add("Generator_TableClassName", "saldenDataTable")
            Me.ExtendedProperties.Add("Generator_TablePropName", "salden")
            Me.ExtendedProperties.Add("Generator_TableVarName", "tablesalden")
            Me.ExtendedProperties.Add("Generator_UserTableName", "Salden")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewsaldenRow() As saldenRow
            Return CType(Me.NewRow,saldenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New saldenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(saldenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.saldenRowChangedEvent) Is Nothing) Then
                RaiseEvent saldenRowChanged(Me, New saldenRowChangeEvent(CType(e.Row,saldenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.saldenRowChangingEvent) Is Nothing) Then
                RaiseEvent saldenRowChanging(Me, New saldenRowChangeEvent(CType(e.Row,saldenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.saldenRowDeletedEvent) Is Nothing) Then
                RaiseEvent saldenRowDeleted(Me, New saldenRowChangeEvent(CType(e.Row,saldenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.saldenRowDeletingEvent) Is Nothing) Then
                RaiseEvent saldenRowDeleting(Me, New saldenRowChangeEvent(CType(e.Row,saldenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovesaldenRow(ByVal row As saldenRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
