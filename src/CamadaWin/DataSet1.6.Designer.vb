Option Strict Off
Option Explicit On

Namespace CamadaWin
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataTableCESDataTable
        Inherits Global.System.Data.TypedTableBase(Of DataTableCESRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            attribute2.FixedValue = "DataTableCESDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DataTable2DataTable
        Inherits Global.System.Data.TypedTableBase(Of DataTable2Row)
        
        Private columnidentificacaoAmostra As Global.System.Data.DataColumn
        
        Private columndataColeta As Global.System.Data.DataColumn
        
        Private columndataEnsaio As Global.System.Data.DataColumn
        
        Private columnresponsavelColeta As Global.System.Data.DataColumn
        
        Private columnarmazenamento As Global.System.Data.DataColumn
        
        Private columncaracteristicas As Global.System.Data.DataColumn
        
        Private columnvalorPH As Global.System.Data.DataColumn
        
        Private columnajustePH As Global.System.Data.DataColumn
        
        Private columnvalorSalinidade As Global.System.Data.DataColumn
        
        Private columnajusteSalinidade As Global.System.Data.DataColumn
        
        Private columnobservacoesPreTratamento As Global.System.Data.DataColumn
        
        Private columnbacteriaNome As Global.System.Data.DataColumn
        
        Private columnbacteriaFonte As Global.System.Data.DataColumn
        
        Private columnbacteriaNumeroLote As Global.System.Data.DataColumn
        
        Private columndataLote As Global.System.Data.DataColumn
        
        Private columndataValidade As Global.System.Data.DataColumn
        
        Private columnbacteriaCondicoesArmazenamento As Global.System.Data.DataColumn
        
        Private columnsolucaoZinco As Global.System.Data.DataColumn
        
        Private columnconcentracaoZinco As Global.System.Data.DataColumn
        
        Private columndataPreparoZinco As Global.System.Data.DataColumn
        
        Private columnsolucaoFenol As Global.System.Data.DataColumn
        
        Private columnconcentracaoFenol As Global.System.Data.DataColumn
        
        Private columndataPreparoFenol As Global.System.Data.DataColumn
        
        Private columnsolucaoCromo As Global.System.Data.DataColumn
        
        Private columnconcentracaoCromo As Global.System.Data.DataColumn
        
        Private columndataPreparoCromo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DataTable2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property identificacaoAmostraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidentificacaoAmostra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dataColetaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndataColeta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dataEnsaioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndataEnsaio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property responsavelColetaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresponsavelColeta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property armazenamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarmazenamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property caracteristicasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncaracteristicas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property valorPHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalorPH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ajustePHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnajustePH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property valorSalinidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalorSalinidade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ajusteSalinidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnajusteSalinidade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property observacoesPreTratamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobservacoesPreTratamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bacteriaNomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbacteriaNome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bacteriaFonteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbacteriaFonte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bacteriaNumeroLoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbacteriaNumeroLote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dataLoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndataLote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dataValidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndataValidade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bacteriaCondicoesArmazenamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbacteriaCondicoesArmazenamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property solucaoZincoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsolucaoZinco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property concentracaoZincoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnconcentracaoZinco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dataPreparoZincoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndataPreparoZinco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property solucaoFenolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsolucaoFenol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property concentracaoFenolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnconcentracaoFenol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dataPreparoFenolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndataPreparoFenol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property solucaoCromoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsolucaoCromo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property concentracaoCromoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnconcentracaoCromo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dataPreparoCromoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndataPreparoCromo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DataTable2Row
            Get
                Return CType(Me.Rows(index),DataTable2Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataTable2RowChanging As DataTable2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataTable2RowChanged As DataTable2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataTable2RowDeleting As DataTable2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataTable2RowDeleted As DataTable2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDataTable2Row(ByVal row As DataTable2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDataTable2Row( _
                    ByVal identificacaoAmostra As String,  _
                    ByVal dataColeta As String,  _
                    ByVal dataEnsaio As String,  _
                    ByVal responsavelColeta As String,  _
                    ByVal armazenamento As String,  _
                    ByVal caracteristicas As String,  _
                    ByVal valorPH As String,  _
                    ByVal ajustePH As String,  _
                    ByVal valorSalinidade As String,  _
                    ByVal ajusteSalinidade As String,  _
                    ByVal observacoesPreTratamento As String,  _
                    ByVal bacteriaNome As String,  _
                    ByVal bacteriaFonte As String,  _
                    ByVal bacteriaNumeroLote As String,  _
                    ByVal dataLote As String,  _
                    ByVal dataValidade As String,  _
                    ByVal bacteriaCondicoesArmazenamento As String,  _
                    ByVal solucaoZinco As String,  _
                    ByVal concentracaoZinco As String,  _
                    ByVal dataPreparoZinco As String,  _
                    ByVal solucaoFenol As String,  _
                    ByVal concentracaoFenol As String,  _
                    ByVal dataPreparoFenol As String,  _
                    ByVal solucaoCromo As String,  _
                    ByVal concentracaoCromo As String,  _
                    ByVal dataPreparoCromo As String) As DataTable2Row
            Dim rowDataTable2Row As DataTable2Row = CType(Me.NewRow,DataTable2Row)
            Dim columnValuesArray() As Object = New Object() {identificacaoAmostra, dataColeta, dataEnsaio, responsavelColeta, armazenamento, caracteristicas, valorPH, ajustePH, valorSalinidade, ajusteSalinidade, observacoesPreTratamento, bacteriaNome, bacteriaFonte, bacteriaNumeroLote, dataLote, dataValidade, bacteriaCondicoesArmazenamento, solucaoZinco, concentracaoZinco, dataPreparoZinco, solucaoFenol, concentracaoFenol, dataPreparoFenol, solucaoCromo, concentracaoCromo, dataPreparoCromo}
            rowDataTable2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDataTable2Row)
            Return rowDataTable2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DataTable2DataTable = CType(MyBase.Clone,DataTable2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DataTable2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidentificacaoAmostra = MyBase.Columns("identificacaoAmostra")
            Me.columndataColeta = MyBase.Columns("dataColeta")
            Me.columndataEnsaio = MyBase.Columns("dataEnsaio")
            Me.columnresponsavelColeta = MyBase.Columns("responsavelColeta")
            Me.columnarmazenamento = MyBase.Columns("armazenamento")
            Me.columncaracteristicas = MyBase.Columns("caracteristicas")
            Me.columnvalorPH = MyBase.Columns("valorPH")
            Me.columnajustePH = MyBase.Columns("ajustePH")
            Me.columnvalorSalinidade = MyBase.Columns("valorSalinidade")
            Me.columnajusteSalinidade = MyBase.Columns("ajusteSalinidade")
            Me.columnobservacoesPreTratamento = MyBase.Columns("observacoesPreTratamento")
            Me.columnbacteriaNome = MyBase.Columns("bacteriaNome")
            Me.columnbacteriaFonte = MyBase.Columns("bacteriaFonte")
            Me.columnbacteriaNumeroLote = MyBase.Columns("bacteriaNumeroLote")
            Me.columndataLote = MyBase.Columns("dataLote")
            Me.columndataValidade = MyBase.Columns("dataValidade")
            Me.columnbacteriaCondicoesArmazenamento = MyBase.Columns("bacteriaCondicoesArmazenamento")
            Me.columnsolucaoZinco = MyBase.Columns("solucaoZinco")
            Me.columnconcentracaoZinco = MyBase.Columns("concentracaoZinco")
            Me.columndataPreparoZinco = MyBase.Columns("dataPreparoZinco")
            Me.columnsolucaoFenol = MyBase.Columns("solucaoFenol")
            Me.columnconcentracaoFenol = MyBase.Columns("concentracaoFenol")
            Me.columndataPreparoFenol = MyBase.Columns("dataPreparoFenol")
            Me.columnsolucaoCromo = MyBase.Columns("solucaoCromo")
            Me.columnconcentracaoCromo = MyBase.Columns("concentracaoCromo")
            Me.columndataPreparoCromo = MyBase.Columns("dataPreparoCromo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnidentificacaoAmostra = New Global.System.Data.DataColumn("identificacaoAmostra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidentificacaoAmostra)
            Me.columndataColeta = New Global.System.Data.DataColumn("dataColeta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndataColeta)
            Me.columndataEnsaio = New Global.System.Data.DataColumn("dataEnsaio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndataEnsaio)
            Me.columnresponsavelColeta = New Global.System.Data.DataColumn("responsavelColeta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresponsavelColeta)
            Me.columnarmazenamento = New Global.System.Data.DataColumn("armazenamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarmazenamento)
            Me.columncaracteristicas = New Global.System.Data.DataColumn("caracteristicas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncaracteristicas)
            Me.columnvalorPH = New Global.System.Data.DataColumn("valorPH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalorPH)
            Me.columnajustePH = New Global.System.Data.DataColumn("ajustePH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnajustePH)
            Me.columnvalorSalinidade = New Global.System.Data.DataColumn("valorSalinidade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalorSalinidade)
            Me.columnajusteSalinidade = New Global.System.Data.DataColumn("ajusteSalinidade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnajusteSalinidade)
            Me.columnobservacoesPreTratamento = New Global.System.Data.DataColumn("observacoesPreTratamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobservacoesPreTratamento)
            Me.columnbacteriaNome = New Global.System.Data.DataColumn("bacteriaNome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbacteriaNome)
            Me.columnbacteriaFonte = New Global.System.Data.DataColumn("bacteriaFonte", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbacteriaFonte)
            Me.columnbacteriaNumeroLote = New Global.System.Data.DataColumn("bacteriaNumeroLote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbacteriaNumeroLote)
            Me.columndataLote = New Global.System.Data.DataColumn("dataLote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndataLote)
            Me.columndataValidade = New Global.System.Data.DataColumn("dataValidade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndataValidade)
            Me.columnbacteriaCondicoesArmazenamento = New Global.System.Data.DataColumn("bacteriaCondicoesArmazenamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbacteriaCondicoesArmazenamento)
            Me.columnsolucaoZinco = New Global.System.Data.DataColumn("solucaoZinco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsolucaoZinco)
            Me.columnconcentracaoZinco = New Global.System.Data.DataColumn("concentracaoZinco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconcentracaoZinco)
            Me.columndataPreparoZinco = New Global.System.Data.DataColumn("dataPreparoZinco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndataPreparoZinco)
            Me.columnsolucaoFenol = New Global.System.Data.DataColumn("solucaoFenol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsolucaoFenol)
            Me.columnconcentracaoFenol = New Global.System.Data.DataColumn("concentracaoFenol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconcentracaoFenol)
            Me.columndataPreparoFenol = New Global.System.Data.DataColumn("dataPreparoFenol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndataPreparoFenol)
            Me.columnsolucaoCromo = New Global.System.Data.DataColumn("solucaoCromo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsolucaoCromo)
            Me.columnconcentracaoCromo = New Global.System.Data.DataColumn("concentracaoCromo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconcentracaoCromo)
            Me.columndataPreparoCromo = New Global.System.Data.DataColumn("dataPreparoCromo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndataPreparoCromo)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDataTable2Row() As DataTable2Row
            Return CType(Me.NewRow,DataTable2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DataTable2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DataTable2Row)
        End Function
        
    End Class
    
End Class
End Namespace
