Option Strict Off
Option Explicit On

Partial Public Class LPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SchulhausRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMutiererNull() As Boolean
            Return Me.IsNull(Me.tableSchulhaus.MutiererColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMutiererNull()
            Me(Me.tableSchulhaus.MutiererColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class spaltenRow
        Inherits Global.System.Data.DataRow
        
        Private tablespalten As spaltenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespalten = CType(Me.Table,spaltenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eintragnr() As Long
            Get
                Return CType(Me(Me.tablespalten.eintragnrColumn),Long)
            End Get
            Set
                Me(Me.tablespalten.eintragnrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tabelle() As String
            Get
                Try 
                    Return CType(Me(Me.tablespalten.tabelleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte tabelle in Tabelle spalten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespalten.tabelleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tabellenspalte() As String
            Get
                Try 
                    Return CType(Me(Me.tablespalten.tabellenspalteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte tabellenspalte in Tabelle spalten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespalten.tabellenspalteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property spalte() As String
            Get
                Try 
                    Return CType(Me(Me.tablespalten.spalteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte spalte in Tabelle spalten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespalten.spalteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Readonly() As Boolean
            Get
                Return CType(Me(Me.tablespalten.ReadonlyColumn),Boolean)
            End Get
            Set
                Me(Me.tablespalten.ReadonlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property alsHacken() As Boolean
            Get
                Return CType(Me(Me.tablespalten.alsHackenColumn),Boolean)
            End Get
            Set
                Me(Me.tablespalten.alsHackenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Breite() As Long
            Get
                Try 
                    Return CType(Me(Me.tablespalten.BreiteColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Breite in Tabelle spalten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespalten.BreiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reihenfolge() As Long
            Get
                Try 
                    Return CType(Me(Me.tablespalten.ReihenfolgeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Reihenfolge in Tabelle spalten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespalten.ReihenfolgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tiptext() As String
            Get
                Try 
                    Return CType(Me(Me.tablespalten.tiptextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte tiptext in Tabelle spalten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespalten.tiptextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property aktiv() As Boolean
            Get
                Return CType(Me(Me.tablespalten.aktivColumn),Boolean)
            End Get
            Set
                Me(Me.tablespalten.aktivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property erstellt_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespalten.erstellt_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte erstellt_am in Tabelle spalten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespalten.erstellt_amColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mutiert_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespalten.mutiert_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mutiert_am in Tabelle spalten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespalten.mutiert_amColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mutierer() As Long
            Get
                Try 
                    Return CType(Me(Me.tablespalten.mutiererColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mutierer in Tabelle spalten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespalten.mutiererColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mandantnr() As Long
            Get
                Try 
                    Return CType(Me(Me.tablespalten.mandantnrColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mandantnr in Tabelle spalten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespalten.mandantnrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumberFormat() As String
            Get
                Try 
                    Return CType(Me(Me.tablespalten.NumberFormatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NumberFormat in Tabelle spalten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespalten.NumberFormatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstabelleNull() As Boolean
            Return Me.IsNull(Me.tablespalten.tabelleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettabelleNull()
            Me(Me.tablespalten.tabelleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstabellenspalteNull() As Boolean
            Return Me.IsNull(Me.tablespalten.tabellenspalteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettabellenspalteNull()
            Me(Me.tablespalten.tabellenspalteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsspalteNull() As Boolean
            Return Me.IsNull(Me.tablespalten.spalteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetspalteNull()
            Me(Me.tablespalten.spalteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBreiteNull() As Boolean
            Return Me.IsNull(Me.tablespalten.BreiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBreiteNull()
            Me(Me.tablespalten.BreiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReihenfolgeNull() As Boolean
            Return Me.IsNull(Me.tablespalten.ReihenfolgeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReihenfolgeNull()
            Me(Me.tablespalten.ReihenfolgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstiptextNull() As Boolean
            Return Me.IsNull(Me.tablespalten.tiptextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettiptextNull()
            Me(Me.tablespalten.tiptextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iserstellt_amNull() As Boolean
            Return Me.IsNull(Me.tablespalten.erstellt_amColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seterstellt_amNull()
            Me(Me.tablespalten.erstellt_amColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismutiert_amNull() As Boolean
            Return Me.IsNull(Me.tablespalten.mutiert_amColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmutiert_amNull()
            Me(Me.tablespalten.mutiert_amColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmutiererNull() As Boolean
            Return Me.IsNull(Me.tablespalten.mutiererColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmutiererNull()
            Me(Me.tablespalten.mutiererColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmandantnrNull() As Boolean
            Return Me.IsNull(Me.tablespalten.mandantnrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmandantnrNull()
            Me(Me.tablespalten.mandantnrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumberFormatNull() As Boolean
            Return Me.IsNull(Me.tablespalten.NumberFormatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumberFormatNull()
            Me(Me.tablespalten.NumberFormatColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class sysdiagramsRow
        Inherits Global.System.Data.DataRow
        
        Private tablesysdiagrams As sysdiagramsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesysdiagrams = CType(Me.Table,sysdiagramsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As String
            Get
                Return CType(Me(Me.tablesysdiagrams.nameColumn),String)
            End Get
            Set
                Me(Me.tablesysdiagrams.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property principal_id() As Long
            Get
                Return CType(Me(Me.tablesysdiagrams.principal_idColumn),Long)
            End Get
            Set
                Me(Me.tablesysdiagrams.principal_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property diagram_id() As Long
            Get
                Return CType(Me(Me.tablesysdiagrams.diagram_idColumn),Long)
            End Get
            Set
                Me(Me.tablesysdiagrams.diagram_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property version() As Long
            Get
                Try 
                    Return CType(Me(Me.tablesysdiagrams.versionColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte version in Tabelle sysdiagrams ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysdiagrams.versionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property definition() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablesysdiagrams.definitionColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte definition in Tabelle sysdiagrams ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysdiagrams.definitionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsversionNull() As Boolean
            Return Me.IsNull(Me.tablesysdiagrams.versionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetversionNull()
            Me(Me.tablesysdiagrams.versionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdefinitionNull() As Boolean
            Return Me.IsNull(Me.tablesysdiagrams.definitionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdefinitionNull()
            Me(Me.tablesysdiagrams.definitionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ZeitenRow
        Inherits Global.System.Data.DataRow
        
        Private tableZeiten As ZeitenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZeiten = CType(Me.Table,ZeitenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZeitNr() As Long
            Get
                Return CType(Me(Me.tableZeiten.ZeitNrColumn),Long)
            End Get
            Set
                Me(Me.tableZeiten.ZeitNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bezeichnung() As String
            Get
                Try 
                    Return CType(Me(Me.tableZeiten.BezeichnungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bezeichnung in Tabelle Zeiten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZeiten.BezeichnungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Beschreibung() As String
            Get
                Try 
                    Return CType(Me(Me.tableZeiten.BeschreibungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Beschreibung in Tabelle Zeiten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZeiten.BeschreibungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reihenfolge() As Long
            Get
                Try 
                    Return CType(Me(Me.tableZeiten.ReihenfolgeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Reihenfolge in Tabelle Zeiten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZeiten.ReihenfolgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aktiv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableZeiten.AktivColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Aktiv in Tabelle Zeiten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZeiten.AktivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Erstellt_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableZeiten.Erstellt_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Erstellt_am in Tabelle Zeiten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZeiten.Erstellt_amColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mutiert_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableZeiten.Mutiert_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Mutiert_am in Tabelle Zeiten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZeiten.Mutiert_amColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mutierer() As Long
            Get
                Try 
                    Return CType(Me(Me.tableZeiten.MutiererColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Mutierer in Tabelle Zeiten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZeiten.MutiererColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBezeichnungNull() As Boolean
            Return Me.IsNull(Me.tableZeiten.BezeichnungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBezeichnungNull()
            Me(Me.tableZeiten.BezeichnungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBeschreibungNull() As Boolean
            Return Me.IsNull(Me.tableZeiten.BeschreibungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBeschreibungNull()
            Me(Me.tableZeiten.BeschreibungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReihenfolgeNull() As Boolean
            Return Me.IsNull(Me.tableZeiten.ReihenfolgeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReihenfolgeNull()
            Me(Me.tableZeiten.ReihenfolgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAktivNull() As Boolean
            Return Me.IsNull(Me.tableZeiten.AktivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAktivNull()
            Me(Me.tableZeiten.AktivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsErstellt_amNull() As Boolean
            Return Me.IsNull(Me.tableZeiten.Erstellt_amColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetErstellt_amNull()
            Me(Me.tableZeiten.Erstellt_amColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMutiert_amNull() As Boolean
            Return Me.IsNull(Me.tableZeiten.Mutiert_amColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMutiert_amNull()
            Me(Me.tableZeiten.Mutiert_amColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMutiererNull() As Boolean
            Return Me.IsNull(Me.tableZeiten.MutiererColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMutiererNull()
            Me(Me.tableZeiten.MutiererColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SchuelerRow
        Inherits Global.System.Data.DataRow
        
        Private tableSchueler As SchuelerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSchueler = CType(Me.Table,SchuelerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchuelerNr() As Long
            Get
                Return CType(Me(Me.tableSchueler.SchuelerNrColumn),Long)
            End Get
            Set
                Me(Me.tableSchueler.SchuelerNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KlasseNr() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSchueler.KlasseNrColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KlasseNr in Tabelle Schueler ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchueler.KlasseNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchueler.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Name in Tabelle Schueler ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchueler.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vorname() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchueler.VornameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Vorname in Tabelle Schueler ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchueler.VornameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchueler.BemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bemerkung in Tabelle Schueler ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchueler.BemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aktiv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSchueler.AktivColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Aktiv in Tabelle Schueler ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchueler.AktivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Erstellt_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSchueler.Erstellt_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Erstellt_am in Tabelle Schueler ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchueler.Erstellt_amColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
