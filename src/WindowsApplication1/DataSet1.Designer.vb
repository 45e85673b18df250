Option Strict Off
Option Explicit On

Namespace WindowsApplication1
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Perfil_UPNDataTable
        Inherits Global.System.Data.TypedTableBase(Of Perfil_UPNRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnPerfil As Global.System.Data.DataColumn
        
        Private _columnA__mm_ As Global.System.Data.DataColumn
        
        Private _columnB__mm_ As Global.System.Data.DataColumn
        
        Private _columne__mm_ As Global.System.Data.DataColumn
        
        Private _columnh1__mm_ As Global.System.Data.DataColumn
        
        Private _columnPeso__kg_m_ As Global.System.Data.DataColumn
        
        Private _columnSección___cm2_ As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Perfil_UPNRowChanging As Perfil_UPNRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Perfil_UPNRowChanged As Perfil_UPNRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Perfil_UPNRowDeleting As Perfil_UPNRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Perfil_UPNRowDeleted As Perfil_UPNRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPerfil_UPNRow(ByVal Perfil As String, ByVal _A__mm_ As Decimal, ByVal _B__mm_ As Decimal, ByVal _e__mm_ As Decimal, ByVal _h1__mm_ As Decimal, ByVal _Peso__kg_m_ As Decimal, ByVal _Sección___cm2_ As Decimal) As Perfil_UPNRow
            Dim rowPerfil_UPNRow As Perfil_UPNRow = CType(Me.NewRow,Perfil_UPNRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Perfil, _A__mm_, _B__mm_, _e__mm_, _h1__mm_, _Peso__kg_m_, _Sección___cm2_}
            rowPerfil_UPNRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPerfil_UPNRow)
            Return rowPerfil_UPNRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindById(ByVal Id As Integer) As Perfil_UPNRow
            Return CType(Me.Rows.Find(New Object() {Id}),Perfil_UPNRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Perfil_UPNDataTable = CType(MyBase.Clone,Perfil_UPNDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Perfil_UPNDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me._columnA__mm_ = MyBase.Columns("A (mm)")
            Me._columnB__mm_ = MyBase.Columns("B (mm)")
            Me._columne__mm_ = MyBase.Columns("e (mm)")
            Me._columnh1__mm_ = MyBase.Columns("h1 (mm)")
            Me._columnPeso__kg_m_ = MyBase.Columns("Peso (kg/m)")
            Me._columnSección___cm2_ = MyBase.Columns("Sección  (cm2)")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me._columnA__mm_ = New Global.System.Data.DataColumn("A (mm)", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me._columnA__mm_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnA__mm_")
            Me._columnA__mm_.ExtendedProperties.Add("Generator_UserColumnName", "A (mm)")
            MyBase.Columns.Add(Me._columnA__mm_)
            Me._columnB__mm_ = New Global.System.Data.DataColumn("B (mm)", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me._columnB__mm_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnB__mm_")
            Me._columnB__mm_.ExtendedProperties.Add("Generator_UserColumnName", "B (mm)")
            MyBase.Columns.Add(Me._columnB__mm_)
            Me._columne__mm_ = New Global.System.Data.DataColumn("e (mm)", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me._columne__mm_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columne__mm_")
            Me._columne__mm_.ExtendedProperties.Add("Generator_UserColumnName", "e (mm)")
            MyBase.Columns.Add(Me._columne__mm_)
            Me._columnh1__mm_ = New Global.System.Data.DataColumn("h1 (mm)", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me._columnh1__mm_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnh1__mm_")
            Me._columnh1__mm_.ExtendedProperties.Add("Generator_UserColumnName", "h1 (mm)")
            MyBase.Columns.Add(Me._columnh1__mm_)
            Me._columnPeso__kg_m_ = New Global.System.Data.DataColumn("Peso (kg/m)", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me._columnPeso__kg_m_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnPeso__kg_m_")
            Me._columnPeso__kg_m_.ExtendedProperties.Add("Generator_UserColumnName", "Peso (kg/m)")
            MyBase.Columns.Add(Me._columnPeso__kg_m_)
            Me._columnSección___cm2_ = New Global.System.Data.DataColumn("Sección  (cm2)", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSección___cm2_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSección___cm2_")
            Me._columnSección___cm2_.ExtendedProperties.Add("Generator_UserColumnName", "Sección  (cm2)")
            MyBase.Columns.Add(Me._columnSección___cm2_)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = -1
            Me.columnId.AutoIncrementStep = -1
            Me.columnId.AllowDBNull = false
            Me.columnId.ReadOnly = true
            Me.columnId.Unique = true
            Me.columnPerfil.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPerfil_UPNRow() As Perfil_UPNRow
            Return CType(Me.NewRow,Perfil_UPNRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Perfil_UPNRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Perfil_UPNRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Perfil_UPNRowChangedEvent) Is Nothing) Then
                RaiseEvent Perfil_UPNRowChanged(Me, New Perfil_UPNRowChangeEvent(CType(e.Row,Perfil_UPNRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Perfil_UPNRowChangingEvent) Is Nothing) Then
                RaiseEvent Perfil_UPNRowChanging(Me, New Perfil_UPNRowChangeEvent(CType(e.Row,Perfil_UPNRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Perfil_UPNRowDeletedEvent) Is Nothing) Then
                RaiseEvent Perfil_UPNRowDeleted(Me, New Perfil_UPNRowChangeEvent(CType(e.Row,Perfil_UPNRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Perfil_UPNRowDeletingEvent) Is Nothing) Then
                RaiseEvent Perfil_UPNRowDeleting(Me, New Perfil_UPNRowChangeEvent(CType(e.Row,Perfil_UPNRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePerfil_UPNRow(ByVal row As Perfil_UPNRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "Perfil_UPNDataTable"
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
    Public Class Perfil_HEARow
        Inherits Global.System.Data.DataRow
        
        Private tablePerfil_HEA As Perfil_HEADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePerfil_HEA = CType(Me.Table,Perfil_HEADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tablePerfil_HEA.IdColumn),Integer)
            End Get
            Set
                Me(Me.tablePerfil_HEA.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Perfil() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_HEA.PerfilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'Perfil HEA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_HEA.PerfilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _h__mm_() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_HEA._h__mm_Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'h (mm)' in table 'Perfil HEA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_HEA._h__mm_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _b_mm_() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_HEA._b_mm_Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b(mm)' in table 'Perfil HEA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_HEA._b_mm_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _a__mm_() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_HEA._a__mm_Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a (mm)' in table 'Perfil HEA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_HEA._a__mm_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _e_mm_() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_HEA._e_mm_Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'e(mm)' in table 'Perfil HEA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_HEA._e_mm_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _r__mm_() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_HEA._r__mm_Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r (mm)' in table 'Perfil HEA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_HEA._r__mm_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Peso__kg_m_() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_HEA._Peso__kg_m_Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Peso (kg/m)' in table 'Perfil HEA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_HEA._Peso__kg_m_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Sección__cm2_() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_HEA._Sección__cm2_Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sección (cm2)' in table 'Perfil HEA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_HEA._Sección__cm2_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPerfilNull() As Boolean
            Return Me.IsNull(Me.tablePerfil_HEA.PerfilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPerfilNull()
            Me(Me.tablePerfil_HEA.PerfilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_h__mm_Null() As Boolean
            Return Me.IsNull(Me.tablePerfil_HEA._h__mm_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_h__mm_Null()
            Me(Me.tablePerfil_HEA._h__mm_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_b_mm_Null() As Boolean
            Return Me.IsNull(Me.tablePerfil_HEA._b_mm_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_b_mm_Null()
            Me(Me.tablePerfil_HEA._b_mm_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_a__mm_Null() As Boolean
            Return Me.IsNull(Me.tablePerfil_HEA._a__mm_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_a__mm_Null()
            Me(Me.tablePerfil_HEA._a__mm_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_e_mm_Null() As Boolean
            Return Me.IsNull(Me.tablePerfil_HEA._e_mm_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_e_mm_Null()
            Me(Me.tablePerfil_HEA._e_mm_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_r__mm_Null() As Boolean
            Return Me.IsNull(Me.tablePerfil_HEA._r__mm_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_r__mm_Null()
            Me(Me.tablePerfil_HEA._r__mm_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Peso__kg_m_Null() As Boolean
            Return Me.IsNull(Me.tablePerfil_HEA._Peso__kg_m_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Peso__kg_m_Null()
            Me(Me.tablePerfil_HEA._Peso__kg_m_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Sección__cm2_Null() As Boolean
            Return Me.IsNull(Me.tablePerfil_HEA._Sección__cm2_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Sección__cm2_Null()
            Me(Me.tablePerfil_HEA._Sección__cm2_Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Perfil_HEBRow
        Inherits Global.System.Data.DataRow
        
        Private tablePerfil_HEB As Perfil_HEBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePerfil_HEB = CType(Me.Table,Perfil_HEBDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tablePerfil_HEB.IdColumn),Integer)
            End Get
            Set
                Me(Me.tablePerfil_HEB.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Perfil() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_HEB.PerfilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'Perfil HEB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_HEB.PerfilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _h__mm_() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_HEB._h__mm_Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'h (mm)' in table 'Perfil HEB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_HEB._h__mm_Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
