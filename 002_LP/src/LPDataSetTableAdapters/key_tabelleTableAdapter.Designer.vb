Namespace LPDataSetTableAdapters
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class key_tabelleTableAdapter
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
            Me._adapter = New System.Data.SQLite.SQLiteDataAdapter
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "key_tabelle"
            tableMapping.ColumnMappings.Add("keynr", "keynr")
            tableMapping.ColumnMappings.Add("beschreibung", "beschreibung")
            tableMapping.ColumnMappings.Add("key_wert", "key_wert")
            tableMapping.ColumnMappings.Add("mandantnr", "mandantnr")
            tableMapping.ColumnMappings.Add("aktiv", "aktiv")
            tableMapping.ColumnMappings.Add("erstellt_am", "erstellt_am")
            tableMapping.ColumnMappings.Add("mutiert_am", "mutiert_am")
            tableMapping.ColumnMappings.Add("mutierer", "mutierer")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New System.Data.SQLite.SQLiteCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [key_tabelle] WHERE (([keynr] = @Original_keynr) AND ([beschreibung]"& _ 
                " = @Original_beschreibung) AND ([key_wert] = @Original_key_wert) AND ((@IsNull_ma"& _ 
                "ndantnr = 1 AND [mandantnr] IS NULL) OR ([mandantnr] = @Original_mandantnr)) AND "& _ 
                "((@IsNull_aktiv = 1 AND [aktiv] IS NULL) OR ([aktiv] = @Original_aktiv)) AND ((@"& _ 
                "IsNull_erstellt_am = 1 AND [erstellt_am] IS NULL) OR ([erstellt_am] = @Original_"& _ 
                "erstellt_am)) AND ((@IsNull_mutiert_am = 1 AND [mutiert_am] IS NULL) OR ([mutier"& _ 
                "t_am] = @Original_mutiert_am)) AND ((@IsNull_mutierer = 1 AND [mutierer] IS NULL"& _ 
                ") OR ([mutierer] = @Original_mutierer)))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim param As System.Data.SQLite.SQLiteParameter = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_keynr"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "keynr"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_beschreibung"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "beschreibung"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_key_wert"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "key_wert"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_mandantnr"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "mandantnr"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_mandantnr"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "mandantnr"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_aktiv"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "aktiv"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_aktiv"
            param.DbType = System.Data.DbType.Boolean
            param.DbType = System.Data.DbType.Boolean
            param.SourceColumn = "aktiv"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_erstellt_am"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "erstellt_am"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_erstellt_am"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.SourceColumn = "erstellt_am"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_mutiert_am"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "mutiert_am"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_mutiert_am"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.SourceColumn = "mutiert_am"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_mutierer"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "mutierer"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_mutierer"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "mutierer"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New System.Data.SQLite.SQLiteCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [key_tabelle] ([beschreibung], [key_wert], [mandantnr], [aktiv], [er"& _ 
                "stellt_am], [mutiert_am], [mutierer]) VALUES (@beschreibung, @key_wert, @mandant"& _ 
                "nr, @aktiv, @erstellt_am, @mutiert_am, @mutierer)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@beschreibung"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "beschreibung"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@key_wert"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "key_wert"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@mandantnr"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "mandantnr"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@aktiv"
            param.DbType = System.Data.DbType.Boolean
            param.DbType = System.Data.DbType.Boolean
            param.SourceColumn = "aktiv"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@erstellt_am"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.SourceColumn = "erstellt_am"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@mutiert_am"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.SourceColumn = "mutiert_am"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@mutierer"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "mutierer"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New System.Data.SQLite.SQLiteCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [key_tabelle] SET [beschreibung] = @beschreibung, [key_wert] = @key_wert, "& _ 
                "[mandantnr] = @mandantnr, [aktiv] = @aktiv, [erstellt_am] = @erstellt_am, [mutie"& _ 
                "rt_am] = @mutiert_am, [mutierer] = @mutierer WHERE (([keynr] = @Original_keynr) "& _ 
                "AND ([beschreibung] = @Original_beschreibung) AND ([key_wert] = @Original_key_we"& _ 
                "rt) AND ((@IsNull_mandantnr = 1 AND [mandantnr] IS NULL) OR ([mandantnr] = @Orig"& _ 
                "inal_mandantnr)) AND ((@IsNull_aktiv = 1 AND [aktiv] IS NULL) OR ([aktiv] = @Ori"& _ 
                "ginal_aktiv)) AND ((@IsNull_erstellt_am = 1 AND [erstellt_am] IS NULL) OR ([erst"& _ 
                "ellt_am] = @Original_erstellt_am)) AND ((@IsNull_mutiert_am = 1 AND [mutiert_am]"& _ 
                " IS NULL) OR ([mutiert_am] = @Original_mutiert_am)) AND ((@IsNull_mutierer = 1 A"& _ 
                "ND [mutierer] IS NULL) OR ([mutierer] = @Original_mutierer)))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@beschreibung"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "beschreibung"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@key_wert"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "key_wert"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@mandantnr"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "mandantnr"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@aktiv"
            param.DbType = System.Data.DbType.Boolean
            param.DbType = System.Data.DbType.Boolean
            param.SourceColumn = "aktiv"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@erstellt_am"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.SourceColumn = "erstellt_am"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@mutiert_am"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.SourceColumn = "mutiert_am"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@mutierer"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "mutierer"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_keynr"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "keynr"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_beschreibung"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "beschreibung"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_key_wert"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "key_wert"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_mandantnr"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "mandantnr"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_mandantnr"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "mandantnr"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_aktiv"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "aktiv"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_aktiv"
            param.DbType = System.Data.DbType.Boolean
            param.DbType = System.Data.DbType.Boolean
            param.SourceColumn = "aktiv"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_erstellt_am"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "erstellt_am"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_erstellt_am"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.SourceColumn = "erstellt_am"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_mutiert_am"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "mutiert_am"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_mutiert_am"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.SourceColumn = "mutiert_am"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_mutierer"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "mutierer"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_mutierer"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "mutierer"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New System.Data.SQLite.SQLiteConnection
            Me._connection.ConnectionString = My.MySettings.Default.LPConnectionString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SQLite.SQLiteCommand(1) {}
            Me._commandCollection(0) = New System.Data.SQLite.SQLiteCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [keynr], [beschreibung], [key_wert], [mandantnr], [aktiv], [erstellt_am], "& _ 
                "[mutiert_am], [mutierer] FROM [key_tabelle]"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1) = New System.Data.SQLite.SQLiteCommand
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT [keynr], [beschreibung], [key_wert], [mandantnr], [aktiv], [erstellt_am], "& _ 
                "[mutiert_am], [mutierer] FROM [key_tabelle] where beschreibung=@tablename"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            Dim param As System.Data.SQLite.SQLiteParameter = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@tablename"
            param.DbType = System.Data.DbType.String
            param.Size = 255
            param.SourceColumn = "beschreibung"
            Me._commandCollection(1).Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As LPDataSet.key_tabelleDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As LPDataSet.key_tabelleDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As LPDataSet.key_tabelleDataTable = New LPDataSet.key_tabelleDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTablename(ByVal dataTable As LPDataSet.key_tabelleDataTable, ByVal tablename As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (tablename Is Nothing) Then
                Throw New System.ArgumentNullException("tablename")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(tablename,String)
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
        Public Overloads Overridable Function GetDataByTablename(ByVal tablename As String) As LPDataSet.key_tabelleDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (tablename Is Nothing) Then
                Throw New System.ArgumentNullException("tablename")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(tablename,String)
            End If
            Dim dataTable As LPDataSet.key_tabelleDataTable = New LPDataSet.key_tabelleDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As LPDataSet.key_tabelleDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As LPDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "key_tabelle")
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
        Public Overloads Overridable Function Delete(ByVal Original_keynr As Long, ByVal Original_beschreibung As String, ByVal Original_key_wert As Long, ByVal Original_mandantnr As System.Nullable(Of Long), ByVal Original_aktiv As System.Nullable(Of Boolean), ByVal Original_erstellt_am As System.Nullable(Of Date), ByVal Original_mutiert_am As System.Nullable(Of Date), ByVal Original_mutierer As System.Nullable(Of Long)) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_keynr,Long)
            If (Original_beschreibung Is Nothing) Then
                Throw New System.ArgumentNullException("Original_beschreibung")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_beschreibung,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_key_wert,Long)
            If (Original_mandantnr.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_mandantnr.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = System.DBNull.Value
            End If
            If (Original_aktiv.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_aktiv.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = System.DBNull.Value
            End If
            If (Original_erstellt_am.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_erstellt_am.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = System.DBNull.Value
            End If
            If (Original_mutiert_am.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_mutiert_am.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = System.DBNull.Value
            End If
            If (Original_mutierer.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_mutierer.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = System.DBNull.Value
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
        Public Overloads Overridable Function Insert(ByVal beschreibung As String, ByVal key_wert As Long, ByVal mandantnr As System.Nullable(Of Long), ByVal aktiv As System.Nullable(Of Boolean), ByVal erstellt_am As System.Nullable(Of Date), ByVal mutiert_am As System.Nullable(Of Date), ByVal mutierer As System.Nullable(Of Long)) As Integer
            If (beschreibung Is Nothing) Then
                Throw New System.ArgumentNullException("beschreibung")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(beschreibung,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(key_wert,Long)
            If (mandantnr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(mandantnr.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = System.DBNull.Value
            End If
            If (aktiv.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(aktiv.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = System.DBNull.Value
            End If
            If (erstellt_am.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(erstellt_am.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
            End If
            If (mutiert_am.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(mutiert_am.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = System.DBNull.Value
            End If
            If (mutierer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(mutierer.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal beschreibung As String, ByVal key_wert As Long, ByVal mandantnr As System.Nullable(Of Long), ByVal aktiv As System.Nullable(Of Boolean), ByVal erstellt_am As System.Nullable(Of Date), ByVal mutiert_am As System.Nullable(Of Date), ByVal mutierer As System.Nullable(Of Long), ByVal Original_keynr As Long, ByVal Original_beschreibung As String, ByVal Original_key_wert As Long, ByVal Original_mandantnr As System.Nullable(Of Long), ByVal Original_aktiv As System.Nullable(Of Boolean), ByVal Original_erstellt_am As System.Nullable(Of Date), ByVal Original_mutiert_am As System.Nullable(Of Date), ByVal Original_mutierer As System.Nullable(Of Long)) As Integer
            If (beschreibung Is Nothing) Then
                Throw New System.ArgumentNullException("beschreibung")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(beschreibung,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(key_wert,Long)
            If (mandantnr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(mandantnr.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = System.DBNull.Value
            End If
            If (aktiv.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(aktiv.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = System.DBNull.Value
            End If
            If (erstellt_am.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(erstellt_am.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = System.DBNull.Value
            End If
            If (mutiert_am.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(mutiert_am.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = System.DBNull.Value
            End If
            If (mutierer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(mutierer.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_keynr,Long)
            If (Original_beschreibung Is Nothing) Then
                Throw New System.ArgumentNullException("Original_beschreibung")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_beschreibung,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_key_wert,Long)
            If (Original_mandantnr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_mandantnr.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = System.DBNull.Value
            End If
            If (Original_aktiv.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_aktiv.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = System.DBNull.Value
            End If
            If (Original_erstellt_am.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_erstellt_am.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = System.DBNull.Value
            End If
            If (Original_mutiert_am.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_mutiert_am.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = System.DBNull.Value
            End If
            If (Original_mutierer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_mutierer.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(19).Value = System.DBNull.Value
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
    End Class
    
End Namespace
