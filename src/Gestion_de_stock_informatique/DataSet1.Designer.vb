Option Strict Off
Option Explicit On

Namespace Gestion_de_stock_informatique
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1")>  _
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tablepersonnel As personnelDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property personnel() As personnelDataTable
        Get
            Return Me.tablepersonnel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.tablepersonnel = New personnelDataTable()
        MyBase.Tables.Add(Me.tablepersonnel)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class personnelDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnppr As Global.System.Data.DataColumn
        
        Private columnnom_personnel As Global.System.Data.DataColumn
        
        Private columnprenom_personnel As Global.System.Data.DataColumn
        
        Private columntelephone As Global.System.Data.DataColumn
        
        Private columnnum_bureau As Global.System.Data.DataColumn
        
        Private columnnum_post As Global.System.Data.DataColumn
        
        Private columnemail As Global.System.Data.DataColumn
        
        Private columnnum_service As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "personnel"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pprColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnppr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nom_personnelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnom_personnel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prenom_personnelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprenom_personnel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property telephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntelephone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property num_bureauColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum_bureau
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property num_postColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum_post
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property num_serviceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum_service
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As personnelRow
            Get
                Return CType(Me.Rows(index),personnelRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnppr = New Global.System.Data.DataColumn("ppr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnppr)
            Me.columnnom_personnel = New Global.System.Data.DataColumn("nom_personnel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnom_personnel)
            Me.columnprenom_personnel = New Global.System.Data.DataColumn("prenom_personnel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprenom_personnel)
            Me.columntelephone = New Global.System.Data.DataColumn("telephone", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntelephone)
            Me.columnnum_bureau = New Global.System.Data.DataColumn("num_bureau", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum_bureau)
            Me.columnnum_post = New Global.System.Data.DataColumn("num_post", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum_post)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columnnum_service = New Global.System.Data.DataColumn("num_service", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum_service)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnppr}, true))
            Me.columnppr.AllowDBNull = false
            Me.columnnom_personnel.AllowDBNull = false
            Me.columnprenom_personnel.AllowDBNull = false
            Me.columntelephone.AllowDBNull = false
            Me.columnnum_bureau.AllowDBNull = false
            Me.columnnum_post.AllowDBNull = false
            Me.columnemail.AllowDBNull = false
            Me.columnnum_service.AllowDBNull = false
            Me.columnppr.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New personnelRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(personnelRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class personnelRow
        Inherits Global.System.Data.DataRow
        
        Private tablepersonnel As personnelDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepersonnel = CType(Me.Table,personnelDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ppr() As Integer
            Get
                Return CType(Me(Me.tablepersonnel.pprColumn),Integer)
            End Get
            Set
                Me(Me.tablepersonnel.pprColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nom_personnel() As String
            Get
                Return CType(Me(Me.tablepersonnel.nom_personnelColumn),String)
            End Get
            Set
                Me(Me.tablepersonnel.nom_personnelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prenom_personnel() As String
            Get
                Return CType(Me(Me.tablepersonnel.prenom_personnelColumn),String)
            End Get
            Set
                Me(Me.tablepersonnel.prenom_personnelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property telephone() As Integer
            Get
                Return CType(Me(Me.tablepersonnel.telephoneColumn),Integer)
            End Get
            Set
                Me(Me.tablepersonnel.telephoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property num_bureau() As Integer
            Get
                Return CType(Me(Me.tablepersonnel.num_bureauColumn),Integer)
            End Get
            Set
                Me(Me.tablepersonnel.num_bureauColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property num_post() As Integer
            Get
                Return CType(Me(Me.tablepersonnel.num_postColumn),Integer)
            End Get
            Set
                Me(Me.tablepersonnel.num_postColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property email() As String
            Get
                Return CType(Me(Me.tablepersonnel.emailColumn),String)
            End Get
            Set
                Me(Me.tablepersonnel.emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property num_service() As Integer
            Get
                Return CType(Me(Me.tablepersonnel.num_serviceColumn),Integer)
            End Get
            Set
                Me(Me.tablepersonnel.num_serviceColumn) = value
            End Set
        End Property
    End Class
End Class
End Namespace
