Partial Public Class LPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FirmaBerufRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mutierer() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFirmaBeruf.MutiererColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Mutierer in Tabelle FirmaBeruf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirmaBeruf.MutiererColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Anzahl() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFirmaBeruf.AnzahlColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Anzahl in Tabelle FirmaBeruf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirmaBeruf.AnzahlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirmaRow() As FirmaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Firma_FirmaBeruf")),FirmaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Firma_FirmaBeruf"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirmaNrNull() As Boolean
            Return Me.IsNull(Me.tableFirmaBeruf.FirmaNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirmaNrNull()
            Me(Me.tableFirmaBeruf.FirmaNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBerufnrNull() As Boolean
            Return Me.IsNull(Me.tableFirmaBeruf.BerufnrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBerufnrNull()
            Me(Me.tableFirmaBeruf.BerufnrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnsprechpartnerNrNull() As Boolean
            Return Me.IsNull(Me.tableFirmaBeruf.AnsprechpartnerNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnsprechpartnerNrNull()
            Me(Me.tableFirmaBeruf.AnsprechpartnerNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZeitNrNull() As Boolean
            Return Me.IsNull(Me.tableFirmaBeruf.ZeitNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZeitNrNull()
            Me(Me.tableFirmaBeruf.ZeitNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBemerkungNull() As Boolean
            Return Me.IsNull(Me.tableFirmaBeruf.BemerkungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBemerkungNull()
            Me(Me.tableFirmaBeruf.BemerkungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAktivNull() As Boolean
            Return Me.IsNull(Me.tableFirmaBeruf.AktivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAktivNull()
            Me(Me.tableFirmaBeruf.AktivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsErstellt_amNull() As Boolean
            Return Me.IsNull(Me.tableFirmaBeruf.Erstellt_amColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetErstellt_amNull()
            Me(Me.tableFirmaBeruf.Erstellt_amColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMutiert_amNull() As Boolean
            Return Me.IsNull(Me.tableFirmaBeruf.Mutiert_amColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMutiert_amNull()
            Me(Me.tableFirmaBeruf.Mutiert_amColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMutiererNull() As Boolean
            Return Me.IsNull(Me.tableFirmaBeruf.MutiererColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMutiererNull()
            Me(Me.tableFirmaBeruf.MutiererColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnzahlNull() As Boolean
            Return Me.IsNull(Me.tableFirmaBeruf.AnzahlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnzahlNull()
            Me(Me.tableFirmaBeruf.AnzahlColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class key_tabelleRow
        Inherits Global.System.Data.DataRow
        
        Private tablekey_tabelle As key_tabelleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablekey_tabelle = CType(Me.Table,key_tabelleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property keynr() As Long
            Get
                Return CType(Me(Me.tablekey_tabelle.keynrColumn),Long)
            End Get
            Set
                Me(Me.tablekey_tabelle.keynrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property beschreibung() As String
            Get
                Return CType(Me(Me.tablekey_tabelle.beschreibungColumn),String)
            End Get
            Set
                Me(Me.tablekey_tabelle.beschreibungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property key_wert() As Long
            Get
                Return CType(Me(Me.tablekey_tabelle.key_wertColumn),Long)
            End Get
            Set
                Me(Me.tablekey_tabelle.key_wertColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mandantnr() As Long
            Get
                Try 
                    Return CType(Me(Me.tablekey_tabelle.mandantnrColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mandantnr in Tabelle key_tabelle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekey_tabelle.mandantnrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property aktiv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablekey_tabelle.aktivColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte aktiv in Tabelle key_tabelle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekey_tabelle.aktivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property erstellt_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tablekey_tabelle.erstellt_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte erstellt_am in Tabelle key_tabelle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekey_tabelle.erstellt_amColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mutiert_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tablekey_tabelle.mutiert_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mutiert_am in Tabelle key_tabelle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekey_tabelle.mutiert_amColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mutierer() As Long
            Get
                Try 
                    Return CType(Me(Me.tablekey_tabelle.mutiererColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mutierer in Tabelle key_tabelle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekey_tabelle.mutiererColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmandantnrNull() As Boolean
            Return Me.IsNull(Me.tablekey_tabelle.mandantnrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmandantnrNull()
            Me(Me.tablekey_tabelle.mandantnrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaktivNull() As Boolean
            Return Me.IsNull(Me.tablekey_tabelle.aktivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaktivNull()
            Me(Me.tablekey_tabelle.aktivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iserstellt_amNull() As Boolean
            Return Me.IsNull(Me.tablekey_tabelle.erstellt_amColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seterstellt_amNull()
            Me(Me.tablekey_tabelle.erstellt_amColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismutiert_amNull() As Boolean
            Return Me.IsNull(Me.tablekey_tabelle.mutiert_amColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmutiert_amNull()
            Me(Me.tablekey_tabelle.mutiert_amColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmutiererNull() As Boolean
            Return Me.IsNull(Me.tablekey_tabelle.mutiererColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmutiererNull()
            Me(Me.tablekey_tabelle.mutiererColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class KlasseRow
        Inherits Global.System.Data.DataRow
        
        Private tableKlasse As KlasseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKlasse = CType(Me.Table,KlasseDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KlasseNr() As Long
            Get
                Return CType(Me(Me.tableKlasse.KlasseNrColumn),Long)
            End Get
            Set
                Me(Me.tableKlasse.KlasseNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchulhausNr() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKlasse.SchulhausNrColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SchulhausNr in Tabelle Klasse ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKlasse.SchulhausNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bezeichnung() As String
            Get
                Try 
                    Return CType(Me(Me.tableKlasse.BezeichnungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bezeichnung in Tabelle Klasse ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKlasse.BezeichnungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aktiv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableKlasse.AktivColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Aktiv in Tabelle Klasse ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKlasse.AktivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Erstellt_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKlasse.Erstellt_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Erstellt_am in Tabelle Klasse ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKlasse.Erstellt_amColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mutiert_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKlasse.Mutiert_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Mutiert_am in Tabelle Klasse ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKlasse.Mutiert_amColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mutierer() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKlasse.MutiererColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Mutierer in Tabelle Klasse ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKlasse.MutiererColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchulhausNrNull() As Boolean
            Return Me.IsNull(Me.tableKlasse.SchulhausNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchulhausNrNull()
            Me(Me.tableKlasse.SchulhausNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBezeichnungNull() As Boolean
            Return Me.IsNull(Me.tableKlasse.BezeichnungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBezeichnungNull()
            Me(Me.tableKlasse.BezeichnungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAktivNull() As Boolean
            Return Me.IsNull(Me.tableKlasse.AktivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAktivNull()
            Me(Me.tableKlasse.AktivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsErstellt_amNull() As Boolean
            Return Me.IsNull(Me.tableKlasse.Erstellt_amColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetErstellt_amNull()
            Me(Me.tableKlasse.Erstellt_amColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMutiert_amNull() As Boolean
            Return Me.IsNull(Me.tableKlasse.Mutiert_amColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMutiert_amNull()
            Me(Me.tableKlasse.Mutiert_amColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMutiererNull() As Boolean
            Return Me.IsNull(Me.tableKlasse.MutiererColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMutiererNull()
            Me(Me.tableKlasse.MutiererColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SchulhausRow
        Inherits Global.System.Data.DataRow
        
        Private tableSchulhaus As SchulhausDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSchulhaus = CType(Me.Table,SchulhausDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchulhausNr() As Long
            Get
                Return CType(Me(Me.tableSchulhaus.SchulhausNrColumn),Long)
            End Get
            Set
                Me(Me.tableSchulhaus.SchulhausNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bezeichnung() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchulhaus.BezeichnungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bezeichnung in Tabelle Schulhaus ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchulhaus.BezeichnungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Strasse() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchulhaus.StrasseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Strasse in Tabelle Schulhaus ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchulhaus.StrasseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PLZ() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSchulhaus.PLZColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PLZ in Tabelle Schulhaus ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchulhaus.PLZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ort() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchulhaus.OrtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Ort in Tabelle Schulhaus ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchulhaus.OrtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefon() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchulhaus.TelefonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Telefon in Tabelle Schulhaus ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchulhaus.TelefonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aktiv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSchulhaus.AktivColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Aktiv in Tabelle Schulhaus ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchulhaus.AktivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Erstellt_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSchulhaus.Erstellt_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Erstellt_am in Tabelle Schulhaus ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchulhaus.Erstellt_amColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mutiert_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSchulhaus.Mutiert_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Mutiert_am in Tabelle Schulhaus ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchulhaus.Mutiert_amColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mutierer() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSchulhaus.MutiererColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Mutierer in Tabelle Schulhaus ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchulhaus.MutiererColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBezeichnungNull() As Boolean
            Return Me.IsNull(Me.tableSchulhaus.BezeichnungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBezeichnungNull()
            Me(Me.tableSchulhaus.BezeichnungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrasseNull() As Boolean
            Return Me.IsNull(Me.tableSchulhaus.StrasseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrasseNull()
            Me(Me.tableSchulhaus.StrasseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPLZNull() As Boolean
            Return Me.IsNull(Me.tableSchulhaus.PLZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPLZNull()
            Me(Me.tableSchulhaus.PLZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrtNull() As Boolean
            Return Me.IsNull(Me.tableSchulhaus.OrtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrtNull()
            Me(Me.tableSchulhaus.OrtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefonNull() As Boolean
            Return Me.IsNull(Me.tableSchulhaus.TelefonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefonNull()
            Me(Me.tableSchulhaus.TelefonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAktivNull() As Boolean
            Return Me.IsNull(Me.tableSchulhaus.AktivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAktivNull()
            Me(Me.tableSchulhaus.AktivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsErstellt_amNull() As Boolean
            Return Me.IsNull(Me.tableSchulhaus.Erstellt_amColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetErstellt_amNull()
            Me(Me.tableSchulhaus.Erstellt_amColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMutiert_amNull() As Boolean
            Return Me.IsNull(Me.tableSchulhaus.Mutiert_amColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMutiert_amNull()
            Me(Me.tableSchulhaus.Mutiert_amColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
