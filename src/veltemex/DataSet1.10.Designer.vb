Option Strict Off
Option Explicit On

Namespace veltemex
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AngeboteRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArtNull() As Boolean
            Return Me.IsNull(Me.tableAngebote.ArtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArtNull()
            Me(Me.tableAngebote.ArtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIhrZeichenNull() As Boolean
            Return Me.IsNull(Me.tableAngebote.IhrZeichenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIhrZeichenNull()
            Me(Me.tableAngebote.IhrZeichenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isgueltig_vonNull() As Boolean
            Return Me.IsNull(Me.tableAngebote.gueltig_vonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setgueltig_vonNull()
            Me(Me.tableAngebote.gueltig_vonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isgueltig_bisNull() As Boolean
            Return Me.IsNull(Me.tableAngebote.gueltig_bisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setgueltig_bisNull()
            Me(Me.tableAngebote.gueltig_bisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsErfasserNull() As Boolean
            Return Me.IsNull(Me.tableAngebote.ErfasserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetErfasserNull()
            Me(Me.tableAngebote.ErfasserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IserfasstamNull() As Boolean
            Return Me.IsNull(Me.tableAngebote.erfasstamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeterfasstamNull()
            Me(Me.tableAngebote.erfasstamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNettowertNull() As Boolean
            Return Me.IsNull(Me.tableAngebote.NettowertColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNettowertNull()
            Me(Me.tableAngebote.NettowertColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAngebote_textNull() As Boolean
            Return Me.IsNull(Me.tableAngebote.Angebote_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAngebote_textNull()
            Me(Me.tableAngebote.Angebote_textColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ArtikelRow
        Inherits Global.System.Data.DataRow
        
        Private tableArtikel As ArtikelDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArtikel = CType(Me.Table,ArtikelDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Artikel_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableArtikel.Artikel_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Artikel_text in Tabelle Artikel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArtikel.Artikel_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bezeichnung_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableArtikel.Bezeichnung_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bezeichnung_text in Tabelle Artikel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArtikel.Bezeichnung_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gesamtwert_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableArtikel.Gesamtwert_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Gesamtwert_text in Tabelle Artikel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArtikel.Gesamtwert_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Anteil_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableArtikel.Anteil_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Anteil_text in Tabelle Artikel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArtikel.Anteil_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Artikel() As String
            Get
                Try 
                    Return CType(Me(Me.tableArtikel.ArtikelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Artikel in Tabelle Artikel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArtikel.ArtikelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bezeichnung() As String
            Get
                Try 
                    Return CType(Me(Me.tableArtikel.BezeichnungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bezeichnung in Tabelle Artikel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArtikel.BezeichnungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gesamtwert() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArtikel.GesamtwertColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Gesamtwert in Tabelle Artikel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArtikel.GesamtwertColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Anteil() As String
            Get
                Try 
                    Return CType(Me(Me.tableArtikel.AnteilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Anteil in Tabelle Artikel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArtikel.AnteilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Artikelname_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableArtikel.Artikelname_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Artikelname_text in Tabelle Artikel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArtikel.Artikelname_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArtikel_textNull() As Boolean
            Return Me.IsNull(Me.tableArtikel.Artikel_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArtikel_textNull()
            Me(Me.tableArtikel.Artikel_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBezeichnung_textNull() As Boolean
            Return Me.IsNull(Me.tableArtikel.Bezeichnung_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBezeichnung_textNull()
            Me(Me.tableArtikel.Bezeichnung_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGesamtwert_textNull() As Boolean
            Return Me.IsNull(Me.tableArtikel.Gesamtwert_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGesamtwert_textNull()
            Me(Me.tableArtikel.Gesamtwert_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnteil_textNull() As Boolean
            Return Me.IsNull(Me.tableArtikel.Anteil_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnteil_textNull()
            Me(Me.tableArtikel.Anteil_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArtikelNull() As Boolean
            Return Me.IsNull(Me.tableArtikel.ArtikelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArtikelNull()
            Me(Me.tableArtikel.ArtikelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBezeichnungNull() As Boolean
            Return Me.IsNull(Me.tableArtikel.BezeichnungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBezeichnungNull()
            Me(Me.tableArtikel.BezeichnungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGesamtwertNull() As Boolean
            Return Me.IsNull(Me.tableArtikel.GesamtwertColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGesamtwertNull()
            Me(Me.tableArtikel.GesamtwertColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnteilNull() As Boolean
            Return Me.IsNull(Me.tableArtikel.AnteilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnteilNull()
            Me(Me.tableArtikel.AnteilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArtikelname_textNull() As Boolean
            Return Me.IsNull(Me.tableArtikel.Artikelname_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArtikelname_textNull()
            Me(Me.tableArtikel.Artikelname_textColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ZahlungRow
        Inherits Global.System.Data.DataRow
        
        Private tableZahlung As ZahlungDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZahlung = CType(Me.Table,ZahlungDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mahnsperre_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahlung.Mahnsperre_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Mahnsperre_text in Tabelle Zahlung ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahlung.Mahnsperre_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Liefersperre_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahlung.Liefersperre_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Liefersperre_text in Tabelle Zahlung ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahlung.Liefersperre_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kreditlimit_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahlung.Kreditlimit_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kreditlimit_text in Tabelle Zahlung ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahlung.Kreditlimit_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Auftragssperre_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahlung.Auftragssperre_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Auftragssperre_text in Tabelle Zahlung ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahlung.Auftragssperre_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fakturasperre_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahlung.Fakturasperre_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Fakturasperre_text in Tabelle Zahlung ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahlung.Fakturasperre_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zahlungsbedingungen_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahlung.Zahlungsbedingungen_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Zahlungsbedingungen_text in Tabelle Zahlung ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahlung.Zahlungsbedingungen_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mahnsperre() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahlung.MahnsperreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Mahnsperre in Tabelle Zahlung ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahlung.MahnsperreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Liefersperre() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahlung.LiefersperreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Liefersperre in Tabelle Zahlung ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahlung.LiefersperreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kreditlimit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZahlung.KreditlimitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kreditlimit in Tabelle Zahlung ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahlung.KreditlimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Auftragssperre() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahlung.AuftragssperreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Auftragssperre in Tabelle Zahlung ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahlung.AuftragssperreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fakturasperre() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahlung.FakturasperreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Fakturasperre in Tabelle Zahlung ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahlung.FakturasperreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zahlungsbedingungen() As String
            Get
                Try 
                    Return CType(Me(Me.tableZahlung.ZahlungsbedingungenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Zahlungsbedingungen in Tabelle Zahlung ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZahlung.ZahlungsbedingungenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMahnsperre_textNull() As Boolean
            Return Me.IsNull(Me.tableZahlung.Mahnsperre_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMahnsperre_textNull()
            Me(Me.tableZahlung.Mahnsperre_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLiefersperre_textNull() As Boolean
            Return Me.IsNull(Me.tableZahlung.Liefersperre_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLiefersperre_textNull()
            Me(Me.tableZahlung.Liefersperre_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKreditlimit_textNull() As Boolean
            Return Me.IsNull(Me.tableZahlung.Kreditlimit_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKreditlimit_textNull()
            Me(Me.tableZahlung.Kreditlimit_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAuftragssperre_textNull() As Boolean
            Return Me.IsNull(Me.tableZahlung.Auftragssperre_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAuftragssperre_textNull()
            Me(Me.tableZahlung.Auftragssperre_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFakturasperre_textNull() As Boolean
            Return Me.IsNull(Me.tableZahlung.Fakturasperre_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFakturasperre_textNull()
            Me(Me.tableZahlung.Fakturasperre_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZahlungsbedingungen_textNull() As Boolean
            Return Me.IsNull(Me.tableZahlung.Zahlungsbedingungen_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZahlungsbedingungen_textNull()
            Me(Me.tableZahlung.Zahlungsbedingungen_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMahnsperreNull() As Boolean
            Return Me.IsNull(Me.tableZahlung.MahnsperreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMahnsperreNull()
            Me(Me.tableZahlung.MahnsperreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLiefersperreNull() As Boolean
            Return Me.IsNull(Me.tableZahlung.LiefersperreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLiefersperreNull()
            Me(Me.tableZahlung.LiefersperreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKreditlimitNull() As Boolean
            Return Me.IsNull(Me.tableZahlung.KreditlimitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKreditlimitNull()
            Me(Me.tableZahlung.KreditlimitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAuftragssperreNull() As Boolean
            Return Me.IsNull(Me.tableZahlung.AuftragssperreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAuftragssperreNull()
            Me(Me.tableZahlung.AuftragssperreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFakturasperreNull() As Boolean
            Return Me.IsNull(Me.tableZahlung.FakturasperreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFakturasperreNull()
            Me(Me.tableZahlung.FakturasperreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZahlungsbedingungenNull() As Boolean
            Return Me.IsNull(Me.tableZahlung.ZahlungsbedingungenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZahlungsbedingungenNull()
            Me(Me.tableZahlung.ZahlungsbedingungenColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AnsprechpartnerRow
        Inherits Global.System.Data.DataRow
        
        Private tableAnsprechpartner As AnsprechpartnerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAnsprechpartner = CType(Me.Table,AnsprechpartnerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnsprechpartner.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Name in Tabelle Ansprechpartner ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnsprechpartner.NameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
