Namespace veltemex
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReportRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Debitor_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.Debitor_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Debitor_text in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.Debitor_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscompany_smallNull() As Boolean
            Return Me.IsNull(Me.tableReport.company_smallColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcompany_smallNull()
            Me(Me.tableReport.company_smallColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscompany_normalNull() As Boolean
            Return Me.IsNull(Me.tableReport.company_normalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcompany_normalNull()
            Me(Me.tableReport.company_normalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscustomer_kunnrNull() As Boolean
            Return Me.IsNull(Me.tableReport.customer_kunnrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcustomer_kunnrNull()
            Me(Me.tableReport.customer_kunnrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscustomer_nameNull() As Boolean
            Return Me.IsNull(Me.tableReport.customer_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcustomer_nameNull()
            Me(Me.tableReport.customer_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscustomer_adress_detailNull() As Boolean
            Return Me.IsNull(Me.tableReport.customer_adress_detailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcustomer_adress_detailNull()
            Me(Me.tableReport.customer_adress_detailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscustomer_adress_headNull() As Boolean
            Return Me.IsNull(Me.tableReport.customer_adress_headColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcustomer_adress_headNull()
            Me(Me.tableReport.customer_adress_headColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscontactsNull() As Boolean
            Return Me.IsNull(Me.tableReport.contactsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcontactsNull()
            Me(Me.tableReport.contactsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbranchNull() As Boolean
            Return Me.IsNull(Me.tableReport.branchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbranchNull()
            Me(Me.tableReport.branchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsconditionsNull() As Boolean
            Return Me.IsNull(Me.tableReport.conditionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetconditionsNull()
            Me(Me.tableReport.conditionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVerkaufsbüroNull() As Boolean
            Return Me.IsNull(Me.tableReport.VerkaufsbüroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVerkaufsbüroNull()
            Me(Me.tableReport.VerkaufsbüroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAbcklasseNull() As Boolean
            Return Me.IsNull(Me.tableReport.AbcklasseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAbcklasseNull()
            Me(Me.tableReport.AbcklasseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSeite_textNull() As Boolean
            Return Me.IsNull(Me.tableReport.Seite_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSeite_textNull()
            Me(Me.tableReport.Seite_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvon_textNull() As Boolean
            Return Me.IsNull(Me.tableReport.von_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvon_textNull()
            Me(Me.tableReport.von_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBranche_textNull() As Boolean
            Return Me.IsNull(Me.tableReport.Branche_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBranche_textNull()
            Me(Me.tableReport.Branche_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVerkaufsbüro_textNull() As Boolean
            Return Me.IsNull(Me.tableReport.Verkaufsbüro_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVerkaufsbüro_textNull()
            Me(Me.tableReport.Verkaufsbüro_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsABC_Klasse_textNull() As Boolean
            Return Me.IsNull(Me.tableReport.ABC_Klasse_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetABC_Klasse_textNull()
            Me(Me.tableReport.ABC_Klasse_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDebitor_textNull() As Boolean
            Return Me.IsNull(Me.tableReport.Debitor_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDebitor_textNull()
            Me(Me.tableReport.Debitor_textColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class saldenRow
        Inherits Global.System.Data.DataRow
        
        Private tablesalden As saldenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesalden = CType(Me.Table,saldenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jahr() As String
            Get
                Try 
                    Return CType(Me(Me.tablesalden.JahrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Jahr in Tabelle Salden ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesalden.JahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Umsatz() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesalden.UmsatzColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Umsatz in Tabelle Salden ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesalden.UmsatzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KumSaldo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesalden.KumSaldoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KumSaldo in Tabelle Salden ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesalden.KumSaldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soll() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesalden.SollColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Soll in Tabelle Salden ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesalden.SollColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Haben() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesalden.HabenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Haben in Tabelle Salden ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesalden.HabenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Skonto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesalden.SkontoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Skonto in Tabelle Salden ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesalden.SkontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Abzug() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesalden.AbzugColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Abzug in Tabelle Salden ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesalden.AbzugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zinsen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesalden.ZinsenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Zinsen in Tabelle Salden ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesalden.ZinsenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jahr_text() As String
            Get
                Try 
                    Return CType(Me(Me.tablesalden.Jahr_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Jahr_text in Tabelle Salden ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesalden.Jahr_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Umsatz_text() As String
            Get
                Try 
                    Return CType(Me(Me.tablesalden.Umsatz_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Umsatz_text in Tabelle Salden ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesalden.Umsatz_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KumSaldo_text() As String
            Get
                Try 
                    Return CType(Me(Me.tablesalden.KumSaldo_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KumSaldo_text in Tabelle Salden ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesalden.KumSaldo_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soll_text() As String
            Get
                Try 
                    Return CType(Me(Me.tablesalden.Soll_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Soll_text in Tabelle Salden ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesalden.Soll_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Haben_text() As String
            Get
                Try 
                    Return CType(Me(Me.tablesalden.Haben_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Haben_text in Tabelle Salden ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesalden.Haben_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Skonto_text() As String
            Get
                Try 
                    Return CType(Me(Me.tablesalden.Skonto_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Skonto_text in Tabelle Salden ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesalden.Skonto_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Abzug_text() As String
            Get
                Try 
                    Return CType(Me(Me.tablesalden.Abzug_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Abzug_text in Tabelle Salden ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesalden.Abzug_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zinsen_text() As String
            Get
                Try 
                    Return CType(Me(Me.tablesalden.Zinsen_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Zinsen_text in Tabelle Salden ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesalden.Zinsen_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Salden_text() As String
            Get
                Try 
                    Return CType(Me(Me.tablesalden.Salden_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Salden_text in Tabelle Salden ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesalden.Salden_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJahrNull() As Boolean
            Return Me.IsNull(Me.tablesalden.JahrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJahrNull()
            Me(Me.tablesalden.JahrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUmsatzNull() As Boolean
            Return Me.IsNull(Me.tablesalden.UmsatzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUmsatzNull()
            Me(Me.tablesalden.UmsatzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKumSaldoNull() As Boolean
            Return Me.IsNull(Me.tablesalden.KumSaldoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKumSaldoNull()
            Me(Me.tablesalden.KumSaldoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSollNull() As Boolean
            Return Me.IsNull(Me.tablesalden.SollColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSollNull()
            Me(Me.tablesalden.SollColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHabenNull() As Boolean
            Return Me.IsNull(Me.tablesalden.HabenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHabenNull()
            Me(Me.tablesalden.HabenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSkontoNull() As Boolean
            Return Me.IsNull(Me.tablesalden.SkontoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSkontoNull()
            Me(Me.tablesalden.SkontoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAbzugNull() As Boolean
            Return Me.IsNull(Me.tablesalden.AbzugColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAbzugNull()
            Me(Me.tablesalden.AbzugColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZinsenNull() As Boolean
            Return Me.IsNull(Me.tablesalden.ZinsenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZinsenNull()
            Me(Me.tablesalden.ZinsenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJahr_textNull() As Boolean
            Return Me.IsNull(Me.tablesalden.Jahr_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJahr_textNull()
            Me(Me.tablesalden.Jahr_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUmsatz_textNull() As Boolean
            Return Me.IsNull(Me.tablesalden.Umsatz_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUmsatz_textNull()
            Me(Me.tablesalden.Umsatz_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKumSaldo_textNull() As Boolean
            Return Me.IsNull(Me.tablesalden.KumSaldo_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKumSaldo_textNull()
            Me(Me.tablesalden.KumSaldo_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoll_textNull() As Boolean
            Return Me.IsNull(Me.tablesalden.Soll_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoll_textNull()
            Me(Me.tablesalden.Soll_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHaben_textNull() As Boolean
            Return Me.IsNull(Me.tablesalden.Haben_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHaben_textNull()
            Me(Me.tablesalden.Haben_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSkonto_textNull() As Boolean
            Return Me.IsNull(Me.tablesalden.Skonto_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSkonto_textNull()
            Me(Me.tablesalden.Skonto_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAbzug_textNull() As Boolean
            Return Me.IsNull(Me.tablesalden.Abzug_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAbzug_textNull()
            Me(Me.tablesalden.Abzug_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZinsen_textNull() As Boolean
            Return Me.IsNull(Me.tablesalden.Zinsen_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZinsen_textNull()
            Me(Me.tablesalden.Zinsen_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalden_textNull() As Boolean
            Return Me.IsNull(Me.tablesalden.Salden_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalden_textNull()
            Me(Me.tablesalden.Salden_textColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AufträgeRow
        Inherits Global.System.Data.DataRow
        
        Private tableAufträge As AufträgeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAufträge = CType(Me.Table,AufträgeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Auftrag_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableAufträge.Auftrag_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Auftrag_text in Tabelle Aufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAufträge.Auftrag_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Art_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableAufträge.Art_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Art_text in Tabelle Aufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAufträge.Art_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableAufträge.Status_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Status_text in Tabelle Aufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAufträge.Status_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bestellnummer_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableAufträge.Bestellnummer_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bestellnummer_text in Tabelle Aufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAufträge.Bestellnummer_textColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
