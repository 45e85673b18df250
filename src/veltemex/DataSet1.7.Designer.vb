Option Strict Off
Option Explicit On

Namespace veltemex
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Umsatz_BestellartDataTable
        Inherits Global.System.Data.TypedTableBase(Of Umsatz_BestellartRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Datum_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Art_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArt_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AufNr_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAufNr_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Aufträge_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAufträge_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Umsatz_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUmsatz_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Jahr1_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJahr1_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Jahr2_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJahr2_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property anzau1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnanzau1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property umnetwr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnumnetwr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property umnetw0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnumnetw0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property anzau0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnanzau0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property erdatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnerdat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property zz_le_belColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzz_le_bel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property auartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnauart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bsarktextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsarktext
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Umsatz_BestellartRow
            Get
                Return CType(Me.Rows(index),Umsatz_BestellartRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddUmsatz_BestellartRow(ByVal row As Umsatz_BestellartRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddUmsatz_BestellartRow(ByVal Umsatz_pro_Bestellart_text As String, ByVal Letzter_Auftrag_text As String, ByVal in_Tausend_text As String, ByVal Datum_text As String, ByVal Art_text As String, ByVal AufNr_text As String, ByVal Aufträge_text As String, ByVal Umsatz_text As String, ByVal Jahr1_text As String, ByVal Jahr2_text As String, ByVal anzau1 As String, ByVal umnetwr1 As Decimal, ByVal umnetw0 As Decimal, ByVal anzau0 As String, ByVal erdat As String, ByVal zz_le_bel As String, ByVal auart As String, ByVal bsarktext As String) As Umsatz_BestellartRow
            Dim rowUmsatz_BestellartRow As Umsatz_BestellartRow = CType(Me.NewRow,Umsatz_BestellartRow)
            Dim columnValuesArray() As Object = New Object() {Umsatz_pro_Bestellart_text, Letzter_Auftrag_text, in_Tausend_text, Datum_text, Art_text, AufNr_text, Aufträge_text, Umsatz_text, Jahr1_text, Jahr2_text, anzau1, umnetwr1, umnetw0, anzau0, erdat, zz_le_bel, auart, bsarktext}
            rowUmsatz_BestellartRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUmsatz_BestellartRow)
            Return rowUmsatz_BestellartRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Umsatz_BestellartDataTable = CType(MyBase.Clone,Umsatz_BestellartDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Umsatz_BestellartDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnUmsatz_pro_Bestellart_text = MyBase.Columns("Umsatz_pro_Bestellart_text")
            Me.columnLetzter_Auftrag_text = MyBase.Columns("Letzter_Auftrag_text")
            Me.columnin_Tausend_text = MyBase.Columns("in_Tausend_text")
            Me.columnDatum_text = MyBase.Columns("Datum_text")
            Me.columnArt_text = MyBase.Columns("Art_text")
            Me.columnAufNr_text = MyBase.Columns("AufNr_text")
            Me.columnAufträge_text = MyBase.Columns("Aufträge_text")
            Me.columnUmsatz_text = MyBase.Columns("Umsatz_text")
            Me.columnJahr1_text = MyBase.Columns("Jahr1_text")
            Me.columnJahr2_text = MyBase.Columns("Jahr2_text")
            Me.columnanzau1 = MyBase.Columns("anzau1")
            Me.columnumnetwr1 = MyBase.Columns("umnetwr1")
            Me.columnumnetw0 = MyBase.Columns("umnetw0")
            Me.columnanzau0 = MyBase.Columns("anzau0")
            Me.columnerdat = MyBase.Columns("erdat")
            Me.columnzz_le_bel = MyBase.Columns("zz_le_bel")
            Me.columnauart = MyBase.Columns("auart")
            Me.columnbsarktext = MyBase.Columns("bsarktext")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnUmsatz_pro_Bestellart_text = New Global.System.Data.DataColumn("Umsatz_pro_Bestellart_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUmsatz_pro_Bestellart_text)
            Me.columnLetzter_Auftrag_text = New Global.System.Data.DataColumn("Letzter_Auftrag_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLetzter_Auftrag_text)
            Me.columnin_Tausend_text = New Global.System.Data.DataColumn("in_Tausend_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnin_Tausend_text)
            Me.columnDatum_text = New Global.System.Data.DataColumn("Datum_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum_text)
            Me.columnArt_text = New Global.System.Data.DataColumn("Art_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArt_text)
            Me.columnAufNr_text = New Global.System.Data.DataColumn("AufNr_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAufNr_text)
            Me.columnAufträge_text = New Global.System.Data.DataColumn("Aufträge_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAufträge_text)
            Me.columnUmsatz_text = New Global.System.Data.DataColumn("Umsatz_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUmsatz_text)
            Me.columnJahr1_text = New Global.System.Data.DataColumn("Jahr1_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJahr1_text)
            Me.columnJahr2_text = New Global.System.Data.DataColumn("Jahr2_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJahr2_text)
            Me.columnanzau1 = New Global.System.Data.DataColumn("anzau1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanzau1)
            Me.columnumnetwr1 = New Global.System.Data.DataColumn("umnetwr1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnumnetwr1)
            Me.columnumnetw0 = New Global.System.Data.DataColumn("umnetw0", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnumnetw0)
            Me.columnanzau0 = New Global.System.Data.DataColumn("anzau0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanzau0)
            Me.columnerdat = New Global.System.Data.DataColumn("erdat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnerdat)
            Me.columnzz_le_bel = New Global.System.Data.DataColumn("zz_le_bel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzz_le_bel)
            Me.columnauart = New Global.System.Data.DataColumn("auart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnauart)
            Me.columnbsarktext = New Global.System.Data.DataColumn("bsarktext", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsarktext)
            Me.columnanzau1.Caption = "anzau0"
            Me.columnumnetwr1.Caption = "umnetwr0"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewUmsatz_BestellartRow() As Umsatz_BestellartRow
            Return CType(Me.NewRow,Umsatz_BestellartRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Umsatz_BestellartRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Umsatz_BestellartRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Umsatz_BestellartRowChangedEvent) Is Nothing) Then
                RaiseEvent Umsatz_BestellartRowChanged(Me, New Umsatz_BestellartRowChangeEvent(CType(e.Row,Umsatz_BestellartRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Umsatz_BestellartRowChangingEvent) Is Nothing) Then
                RaiseEvent Umsatz_BestellartRowChanging(Me, New Umsatz_BestellartRowChangeEvent(CType(e.Row,Umsatz_BestellartRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Umsatz_BestellartRowDeletedEvent) Is Nothing) Then
                RaiseEvent Umsatz_BestellartRowDeleted(Me, New Umsatz_BestellartRowChangeEvent(CType(e.Row,Umsatz_BestellartRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Umsatz_BestellartRowDeletingEvent) Is Nothing) Then
                RaiseEvent Umsatz_BestellartRowDeleting(Me, New Umsatz_BestellartRowChangeEvent(CType(e.Row,Umsatz_BestellartRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveUmsatz_BestellartRow(ByVal row As Umsatz_BestellartRow)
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
            attribute2.FixedValue = "Umsatz_BestellartDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ReportRow
        Inherits Global.System.Data.DataRow
        
        Private tableReport As ReportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReport = CType(Me.Table,ReportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property company_small() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.company_smallColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte company_small in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.company_smallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property company_normal() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.company_normalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte company_normal in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.company_normalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property customer_kunnr() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.customer_kunnrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte customer_kunnr in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.customer_kunnrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property customer_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.customer_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte customer_name in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.customer_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property customer_adress_detail() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.customer_adress_detailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte customer_adress_detail in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.customer_adress_detailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property customer_adress_head() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.customer_adress_headColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte customer_adress_head in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.customer_adress_headColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property contacts() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.contactsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte contacts in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.contactsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property branch() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.branchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte branch in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.branchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property conditions() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.conditionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte conditions in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.conditionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Verkaufsbüro() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.VerkaufsbüroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Verkaufsbüro in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.VerkaufsbüroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Abcklasse() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.AbcklasseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Abcklasse in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.AbcklasseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Seite_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.Seite_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Seite_text in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.Seite_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property von_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.von_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte von_text in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.von_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Branche_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.Branche_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Branche_text in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.Branche_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Verkaufsbüro_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.Verkaufsbüro_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Verkaufsbüro_text in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.Verkaufsbüro_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ABC_Klasse_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.ABC_Klasse_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ABC_Klasse_text in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.ABC_Klasse_textColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
