Option Strict Off
Option Explicit On

Namespace veltemex
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AufträgeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Erfasser_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableAufträge.Erfasser_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Erfasser_text in Tabelle Aufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAufträge.Erfasser_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property erfasstam_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableAufträge.erfasstam_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte erfasstam_text in Tabelle Aufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAufträge.erfasstam_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nettowert_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableAufträge.Nettowert_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nettowert_text in Tabelle Aufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAufträge.Nettowert_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Auftrag() As String
            Get
                Try 
                    Return CType(Me(Me.tableAufträge.AuftragColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Auftrag in Tabelle Aufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAufträge.AuftragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Art() As String
            Get
                Try 
                    Return CType(Me(Me.tableAufträge.ArtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Art in Tabelle Aufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAufträge.ArtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableAufträge.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Status in Tabelle Aufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAufträge.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bestellnummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAufträge.BestellnummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bestellnummer in Tabelle Aufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAufträge.BestellnummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Erfasser() As String
            Get
                Try 
                    Return CType(Me(Me.tableAufträge.ErfasserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Erfasser in Tabelle Aufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAufträge.ErfasserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property erfasstam() As String
            Get
                Try 
                    Return CType(Me(Me.tableAufträge.erfasstamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte erfasstam in Tabelle Aufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAufträge.erfasstamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nettowert() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAufträge.NettowertColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nettowert in Tabelle Aufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAufträge.NettowertColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aufträge_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableAufträge.Aufträge_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Aufträge_text in Tabelle Aufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAufträge.Aufträge_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAuftrag_textNull() As Boolean
            Return Me.IsNull(Me.tableAufträge.Auftrag_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAuftrag_textNull()
            Me(Me.tableAufträge.Auftrag_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArt_textNull() As Boolean
            Return Me.IsNull(Me.tableAufträge.Art_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArt_textNull()
            Me(Me.tableAufträge.Art_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus_textNull() As Boolean
            Return Me.IsNull(Me.tableAufträge.Status_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus_textNull()
            Me(Me.tableAufträge.Status_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBestellnummer_textNull() As Boolean
            Return Me.IsNull(Me.tableAufträge.Bestellnummer_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBestellnummer_textNull()
            Me(Me.tableAufträge.Bestellnummer_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsErfasser_textNull() As Boolean
            Return Me.IsNull(Me.tableAufträge.Erfasser_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetErfasser_textNull()
            Me(Me.tableAufträge.Erfasser_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iserfasstam_textNull() As Boolean
            Return Me.IsNull(Me.tableAufträge.erfasstam_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seterfasstam_textNull()
            Me(Me.tableAufträge.erfasstam_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNettowert_textNull() As Boolean
            Return Me.IsNull(Me.tableAufträge.Nettowert_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNettowert_textNull()
            Me(Me.tableAufträge.Nettowert_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAuftragNull() As Boolean
            Return Me.IsNull(Me.tableAufträge.AuftragColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAuftragNull()
            Me(Me.tableAufträge.AuftragColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArtNull() As Boolean
            Return Me.IsNull(Me.tableAufträge.ArtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArtNull()
            Me(Me.tableAufträge.ArtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableAufträge.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableAufträge.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBestellnummerNull() As Boolean
            Return Me.IsNull(Me.tableAufträge.BestellnummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBestellnummerNull()
            Me(Me.tableAufträge.BestellnummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsErfasserNull() As Boolean
            Return Me.IsNull(Me.tableAufträge.ErfasserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetErfasserNull()
            Me(Me.tableAufträge.ErfasserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IserfasstamNull() As Boolean
            Return Me.IsNull(Me.tableAufträge.erfasstamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeterfasstamNull()
            Me(Me.tableAufträge.erfasstamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNettowertNull() As Boolean
            Return Me.IsNull(Me.tableAufträge.NettowertColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNettowertNull()
            Me(Me.tableAufträge.NettowertColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAufträge_textNull() As Boolean
            Return Me.IsNull(Me.tableAufträge.Aufträge_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAufträge_textNull()
            Me(Me.tableAufträge.Aufträge_textColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AngeboteRow
        Inherits Global.System.Data.DataRow
        
        Private tableAngebote As AngeboteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAngebote = CType(Me.Table,AngeboteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Angebot_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableAngebote.Angebot_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Angebot_text in Tabelle Angebote ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAngebote.Angebot_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Art_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableAngebote.Art_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Art_text in Tabelle Angebote ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAngebote.Art_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IhrZeichen_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableAngebote.IhrZeichen_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte IhrZeichen_text in Tabelle Angebote ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAngebote.IhrZeichen_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gueltig_von_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableAngebote.gueltig_von_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gueltig_von_text in Tabelle Angebote ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAngebote.gueltig_von_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gueltig_bis_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableAngebote.gueltig_bis_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gueltig_bis_text in Tabelle Angebote ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAngebote.gueltig_bis_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Erfasser_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableAngebote.Erfasser_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Erfasser_text in Tabelle Angebote ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAngebote.Erfasser_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property erfasstam_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableAngebote.erfasstam_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte erfasstam_text in Tabelle Angebote ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAngebote.erfasstam_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nettowert_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableAngebote.Nettowert_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nettowert_text in Tabelle Angebote ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAngebote.Nettowert_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Auftrag() As String
            Get
                Try 
                    Return CType(Me(Me.tableAngebote.AuftragColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Auftrag in Tabelle Angebote ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAngebote.AuftragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Art() As String
            Get
                Try 
                    Return CType(Me(Me.tableAngebote.ArtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Art in Tabelle Angebote ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAngebote.ArtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IhrZeichen() As String
            Get
                Try 
                    Return CType(Me(Me.tableAngebote.IhrZeichenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte IhrZeichen in Tabelle Angebote ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAngebote.IhrZeichenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gueltig_von() As String
            Get
                Try 
                    Return CType(Me(Me.tableAngebote.gueltig_vonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gueltig_von in Tabelle Angebote ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAngebote.gueltig_vonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gueltig_bis() As String
            Get
                Try 
                    Return CType(Me(Me.tableAngebote.gueltig_bisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gueltig_bis in Tabelle Angebote ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAngebote.gueltig_bisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Erfasser() As String
            Get
                Try 
                    Return CType(Me(Me.tableAngebote.ErfasserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Erfasser in Tabelle Angebote ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAngebote.ErfasserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property erfasstam() As String
            Get
                Try 
                    Return CType(Me(Me.tableAngebote.erfasstamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte erfasstam in Tabelle Angebote ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAngebote.erfasstamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nettowert() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAngebote.NettowertColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nettowert in Tabelle Angebote ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAngebote.NettowertColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Angebote_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableAngebote.Angebote_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Angebote_text in Tabelle Angebote ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAngebote.Angebote_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAngebot_textNull() As Boolean
            Return Me.IsNull(Me.tableAngebote.Angebot_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAngebot_textNull()
            Me(Me.tableAngebote.Angebot_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArt_textNull() As Boolean
            Return Me.IsNull(Me.tableAngebote.Art_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArt_textNull()
            Me(Me.tableAngebote.Art_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIhrZeichen_textNull() As Boolean
            Return Me.IsNull(Me.tableAngebote.IhrZeichen_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIhrZeichen_textNull()
            Me(Me.tableAngebote.IhrZeichen_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isgueltig_von_textNull() As Boolean
            Return Me.IsNull(Me.tableAngebote.gueltig_von_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setgueltig_von_textNull()
            Me(Me.tableAngebote.gueltig_von_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isgueltig_bis_textNull() As Boolean
            Return Me.IsNull(Me.tableAngebote.gueltig_bis_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setgueltig_bis_textNull()
            Me(Me.tableAngebote.gueltig_bis_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsErfasser_textNull() As Boolean
            Return Me.IsNull(Me.tableAngebote.Erfasser_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetErfasser_textNull()
            Me(Me.tableAngebote.Erfasser_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iserfasstam_textNull() As Boolean
            Return Me.IsNull(Me.tableAngebote.erfasstam_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seterfasstam_textNull()
            Me(Me.tableAngebote.erfasstam_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNettowert_textNull() As Boolean
            Return Me.IsNull(Me.tableAngebote.Nettowert_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNettowert_textNull()
            Me(Me.tableAngebote.Nettowert_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAuftragNull() As Boolean
            Return Me.IsNull(Me.tableAngebote.AuftragColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAuftragNull()
            Me(Me.tableAngebote.AuftragColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
