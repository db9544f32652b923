Namespace LPDataSetTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class FirmaBerufTableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As System.Data.SQLite.SQLiteDataAdapter
        
        Private _connection As System.Data.SQLite.SQLiteConnection
        
        Private _transaction As System.Data.SQLite.SQLiteTransaction
        
        Private _commandCollection() As System.Data.SQLite.SQLiteCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As System.Data.SQLite.SQLiteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As System.Data.SQLite.SQLiteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),System.Data.SQLite.SQLiteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Transaction() As System.Data.SQLite.SQLiteTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As System.Data.SQLite.SQLiteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New System.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "FirmaBeruf"
            tableMapping.ColumnMappings.Add("FirmaBerufNr", "FirmaBerufNr")
            tableMapping.ColumnMappings.Add("FirmaNr", "FirmaNr")
            tableMapping.ColumnMappings.Add("Berufnr", "Berufnr")
            tableMapping.ColumnMappings.Add("AnsprechpartnerNr", "AnsprechpartnerNr")
            tableMapping.ColumnMappings.Add("ZeitNr", "ZeitNr")
            tableMapping.ColumnMappings.Add("Bemerkung", "Bemerkung")
            tableMapping.ColumnMappings.Add("Aktiv", "Aktiv")
            tableMapping.ColumnMappings.Add("Erstellt_am", "Erstellt_am")
            tableMapping.ColumnMappings.Add("Mutiert_am", "Mutiert_am")
            tableMapping.ColumnMappings.Add("Mutierer", "Mutierer")
            tableMapping.ColumnMappings.Add("Anzahl", "Anzahl")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New System.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [FirmaBeruf] WHERE (([FirmaBerufNr] = @Original_FirmaBerufNr) AND (("& _ 
                "@IsNull_FirmaNr = 1 AND [FirmaNr] IS NULL) OR ([FirmaNr] = @Original_FirmaNr)) A"& _ 
                "ND ((@IsNull_Berufnr = 1 AND [Berufnr] IS NULL) OR ([Berufnr] = @Original_Berufn"& _ 
                "r)) AND ((@IsNull_AnsprechpartnerNr = 1 AND [AnsprechpartnerNr] IS NULL) OR ([An"& _ 
                "sprechpartnerNr] = @Original_AnsprechpartnerNr)) AND ((@IsNull_ZeitNr = 1 AND [Z"& _ 
                "eitNr] IS NULL) OR ([ZeitNr] = @Original_ZeitNr)) AND ((@IsNull_Bemerkung = 1 AN"& _ 
                "D [Bemerkung] IS NULL) OR ([Bemerkung] = @Original_Bemerkung)) AND ((@IsNull_Akt"& _ 
                "iv = 1 AND [Aktiv] IS NULL) OR ([Aktiv] = @Original_Aktiv)) AND ((@IsNull_Erstel"& _ 
                "lt_am = 1 AND [Erstellt_am] IS NULL) OR ([Erstellt_am] = @Original_Erstellt_am))"& _ 
                " AND ((@IsNull_Mutiert_am = 1 AND [Mutiert_am] IS NULL) OR ([Mutiert_am] = @Orig"& _ 
                "inal_Mutiert_am)) AND ((@IsNull_Mutierer = 1 AND [Mutierer] IS NULL) OR ([Mutier"& _ 
                "er] = @Original_Mutierer)) AND ((@IsNull_Anzahl = 1 AND [Anzahl] IS NULL) OR ([A"& _ 
                "nzahl] = @Original_Anzahl)))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim param As System.Data.SQLite.SQLiteParameter = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_FirmaBerufNr"
            param.DbType = System.Data.DbType.[Int64]
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "FirmaBerufNr"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_FirmaNr"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "FirmaNr"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_FirmaNr"
            param.DbType = System.Data.DbType.[Int64]
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "FirmaNr"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Berufnr"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "Berufnr"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Berufnr"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "Berufnr"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_AnsprechpartnerNr"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "AnsprechpartnerNr"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_AnsprechpartnerNr"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "AnsprechpartnerNr"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_ZeitNr"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "ZeitNr"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_ZeitNr"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "ZeitNr"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Bemerkung"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "Bemerkung"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Bemerkung"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "Bemerkung"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Aktiv"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "Aktiv"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Aktiv"
            param.DbType = System.Data.DbType.[Boolean]
            param.DbType = System.Data.DbType.[Boolean]
            param.SourceColumn = "Aktiv"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Erstellt_am"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "Erstellt_am"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Erstellt_am"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.SourceColumn = "Erstellt_am"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Mutiert_am"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "Mutiert_am"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Mutiert_am"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.SourceColumn = "Mutiert_am"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Mutierer"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "Mutierer"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Mutierer"
            param.DbType = System.Data.DbType.[Int64]
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "Mutierer"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Anzahl"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "Anzahl"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Anzahl"
            param.DbType = System.Data.DbType.[Int64]
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "Anzahl"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New System.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [FirmaBeruf] ([FirmaBerufNr], [FirmaNr], [Berufnr], [AnsprechpartnerN"& _ 
                "r], [ZeitNr], [Bemerkung], [Aktiv], [Erstellt_am], [Mutiert_am], [Mutierer], [An"& _ 
                "zahl]) VALUES (@FirmaBerufNr, @FirmaNr, @Berufnr, @AnsprechpartnerNr, @ZeitNr, @"& _ 
                "Bemerkung, @Aktiv, @Erstellt_am, @Mutiert_am, @Mutierer, @Anzahl)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@FirmaBerufNr"
            param.DbType = System.Data.DbType.[Int64]
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "FirmaBerufNr"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@FirmaNr"
            param.DbType = System.Data.DbType.[Int64]
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "FirmaNr"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Berufnr"
            param.DbType = System.Data.DbType.[Int64]
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "Berufnr"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@AnsprechpartnerNr"
            param.DbType = System.Data.DbType.[Int64]
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "AnsprechpartnerNr"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@ZeitNr"
            param.DbType = System.Data.DbType.[Int64]
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "ZeitNr"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Bemerkung"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "Bemerkung"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Aktiv"
            param.DbType = System.Data.DbType.[Boolean]
            param.DbType = System.Data.DbType.[Boolean]
            param.SourceColumn = "Aktiv"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Erstellt_am"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.SourceColumn = "Erstellt_am"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Mutiert_am"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.SourceColumn = "Mutiert_am"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Mutierer"
            param.DbType = System.Data.DbType.[Int64]
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "Mutierer"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Anzahl"
            param.DbType = System.Data.DbType.[Int64]
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "Anzahl"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New System.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [FirmaBeruf] SET [FirmaBerufNr] = @FirmaBerufNr, [FirmaNr] = @FirmaNr, [Be"& _ 
                "rufnr] = @Berufnr, [AnsprechpartnerNr] = @AnsprechpartnerNr, [ZeitNr] = @ZeitNr,"& _ 
                " [Bemerkung] = @Bemerkung, [Aktiv] = @Aktiv, [Erstellt_am] = @Erstellt_am, [Muti"& _ 
                "ert_am] = @Mutiert_am, [Mutierer] = @Mutierer, [Anzahl] = @Anzahl WHERE (([Firma"& _ 
                "BerufNr] = @Original_FirmaBerufNr) AND ((@IsNull_FirmaNr = 1 AND [FirmaNr] IS NUL"& _ 
                "L) OR ([FirmaNr] = @Original_FirmaNr)) AND ((@IsNull_Berufnr = 1 AND [Berufnr] I"& _ 
                "S NULL) OR ([Berufnr] = @Original_Berufnr)) AND ((@IsNull_AnsprechpartnerNr = 1 "& _ 
                "AND [AnsprechpartnerNr] IS NULL) OR ([AnsprechpartnerNr] = @Original_Ansprechpar"& _ 
                "tnerNr)) AND ((@IsNull_ZeitNr = 1 AND [ZeitNr] IS NULL) OR ([ZeitNr] = @Original"& _ 
                "_ZeitNr)) AND ((@IsNull_Bemerkung = 1 AND [Bemerkung] IS NULL) OR ([Bemerkung] ="& _ 
                " @Original_Bemerkung)) AND ((@IsNull_Aktiv = 1 AND [Aktiv] IS NULL) OR ([Aktiv] "& _ 
                "= @Original_Aktiv)) AND ((@IsNull_Erstellt_am = 1 AND [Erstellt_am] IS NULL) OR "& _ 
                "([Erstellt_am] = @Original_Erstellt_am)) AND ((@IsNull_Mutiert_am = 1 AND [Mutie"& _ 
                "rt_am] IS NULL) OR ([Mutiert_am] = @Original_Mutiert_am)) AND ((@IsNull_Mutierer "& _ 
                "= 1 AND [Mutierer] IS NULL) OR ([Mutierer] = @Original_Mutierer)) AND ((@IsNull_A"& _ 
                "nzahl = 1 AND [Anzahl] IS NULL) OR ([Anzahl] = @Original_Anzahl)))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@FirmaBerufNr"
            param.DbType = System.Data.DbType.[Int64]
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "FirmaBerufNr"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@FirmaNr"
            param.DbType = System.Data.DbType.[Int64]
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "FirmaNr"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Berufnr"
            param.DbType = System.Data.DbType.[Int64]
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "Berufnr"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@AnsprechpartnerNr"
            param.DbType = System.Data.DbType.[Int64]
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "AnsprechpartnerNr"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@ZeitNr"
            param.DbType = System.Data.DbType.[Int64]
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "ZeitNr"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Bemerkung"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "Bemerkung"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Aktiv"
            param.DbType = System.Data.DbType.[Boolean]
            param.DbType = System.Data.DbType.[Boolean]
            param.SourceColumn = "Aktiv"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Erstellt_am"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.SourceColumn = "Erstellt_am"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Mutiert_am"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.SourceColumn = "Mutiert_am"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Mutierer"
            param.DbType = System.Data.DbType.[Int64]
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "Mutierer"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Anzahl"
            param.DbType = System.Data.DbType.[Int64]
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "Anzahl"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_FirmaBerufNr"
            param.DbType = System.Data.DbType.[Int64]
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "FirmaBerufNr"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_FirmaNr"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "FirmaNr"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_FirmaNr"
            param.DbType = System.Data.DbType.[Int64]
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "FirmaNr"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Berufnr"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "Berufnr"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Berufnr"
            param.DbType = System.Data.DbType.[Int64]
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "Berufnr"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_AnsprechpartnerNr"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "AnsprechpartnerNr"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_AnsprechpartnerNr"
            param.DbType = System.Data.DbType.[Int64]
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "AnsprechpartnerNr"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_ZeitNr"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "ZeitNr"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_ZeitNr"
            param.DbType = System.Data.DbType.[Int64]
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "ZeitNr"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Bemerkung"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "Bemerkung"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Bemerkung"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "Bemerkung"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Aktiv"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "Aktiv"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Aktiv"
            param.DbType = System.Data.DbType.[Boolean]
            param.DbType = System.Data.DbType.[Boolean]
            param.SourceColumn = "Aktiv"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Erstellt_am"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "Erstellt_am"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Erstellt_am"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.SourceColumn = "Erstellt_am"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Mutiert_am"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "Mutiert_am"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Mutiert_am"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.SourceColumn = "Mutiert_am"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Mutierer"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "Mutierer"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Mutierer"
            param.DbType = System.Data.DbType.[Int64]
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "Mutierer"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Anzahl"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "Anzahl"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Anzahl"
            param.DbType = System.Data.DbType.[Int64]
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "Anzahl"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = Global.LP.My.MySettings.Default.LPConnectionString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SQLite.SQLiteCommand(1) {}
            Me._commandCollection(0) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT FirmaBerufNr, FirmaNr, Berufnr, AnsprechpartnerNr, ZeitNr, Bemerkung, Akt"& _ 
                "iv, Erstellt_am, Mutiert_am, Mutierer, Anzahl FROM FirmaBeruf"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        FirmaBeruf.FirmaBerufNr, FirmaBeruf.FirmaNr, FirmaBeruf.Berufnr"& _ 
                ", FirmaBeruf.AnsprechpartnerNr, FirmaBeruf.ZeitNr, FirmaBeruf.Bemerkung, FirmaBe"& _ 
                "ruf.Aktiv, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         FirmaBeruf.Erstellt_am, FirmaBeruf.Mutiert_am, FirmaBeruf.Mutierer, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "Firma.NameZ1 || Firma.NameZ2 || ', ' || Firma.PLZ || ' ' || Firma.Ort AS Firmenname, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Beruf.Bezeichnung AS Beruf, FirmaBeruf.Anzahl, Zeite"& _ 
                "n.Bezeichnung AS Zeit, Ansprechpartner.Name || ' ' || Ansprechpartner.vorname a"& _ 
                "s Ansprechpartner"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM            FirmaBeruf INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Beruf ON FirmaBeruf.Berufnr = Beruf.Berufnr INNER JOIN"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Firma ON FirmaBeruf.FirmaNr = Firma.FirmaNr INNER JOIN"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Zeiten ON FirmaBeruf.ZeitNr = Zeiten.ZeitNr INNER JOIN"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Ansprechpartner ON FirmaBeruf.AnsprechpartnerNr = Ansprechpart"& _ 
                "ner.AnsprechpartnerNr"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE        (FirmaBeruf.FirmaNr = @firmanr)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY Beruf, Zeiten.Reihenfolge"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            Dim param As System.Data.SQLite.SQLiteParameter = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@firmanr"
            param.DbType = System.Data.DbType.[Int64]
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "FirmaNr"
            Me._commandCollection(1).Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As LPDataSet.FirmaBerufDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As LPDataSet.FirmaBerufDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As LPDataSet.FirmaBerufDataTable = New LPDataSet.FirmaBerufDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByFirmaNr(ByVal dataTable As LPDataSet.FirmaBerufDataTable, ByVal firmanr As System.Nullable(Of Long)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (firmanr.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(firmanr.Value,Long)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByFirmaNr(ByVal firmanr As System.Nullable(Of Long)) As LPDataSet.FirmaBerufDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (firmanr.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(firmanr.Value,Long)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            End If
            Dim dataTable As LPDataSet.FirmaBerufDataTable = New LPDataSet.FirmaBerufDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As LPDataSet.FirmaBerufDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As LPDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "FirmaBeruf")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_FirmaBerufNr As Long, ByVal Original_FirmaNr As System.Nullable(Of Long), ByVal Original_Berufnr As System.Nullable(Of Long), ByVal Original_AnsprechpartnerNr As System.Nullable(Of Long), ByVal Original_ZeitNr As System.Nullable(Of Long), ByVal Original_Bemerkung As String, ByVal Original_Aktiv As System.Nullable(Of Boolean), ByVal Original_Erstellt_am As System.Nullable(Of Date), ByVal Original_Mutiert_am As System.Nullable(Of Date), ByVal Original_Mutierer As System.Nullable(Of Long), ByVal Original_Anzahl As System.Nullable(Of Long)) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_FirmaBerufNr,Long)
            If (Original_FirmaNr.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_FirmaNr.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = System.DBNull.Value
            End If
            If (Original_Berufnr.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Berufnr.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = System.DBNull.Value
            End If
            If (Original_AnsprechpartnerNr.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_AnsprechpartnerNr.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = System.DBNull.Value
            End If
            If (Original_ZeitNr.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_ZeitNr.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = System.DBNull.Value
            End If
            If (Original_Bemerkung Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Bemerkung,String)
            End If
            If (Original_Aktiv.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Aktiv.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = System.DBNull.Value
            End If
            If (Original_Erstellt_am.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Erstellt_am.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = System.DBNull.Value
            End If
            If (Original_Mutiert_am.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Mutiert_am.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = System.DBNull.Value
            End If
            If (Original_Mutierer.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Mutierer.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = System.DBNull.Value
            End If
            If (Original_Anzahl.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Anzahl.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal FirmaBerufNr As Long, ByVal FirmaNr As System.Nullable(Of Long), ByVal Berufnr As System.Nullable(Of Long), ByVal AnsprechpartnerNr As System.Nullable(Of Long), ByVal ZeitNr As System.Nullable(Of Long), ByVal Bemerkung As String, ByVal Aktiv As System.Nullable(Of Boolean), ByVal Erstellt_am As System.Nullable(Of Date), ByVal Mutiert_am As System.Nullable(Of Date), ByVal Mutierer As System.Nullable(Of Long), ByVal Anzahl As System.Nullable(Of Long)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(FirmaBerufNr,Long)
            If (FirmaNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(FirmaNr.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = System.DBNull.Value
            End If
            If (Berufnr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Berufnr.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = System.DBNull.Value
            End If
            If (AnsprechpartnerNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(AnsprechpartnerNr.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = System.DBNull.Value
            End If
            If (ZeitNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ZeitNr.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
            End If
            If (Bemerkung Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Bemerkung,String)
            End If
            If (Aktiv.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Aktiv.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = System.DBNull.Value
            End If
            If (Erstellt_am.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Erstellt_am.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = System.DBNull.Value
            End If
            If (Mutiert_am.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Mutiert_am.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = System.DBNull.Value
            End If
            If (Mutierer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Mutierer.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = System.DBNull.Value
            End If
            If (Anzahl.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Anzahl.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal FirmaBerufNr As Long, ByVal FirmaNr As System.Nullable(Of Long), ByVal Berufnr As System.Nullable(Of Long), ByVal AnsprechpartnerNr As System.Nullable(Of Long), ByVal ZeitNr As System.Nullable(Of Long), ByVal Bemerkung As String, ByVal Aktiv As System.Nullable(Of Boolean), ByVal Erstellt_am As System.Nullable(Of Date), ByVal Mutiert_am As System.Nullable(Of Date), ByVal Mutierer As System.Nullable(Of Long), ByVal Anzahl As System.Nullable(Of Long), ByVal Original_FirmaBerufNr As Long, ByVal Original_FirmaNr As System.Nullable(Of Long), ByVal Original_Berufnr As System.Nullable(Of Long), ByVal Original_AnsprechpartnerNr As System.Nullable(Of Long), ByVal Original_ZeitNr As System.Nullable(Of Long), ByVal Original_Bemerkung As String, ByVal Original_Aktiv As System.Nullable(Of Boolean), ByVal Original_Erstellt_am As System.Nullable(Of Date), ByVal Original_Mutiert_am As System.Nullable(Of Date), ByVal Original_Mutierer As System.Nullable(Of Long), ByVal Original_Anzahl As System.Nullable(Of Long)) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(FirmaBerufNr,Long)
            If (FirmaNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(FirmaNr.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = System.DBNull.Value
            End If
            If (Berufnr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Berufnr.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = System.DBNull.Value
            End If
            If (AnsprechpartnerNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(AnsprechpartnerNr.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = System.DBNull.Value
            End If
            If (ZeitNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ZeitNr.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = System.DBNull.Value
            End If
            If (Bemerkung Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Bemerkung,String)
            End If
            If (Aktiv.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Aktiv.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = System.DBNull.Value
            End If
            If (Erstellt_am.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Erstellt_am.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = System.DBNull.Value
            End If
            If (Mutiert_am.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Mutiert_am.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = System.DBNull.Value
            End If
            If (Mutierer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Mutierer.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = System.DBNull.Value
            End If
            If (Anzahl.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Anzahl.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_FirmaBerufNr,Long)
            If (Original_FirmaNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_FirmaNr.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = System.DBNull.Value
            End If
            If (Original_Berufnr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Berufnr.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = System.DBNull.Value
            End If
            If (Original_AnsprechpartnerNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_AnsprechpartnerNr.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = System.DBNull.Value
            End If
            If (Original_ZeitNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_ZeitNr.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(19).Value = System.DBNull.Value
            End If
            If (Original_Bemerkung Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(21).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Bemerkung,String)
            End If
            If (Original_Aktiv.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Aktiv.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(23).Value = System.DBNull.Value
            End If
            If (Original_Erstellt_am.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Erstellt_am.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(25).Value = System.DBNull.Value
            End If
            If (Original_Mutiert_am.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Mutiert_am.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(27).Value = System.DBNull.Value
            End If
            If (Original_Mutierer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Mutierer.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(29).Value = System.DBNull.Value
            End If
            If (Original_Anzahl.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Anzahl.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal FirmaNr As System.Nullable(Of Long), ByVal Berufnr As System.Nullable(Of Long), ByVal AnsprechpartnerNr As System.Nullable(Of Long), ByVal ZeitNr As System.Nullable(Of Long), ByVal Bemerkung As String, ByVal Aktiv As System.Nullable(Of Boolean), ByVal Erstellt_am As System.Nullable(Of Date), ByVal Mutiert_am As System.Nullable(Of Date), ByVal Mutierer As System.Nullable(Of Long), ByVal Anzahl As System.Nullable(Of Long), ByVal Original_FirmaBerufNr As Long, ByVal Original_FirmaNr As System.Nullable(Of Long), ByVal Original_Berufnr As System.Nullable(Of Long), ByVal Original_AnsprechpartnerNr As System.Nullable(Of Long), ByVal Original_ZeitNr As System.Nullable(Of Long), ByVal Original_Bemerkung As String, ByVal Original_Aktiv As System.Nullable(Of Boolean), ByVal Original_Erstellt_am As System.Nullable(Of Date), ByVal Original_Mutiert_am As System.Nullable(Of Date), ByVal Original_Mutierer As System.Nullable(Of Long), ByVal Original_Anzahl As System.Nullable(Of Long)) As Integer
            Return Me.Update(Original_FirmaBerufNr, FirmaNr, Berufnr, AnsprechpartnerNr, ZeitNr, Bemerkung, Aktiv, Erstellt_am, Mutiert_am, Mutierer, Anzahl, Original_FirmaBerufNr, Original_FirmaNr, Original_Berufnr, Original_AnsprechpartnerNr, Original_ZeitNr, Original_Bemerkung, Original_Aktiv, Original_Erstellt_am, Original_Mutiert_am, Original_Mutierer, Original_Anzahl)
        End Function
    End Class
    
End Namespace
