Partial Public Class LPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SchuelerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Mutiert_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSchueler.Mutiert_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Mutiert_am in Tabelle Schueler ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchueler.Mutiert_amColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Mutierer() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSchueler.MutiererColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Mutierer in Tabelle Schueler ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchueler.MutiererColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsKlasseNrNull() As Boolean
            Return Me.IsNull(Me.tableSchueler.KlasseNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetKlasseNrNull()
            Me(Me.tableSchueler.KlasseNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableSchueler.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNameNull()
            Me(Me.tableSchueler.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsVornameNull() As Boolean
            Return Me.IsNull(Me.tableSchueler.VornameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetVornameNull()
            Me(Me.tableSchueler.VornameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBemerkungNull() As Boolean
            Return Me.IsNull(Me.tableSchueler.BemerkungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBemerkungNull()
            Me(Me.tableSchueler.BemerkungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAktivNull() As Boolean
            Return Me.IsNull(Me.tableSchueler.AktivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAktivNull()
            Me(Me.tableSchueler.AktivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsErstellt_amNull() As Boolean
            Return Me.IsNull(Me.tableSchueler.Erstellt_amColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetErstellt_amNull()
            Me(Me.tableSchueler.Erstellt_amColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMutiert_amNull() As Boolean
            Return Me.IsNull(Me.tableSchueler.Mutiert_amColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMutiert_amNull()
            Me(Me.tableSchueler.Mutiert_amColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMutiererNull() As Boolean
            Return Me.IsNull(Me.tableSchueler.MutiererColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMutiererNull()
            Me(Me.tableSchueler.MutiererColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class SchuelerBerufRow
        Inherits Global.System.Data.DataRow
        
        Private tableSchuelerBeruf As SchuelerBerufDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSchuelerBeruf = CType(Me.Table,SchuelerBerufDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SchuelerBerufNr() As Long
            Get
                Return CType(Me(Me.tableSchuelerBeruf.SchuelerBerufNrColumn),Long)
            End Get
            Set
                Me(Me.tableSchuelerBeruf.SchuelerBerufNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SchuelerNr() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSchuelerBeruf.SchuelerNrColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SchuelerNr in Tabelle SchuelerBeruf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchuelerBeruf.SchuelerNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BerufNr() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSchuelerBeruf.BerufNrColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BerufNr in Tabelle SchuelerBeruf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchuelerBeruf.BerufNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Bemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchuelerBeruf.BemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bemerkung in Tabelle SchuelerBeruf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchuelerBeruf.BemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Aktiv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSchuelerBeruf.AktivColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Aktiv in Tabelle SchuelerBeruf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchuelerBeruf.AktivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Erstellt_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSchuelerBeruf.Erstellt_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Erstellt_am in Tabelle SchuelerBeruf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchuelerBeruf.Erstellt_amColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Mutiert_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSchuelerBeruf.Mutiert_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Mutiert_am in Tabelle SchuelerBeruf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchuelerBeruf.Mutiert_amColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Mutierer() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSchuelerBeruf.MutiererColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Mutierer in Tabelle SchuelerBeruf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchuelerBeruf.MutiererColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Prioritaet() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSchuelerBeruf.PrioritaetColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Prioritaet in Tabelle SchuelerBeruf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchuelerBeruf.PrioritaetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSchuelerNrNull() As Boolean
            Return Me.IsNull(Me.tableSchuelerBeruf.SchuelerNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSchuelerNrNull()
            Me(Me.tableSchuelerBeruf.SchuelerNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBerufNrNull() As Boolean
            Return Me.IsNull(Me.tableSchuelerBeruf.BerufNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBerufNrNull()
            Me(Me.tableSchuelerBeruf.BerufNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBemerkungNull() As Boolean
            Return Me.IsNull(Me.tableSchuelerBeruf.BemerkungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBemerkungNull()
            Me(Me.tableSchuelerBeruf.BemerkungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAktivNull() As Boolean
            Return Me.IsNull(Me.tableSchuelerBeruf.AktivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAktivNull()
            Me(Me.tableSchuelerBeruf.AktivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsErstellt_amNull() As Boolean
            Return Me.IsNull(Me.tableSchuelerBeruf.Erstellt_amColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetErstellt_amNull()
            Me(Me.tableSchuelerBeruf.Erstellt_amColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMutiert_amNull() As Boolean
            Return Me.IsNull(Me.tableSchuelerBeruf.Mutiert_amColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMutiert_amNull()
            Me(Me.tableSchuelerBeruf.Mutiert_amColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMutiererNull() As Boolean
            Return Me.IsNull(Me.tableSchuelerBeruf.MutiererColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMutiererNull()
            Me(Me.tableSchuelerBeruf.MutiererColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPrioritaetNull() As Boolean
            Return Me.IsNull(Me.tableSchuelerBeruf.PrioritaetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPrioritaetNull()
            Me(Me.tableSchuelerBeruf.PrioritaetColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class ReportRow
        Inherits Global.System.Data.DataRow
        
        Private tableReport As ReportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReport = CType(Me.Table,ReportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ReportNr() As Long
            Get
                Return CType(Me(Me.tableReport.ReportNrColumn),Long)
            End Get
            Set
                Me(Me.tableReport.ReportNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Bezeichnung() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.BezeichnungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bezeichnung in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.BezeichnungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Aktiv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableReport.AktivColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Aktiv in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.AktivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Erstellt_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReport.Erstellt_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Erstellt_am in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.Erstellt_amColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Mutiert_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReport.Mutiert_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Mutiert_am in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.Mutiert_amColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Mutierer() As Long
            Get
                Try 
                    Return CType(Me(Me.tableReport.MutiererColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Mutierer in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.MutiererColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SQL_Statement() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.SQL_StatementColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SQL_Statement in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.SQL_StatementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBezeichnungNull() As Boolean
            Return Me.IsNull(Me.tableReport.BezeichnungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBezeichnungNull()
            Me(Me.tableReport.BezeichnungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAktivNull() As Boolean
            Return Me.IsNull(Me.tableReport.AktivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAktivNull()
            Me(Me.tableReport.AktivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsErstellt_amNull() As Boolean
            Return Me.IsNull(Me.tableReport.Erstellt_amColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetErstellt_amNull()
            Me(Me.tableReport.Erstellt_amColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMutiert_amNull() As Boolean
            Return Me.IsNull(Me.tableReport.Mutiert_amColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMutiert_amNull()
            Me(Me.tableReport.Mutiert_amColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMutiererNull() As Boolean
            Return Me.IsNull(Me.tableReport.MutiererColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMutiererNull()
            Me(Me.tableReport.MutiererColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSQL_StatementNull() As Boolean
            Return Me.IsNull(Me.tableReport.SQL_StatementColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSQL_StatementNull()
            Me(Me.tableReport.SQL_StatementColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class SQLAbfragenRow
        Inherits Global.System.Data.DataRow
        
        Private tableSQLAbfragen As SQLAbfragenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSQLAbfragen = CType(Me.Table,SQLAbfragenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SQLNr() As Integer
            Get
                Return CType(Me(Me.tableSQLAbfragen.SQLNrColumn),Integer)
            End Get
            Set
                Me(Me.tableSQLAbfragen.SQLNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SQLScript() As String
            Get
                Try 
                    Return CType(Me(Me.tableSQLAbfragen.SQLScriptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SQLScript in Tabelle SQLAbfragen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSQLAbfragen.SQLScriptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Beschreibung() As String
            Get
                Try 
                    Return CType(Me(Me.tableSQLAbfragen.BeschreibungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Beschreibung in Tabelle SQLAbfragen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSQLAbfragen.BeschreibungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Aktiv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSQLAbfragen.AktivColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Aktiv in Tabelle SQLAbfragen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSQLAbfragen.AktivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Erstellt_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSQLAbfragen.Erstellt_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Erstellt_am in Tabelle SQLAbfragen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSQLAbfragen.Erstellt_amColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Mutiert_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSQLAbfragen.Mutiert_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Mutiert_am in Tabelle SQLAbfragen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSQLAbfragen.Mutiert_amColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Mutierer() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSQLAbfragen.MutiererColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Mutierer in Tabelle SQLAbfragen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSQLAbfragen.MutiererColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSQLScriptNull() As Boolean
            Return Me.IsNull(Me.tableSQLAbfragen.SQLScriptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSQLScriptNull()
            Me(Me.tableSQLAbfragen.SQLScriptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBeschreibungNull() As Boolean
            Return Me.IsNull(Me.tableSQLAbfragen.BeschreibungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBeschreibungNull()
            Me(Me.tableSQLAbfragen.BeschreibungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAktivNull() As Boolean
            Return Me.IsNull(Me.tableSQLAbfragen.AktivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAktivNull()
            Me(Me.tableSQLAbfragen.AktivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsErstellt_amNull() As Boolean
            Return Me.IsNull(Me.tableSQLAbfragen.Erstellt_amColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetErstellt_amNull()
            Me(Me.tableSQLAbfragen.Erstellt_amColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMutiert_amNull() As Boolean
            Return Me.IsNull(Me.tableSQLAbfragen.Mutiert_amColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMutiert_amNull()
            Me(Me.tableSQLAbfragen.Mutiert_amColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMutiererNull() As Boolean
            Return Me.IsNull(Me.tableSQLAbfragen.MutiererColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMutiererNull()
            Me(Me.tableSQLAbfragen.MutiererColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class OptionenRow
        Inherits Global.System.Data.DataRow
        
        Private tableOptionen As OptionenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOptionen = CType(Me.Table,OptionenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Optionnr() As Long
            Get
                Return CType(Me(Me.tableOptionen.OptionnrColumn),Long)
            End Get
            Set
                Me(Me.tableOptionen.OptionnrColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
