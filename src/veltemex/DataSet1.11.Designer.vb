Option Strict Off
Option Explicit On

Namespace veltemex
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnsprechpartnerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Funktion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnsprechpartner.FunktionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Funktion in Tabelle Ansprechpartner ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnsprechpartner.FunktionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefon() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnsprechpartner.TelefonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Telefon in Tabelle Ansprechpartner ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnsprechpartner.TelefonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _E_Mail() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnsprechpartner._E_MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte E-Mail in Tabelle Ansprechpartner ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnsprechpartner._E_MailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnsprechpartner.Name_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Name_text in Tabelle Ansprechpartner ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnsprechpartner.Name_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Funktion_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnsprechpartner.Funktion_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Funktion_text in Tabelle Ansprechpartner ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnsprechpartner.Funktion_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefon_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnsprechpartner.Telefon_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Telefon_text in Tabelle Ansprechpartner ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnsprechpartner.Telefon_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ansprechpartner_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnsprechpartner.Ansprechpartner_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Ansprechpartner_text in Tabelle Ansprechpartner ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnsprechpartner.Ansprechpartner_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableAnsprechpartner.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableAnsprechpartner.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFunktionNull() As Boolean
            Return Me.IsNull(Me.tableAnsprechpartner.FunktionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFunktionNull()
            Me(Me.tableAnsprechpartner.FunktionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefonNull() As Boolean
            Return Me.IsNull(Me.tableAnsprechpartner.TelefonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefonNull()
            Me(Me.tableAnsprechpartner.TelefonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_E_MailNull() As Boolean
            Return Me.IsNull(Me.tableAnsprechpartner._E_MailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_E_MailNull()
            Me(Me.tableAnsprechpartner._E_MailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsName_textNull() As Boolean
            Return Me.IsNull(Me.tableAnsprechpartner.Name_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetName_textNull()
            Me(Me.tableAnsprechpartner.Name_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFunktion_textNull() As Boolean
            Return Me.IsNull(Me.tableAnsprechpartner.Funktion_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFunktion_textNull()
            Me(Me.tableAnsprechpartner.Funktion_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefon_textNull() As Boolean
            Return Me.IsNull(Me.tableAnsprechpartner.Telefon_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefon_textNull()
            Me(Me.tableAnsprechpartner.Telefon_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnsprechpartner_textNull() As Boolean
            Return Me.IsNull(Me.tableAnsprechpartner.Ansprechpartner_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnsprechpartner_textNull()
            Me(Me.tableAnsprechpartner.Ansprechpartner_textColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Umsatz_MaterialRow
        Inherits Global.System.Data.DataRow
        
        Private tableUmsatz_Material As Umsatz_MaterialDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUmsatz_Material = CType(Me.Table,Umsatz_MaterialDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Umsatz_pro_Materialart_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableUmsatz_Material.Umsatz_pro_Materialart_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Umsatz_pro_Materialart_text in Tabelle Umsatz_Material "& _ 
                            "ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUmsatz_Material.Umsatz_pro_Materialart_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kondmtext() As String
            Get
                Try 
                    Return CType(Me(Me.tableUmsatz_Material.kondmtextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kondmtext in Tabelle Umsatz_Material ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUmsatz_Material.kondmtextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property umnetwr0() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUmsatz_Material.umnetwr0Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte umnetwr0 in Tabelle Umsatz_Material ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUmsatz_Material.umnetwr0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property umnetwr1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUmsatz_Material.umnetwr1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte umnetwr1 in Tabelle Umsatz_Material ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUmsatz_Material.umnetwr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property umnetwr2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUmsatz_Material.umnetwr2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte umnetwr2 in Tabelle Umsatz_Material ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUmsatz_Material.umnetwr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property umnetwr3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUmsatz_Material.umnetwr3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte umnetwr3 in Tabelle Umsatz_Material ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUmsatz_Material.umnetwr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property umnetwr4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUmsatz_Material.umnetwr4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte umnetwr4 in Tabelle Umsatz_Material ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUmsatz_Material.umnetwr4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property umnetwr5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUmsatz_Material.umnetwr5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte umnetwr5 in Tabelle Umsatz_Material ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUmsatz_Material.umnetwr5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property umnetwr6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUmsatz_Material.umnetwr6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte umnetwr6 in Tabelle Umsatz_Material ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUmsatz_Material.umnetwr6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUmsatz_pro_Materialart_textNull() As Boolean
            Return Me.IsNull(Me.tableUmsatz_Material.Umsatz_pro_Materialart_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUmsatz_pro_Materialart_textNull()
            Me(Me.tableUmsatz_Material.Umsatz_pro_Materialart_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IskondmtextNull() As Boolean
            Return Me.IsNull(Me.tableUmsatz_Material.kondmtextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetkondmtextNull()
            Me(Me.tableUmsatz_Material.kondmtextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isumnetwr0Null() As Boolean
            Return Me.IsNull(Me.tableUmsatz_Material.umnetwr0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setumnetwr0Null()
            Me(Me.tableUmsatz_Material.umnetwr0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isumnetwr1Null() As Boolean
            Return Me.IsNull(Me.tableUmsatz_Material.umnetwr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setumnetwr1Null()
            Me(Me.tableUmsatz_Material.umnetwr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isumnetwr2Null() As Boolean
            Return Me.IsNull(Me.tableUmsatz_Material.umnetwr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setumnetwr2Null()
            Me(Me.tableUmsatz_Material.umnetwr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isumnetwr3Null() As Boolean
            Return Me.IsNull(Me.tableUmsatz_Material.umnetwr3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setumnetwr3Null()
            Me(Me.tableUmsatz_Material.umnetwr3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isumnetwr4Null() As Boolean
            Return Me.IsNull(Me.tableUmsatz_Material.umnetwr4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setumnetwr4Null()
            Me(Me.tableUmsatz_Material.umnetwr4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isumnetwr5Null() As Boolean
            Return Me.IsNull(Me.tableUmsatz_Material.umnetwr5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setumnetwr5Null()
            Me(Me.tableUmsatz_Material.umnetwr5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isumnetwr6Null() As Boolean
            Return Me.IsNull(Me.tableUmsatz_Material.umnetwr6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setumnetwr6Null()
            Me(Me.tableUmsatz_Material.umnetwr6Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Umsatz_BestellartRow
        Inherits Global.System.Data.DataRow
        
        Private tableUmsatz_Bestellart As Umsatz_BestellartDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUmsatz_Bestellart = CType(Me.Table,Umsatz_BestellartDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Umsatz_pro_Bestellart_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableUmsatz_Bestellart.Umsatz_pro_Bestellart_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Umsatz_pro_Bestellart_text in Tabelle Umsatz_Bestellart "& _ 
                            "ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUmsatz_Bestellart.Umsatz_pro_Bestellart_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Letzter_Auftrag_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableUmsatz_Bestellart.Letzter_Auftrag_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Letzter_Auftrag_text in Tabelle Umsatz_Bestellart ist DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableUmsatz_Bestellart.Letzter_Auftrag_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property in_Tausend_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableUmsatz_Bestellart.in_Tausend_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte in_Tausend_text in Tabelle Umsatz_Bestellart ist DBNull.",  _ 
                            e)
                End Try
            End Get
            Set
                Me(Me.tableUmsatz_Bestellart.in_Tausend_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Datum_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableUmsatz_Bestellart.Datum_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Datum_text in Tabelle Umsatz_Bestellart ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUmsatz_Bestellart.Datum_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Art_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableUmsatz_Bestellart.Art_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Art_text in Tabelle Umsatz_Bestellart ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUmsatz_Bestellart.Art_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AufNr_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableUmsatz_Bestellart.AufNr_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AufNr_text in Tabelle Umsatz_Bestellart ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUmsatz_Bestellart.AufNr_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aufträge_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableUmsatz_Bestellart.Aufträge_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Aufträge_text in Tabelle Umsatz_Bestellart ist DBNull.",  _ 
                            e)
                End Try
            End Get
            Set
                Me(Me.tableUmsatz_Bestellart.Aufträge_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Umsatz_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableUmsatz_Bestellart.Umsatz_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Umsatz_text in Tabelle Umsatz_Bestellart ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUmsatz_Bestellart.Umsatz_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jahr1_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableUmsatz_Bestellart.Jahr1_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Jahr1_text in Tabelle Umsatz_Bestellart ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUmsatz_Bestellart.Jahr1_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jahr2_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableUmsatz_Bestellart.Jahr2_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Jahr2_text in Tabelle Umsatz_Bestellart ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUmsatz_Bestellart.Jahr2_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property anzau1() As String
            Get
                Try 
                    Return CType(Me(Me.tableUmsatz_Bestellart.anzau1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte anzau1 in Tabelle Umsatz_Bestellart ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUmsatz_Bestellart.anzau1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property umnetwr1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUmsatz_Bestellart.umnetwr1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte umnetwr1 in Tabelle Umsatz_Bestellart ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUmsatz_Bestellart.umnetwr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property umnetw0() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUmsatz_Bestellart.umnetw0Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte umnetw0 in Tabelle Umsatz_Bestellart ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUmsatz_Bestellart.umnetw0Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
