Option Strict Off
Option Explicit On

Namespace WindowsApplication1
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Perfil_HEBRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _b__mm_() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_HEB._b__mm_Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b (mm)' in table 'Perfil HEB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_HEB._b__mm_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _a__mm_() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_HEB._a__mm_Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a (mm)' in table 'Perfil HEB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_HEB._a__mm_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _e__mm_() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_HEB._e__mm_Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'e (mm)' in table 'Perfil HEB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_HEB._e__mm_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _r__mm_() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_HEB._r__mm_Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r (mm)' in table 'Perfil HEB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_HEB._r__mm_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Peso__kg_m_() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_HEB._Peso__kg_m_Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Peso (kg/m)' in table 'Perfil HEB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_HEB._Peso__kg_m_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Sección__cm2_() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_HEB._Sección__cm2_Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sección (cm2)' in table 'Perfil HEB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_HEB._Sección__cm2_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPerfilNull() As Boolean
            Return Me.IsNull(Me.tablePerfil_HEB.PerfilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPerfilNull()
            Me(Me.tablePerfil_HEB.PerfilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_h__mm_Null() As Boolean
            Return Me.IsNull(Me.tablePerfil_HEB._h__mm_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_h__mm_Null()
            Me(Me.tablePerfil_HEB._h__mm_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_b__mm_Null() As Boolean
            Return Me.IsNull(Me.tablePerfil_HEB._b__mm_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_b__mm_Null()
            Me(Me.tablePerfil_HEB._b__mm_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_a__mm_Null() As Boolean
            Return Me.IsNull(Me.tablePerfil_HEB._a__mm_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_a__mm_Null()
            Me(Me.tablePerfil_HEB._a__mm_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_e__mm_Null() As Boolean
            Return Me.IsNull(Me.tablePerfil_HEB._e__mm_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_e__mm_Null()
            Me(Me.tablePerfil_HEB._e__mm_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_r__mm_Null() As Boolean
            Return Me.IsNull(Me.tablePerfil_HEB._r__mm_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_r__mm_Null()
            Me(Me.tablePerfil_HEB._r__mm_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Peso__kg_m_Null() As Boolean
            Return Me.IsNull(Me.tablePerfil_HEB._Peso__kg_m_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Peso__kg_m_Null()
            Me(Me.tablePerfil_HEB._Peso__kg_m_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Sección__cm2_Null() As Boolean
            Return Me.IsNull(Me.tablePerfil_HEB._Sección__cm2_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Sección__cm2_Null()
            Me(Me.tablePerfil_HEB._Sección__cm2_Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Perfil_HEMRow
        Inherits Global.System.Data.DataRow
        
        Private tablePerfil_HEM As Perfil_HEMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePerfil_HEM = CType(Me.Table,Perfil_HEMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tablePerfil_HEM.IdColumn),Integer)
            End Get
            Set
                Me(Me.tablePerfil_HEM.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_HEM.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'Perfil HEM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_HEM.PerfilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _h__mm_() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_HEM._h__mm_Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'h (mm)' in table 'Perfil HEM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_HEM._h__mm_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _b__mm_() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_HEM._b__mm_Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b (mm)' in table 'Perfil HEM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_HEM._b__mm_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _a__mm_() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_HEM._a__mm_Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a (mm)' in table 'Perfil HEM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_HEM._a__mm_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _e__mm_() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_HEM._e__mm_Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'e (mm)' in table 'Perfil HEM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_HEM._e__mm_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _r__mm_() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_HEM._r__mm_Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r (mm)' in table 'Perfil HEM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_HEM._r__mm_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Peso__kg_m_() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_HEM._Peso__kg_m_Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Peso (kg/m)' in table 'Perfil HEM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_HEM._Peso__kg_m_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Seccion__cm2_() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_HEM._Seccion__cm2_Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Seccion (cm2)' in table 'Perfil HEM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_HEM._Seccion__cm2_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPerfilNull() As Boolean
            Return Me.IsNull(Me.tablePerfil_HEM.PerfilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPerfilNull()
            Me(Me.tablePerfil_HEM.PerfilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_h__mm_Null() As Boolean
            Return Me.IsNull(Me.tablePerfil_HEM._h__mm_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_h__mm_Null()
            Me(Me.tablePerfil_HEM._h__mm_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_b__mm_Null() As Boolean
            Return Me.IsNull(Me.tablePerfil_HEM._b__mm_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_b__mm_Null()
            Me(Me.tablePerfil_HEM._b__mm_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_a__mm_Null() As Boolean
            Return Me.IsNull(Me.tablePerfil_HEM._a__mm_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_a__mm_Null()
            Me(Me.tablePerfil_HEM._a__mm_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_e__mm_Null() As Boolean
            Return Me.IsNull(Me.tablePerfil_HEM._e__mm_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_e__mm_Null()
            Me(Me.tablePerfil_HEM._e__mm_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_r__mm_Null() As Boolean
            Return Me.IsNull(Me.tablePerfil_HEM._r__mm_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_r__mm_Null()
            Me(Me.tablePerfil_HEM._r__mm_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Peso__kg_m_Null() As Boolean
            Return Me.IsNull(Me.tablePerfil_HEM._Peso__kg_m_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Peso__kg_m_Null()
            Me(Me.tablePerfil_HEM._Peso__kg_m_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Seccion__cm2_Null() As Boolean
            Return Me.IsNull(Me.tablePerfil_HEM._Seccion__cm2_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Seccion__cm2_Null()
            Me(Me.tablePerfil_HEM._Seccion__cm2_Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Perfil_IPERow
        Inherits Global.System.Data.DataRow
        
        Private tablePerfil_IPE As Perfil_IPEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePerfil_IPE = CType(Me.Table,Perfil_IPEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tablePerfil_IPE.IdColumn),Integer)
            End Get
            Set
                Me(Me.tablePerfil_IPE.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Perfil() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_IPE.PerfilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'Perfil IPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_IPE.PerfilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _h__mm_() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_IPE._h__mm_Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'h (mm)' in table 'Perfil IPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_IPE._h__mm_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _b__mm_() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_IPE._b__mm_Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b (mm)' in table 'Perfil IPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_IPE._b__mm_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _a__mm_() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_IPE._a__mm_Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a (mm)' in table 'Perfil IPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_IPE._a__mm_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _e__mm_() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_IPE._e__mm_Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'e (mm)' in table 'Perfil IPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_IPE._e__mm_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _r__mm_() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_IPE._r__mm_Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r (mm)' in table 'Perfil IPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_IPE._r__mm_Column) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
