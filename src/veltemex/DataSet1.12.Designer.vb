Option Strict Off
Option Explicit On

Namespace veltemex
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub AngeboteRowChangeEventHandler(ByVal sender As Object, ByVal e As AngeboteRowChangeEvent)
    
    Public Delegate Sub AnsprechpartnerRowChangeEventHandler(ByVal sender As Object, ByVal e As AnsprechpartnerRowChangeEvent)
    
    Public Delegate Sub ArtikelRowChangeEventHandler(ByVal sender As Object, ByVal e As ArtikelRowChangeEvent)
    
    Public Delegate Sub AufträgeRowChangeEventHandler(ByVal sender As Object, ByVal e As AufträgeRowChangeEvent)
    
    Public Delegate Sub ReportRowChangeEventHandler(ByVal sender As Object, ByVal e As ReportRowChangeEvent)
    
    Public Delegate Sub Umsatz_BestellartRowChangeEventHandler(ByVal sender As Object, ByVal e As Umsatz_BestellartRowChangeEvent)
    
    Public Delegate Sub Umsatz_MaterialRowChangeEventHandler(ByVal sender As Object, ByVal e As Umsatz_MaterialRowChangeEvent)
    
    Public Delegate Sub ZahlungRowChangeEventHandler(ByVal sender As Object, ByVal e As ZahlungRowChangeEvent)
    
    Public Delegate Sub saldenRowChangeEventHandler(ByVal sender As Object, ByVal e As saldenRowChangeEvent)
    
    Partial Public Class Umsatz_BestellartRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property anzau0() As String
            Get
                Try 
                    Return CType(Me(Me.tableUmsatz_Bestellart.anzau0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte anzau0 in Tabelle Umsatz_Bestellart ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUmsatz_Bestellart.anzau0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property erdat() As String
            Get
                Try 
                    Return CType(Me(Me.tableUmsatz_Bestellart.erdatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte erdat in Tabelle Umsatz_Bestellart ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUmsatz_Bestellart.erdatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property zz_le_bel() As String
            Get
                Try 
                    Return CType(Me(Me.tableUmsatz_Bestellart.zz_le_belColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte zz_le_bel in Tabelle Umsatz_Bestellart ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUmsatz_Bestellart.zz_le_belColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property auart() As String
            Get
                Try 
                    Return CType(Me(Me.tableUmsatz_Bestellart.auartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte auart in Tabelle Umsatz_Bestellart ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUmsatz_Bestellart.auartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bsarktext() As String
            Get
                Try 
                    Return CType(Me(Me.tableUmsatz_Bestellart.bsarktextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte bsarktext in Tabelle Umsatz_Bestellart ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUmsatz_Bestellart.bsarktextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUmsatz_pro_Bestellart_textNull() As Boolean
            Return Me.IsNull(Me.tableUmsatz_Bestellart.Umsatz_pro_Bestellart_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUmsatz_pro_Bestellart_textNull()
            Me(Me.tableUmsatz_Bestellart.Umsatz_pro_Bestellart_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLetzter_Auftrag_textNull() As Boolean
            Return Me.IsNull(Me.tableUmsatz_Bestellart.Letzter_Auftrag_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLetzter_Auftrag_textNull()
            Me(Me.tableUmsatz_Bestellart.Letzter_Auftrag_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isin_Tausend_textNull() As Boolean
            Return Me.IsNull(Me.tableUmsatz_Bestellart.in_Tausend_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setin_Tausend_textNull()
            Me(Me.tableUmsatz_Bestellart.in_Tausend_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDatum_textNull() As Boolean
            Return Me.IsNull(Me.tableUmsatz_Bestellart.Datum_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDatum_textNull()
            Me(Me.tableUmsatz_Bestellart.Datum_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsArt_textNull() As Boolean
            Return Me.IsNull(Me.tableUmsatz_Bestellart.Art_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetArt_textNull()
            Me(Me.tableUmsatz_Bestellart.Art_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAufNr_textNull() As Boolean
            Return Me.IsNull(Me.tableUmsatz_Bestellart.AufNr_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAufNr_textNull()
            Me(Me.tableUmsatz_Bestellart.AufNr_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAufträge_textNull() As Boolean
            Return Me.IsNull(Me.tableUmsatz_Bestellart.Aufträge_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAufträge_textNull()
            Me(Me.tableUmsatz_Bestellart.Aufträge_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUmsatz_textNull() As Boolean
            Return Me.IsNull(Me.tableUmsatz_Bestellart.Umsatz_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUmsatz_textNull()
            Me(Me.tableUmsatz_Bestellart.Umsatz_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsJahr1_textNull() As Boolean
            Return Me.IsNull(Me.tableUmsatz_Bestellart.Jahr1_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetJahr1_textNull()
            Me(Me.tableUmsatz_Bestellart.Jahr1_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsJahr2_textNull() As Boolean
            Return Me.IsNull(Me.tableUmsatz_Bestellart.Jahr2_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetJahr2_textNull()
            Me(Me.tableUmsatz_Bestellart.Jahr2_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isanzau1Null() As Boolean
            Return Me.IsNull(Me.tableUmsatz_Bestellart.anzau1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setanzau1Null()
            Me(Me.tableUmsatz_Bestellart.anzau1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isumnetwr1Null() As Boolean
            Return Me.IsNull(Me.tableUmsatz_Bestellart.umnetwr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setumnetwr1Null()
            Me(Me.tableUmsatz_Bestellart.umnetwr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isumnetw0Null() As Boolean
            Return Me.IsNull(Me.tableUmsatz_Bestellart.umnetw0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setumnetw0Null()
            Me(Me.tableUmsatz_Bestellart.umnetw0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isanzau0Null() As Boolean
            Return Me.IsNull(Me.tableUmsatz_Bestellart.anzau0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setanzau0Null()
            Me(Me.tableUmsatz_Bestellart.anzau0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IserdatNull() As Boolean
            Return Me.IsNull(Me.tableUmsatz_Bestellart.erdatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeterdatNull()
            Me(Me.tableUmsatz_Bestellart.erdatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iszz_le_belNull() As Boolean
            Return Me.IsNull(Me.tableUmsatz_Bestellart.zz_le_belColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setzz_le_belNull()
            Me(Me.tableUmsatz_Bestellart.zz_le_belColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsauartNull() As Boolean
            Return Me.IsNull(Me.tableUmsatz_Bestellart.auartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetauartNull()
            Me(Me.tableUmsatz_Bestellart.auartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsbsarktextNull() As Boolean
            Return Me.IsNull(Me.tableUmsatz_Bestellart.bsarktextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetbsarktextNull()
            Me(Me.tableUmsatz_Bestellart.bsarktextColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class ReportRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ReportRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As ReportRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As ReportRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class saldenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As saldenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As saldenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As saldenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class AufträgeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AufträgeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As AufträgeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As AufträgeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class AngeboteRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AngeboteRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As AngeboteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As AngeboteRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class ArtikelRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ArtikelRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As ArtikelRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As ArtikelRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class ZahlungRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ZahlungRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As ZahlungRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As ZahlungRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class AnsprechpartnerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AnsprechpartnerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As AnsprechpartnerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As AnsprechpartnerRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class Umsatz_MaterialRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Umsatz_MaterialRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As Umsatz_MaterialRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As Umsatz_MaterialRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class Umsatz_BestellartRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Umsatz_BestellartRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As Umsatz_BestellartRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As Umsatz_BestellartRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace
