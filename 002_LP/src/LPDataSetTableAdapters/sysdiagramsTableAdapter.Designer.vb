Namespace LPDataSetTableAdapters
	
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.ComponentModel.ToolboxItem(true),  _
	 System.ComponentModel.DataObjectAttribute(true),  _
	 System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
	    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
	 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
	Public Class sysdiagramsTableAdapter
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
			tableMapping.DataSetTable = "sysdiagrams"
			tableMapping.ColumnMappings.Add("name", "name")
			tableMapping.ColumnMappings.Add("principal_id", "principal_id")
			tableMapping.ColumnMappings.Add("diagram_id", "diagram_id")
			tableMapping.ColumnMappings.Add("version", "version")
			tableMapping.ColumnMappings.Add("definition", "definition")
			Me._adapter.TableMappings.Add(tableMapping)
			Me._adapter.DeleteCommand = New System.Data.SQLite.SQLiteCommand()
			Me._adapter.DeleteCommand.Connection = Me.Connection
			Me._adapter.DeleteCommand.CommandText = "DELETE FROM [sysdiagrams] WHERE (([name] = @Original_name) AND ([principal_id] ="& _ 
				" @Original_principal_id) AND ([diagram_id] = @Original_diagram_id) AND ((@IsNul"& _ 
				"l_version = 1 AND [version] IS NULL) OR ([version] = @Original_version)) AND (("& _ 
				"@IsNull_definition = 1 AND [definition] IS NULL) OR ([definition] = @Original_d"& _ 
				"efinition)))"
			Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
			Dim param As System.Data.SQLite.SQLiteParameter = New System.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@Original_name"
			param.DbType = CType(System.Data.DbType.String,System.Data.DbType)
			param.SourceColumn = "name"
			param.SourceVersion = System.Data.DataRowVersion.Original
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New System.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@Original_principal_id"
			param.DbType = CType(System.Data.DbType.Int64,System.Data.DbType)
			param.DbType = CType(System.Data.DbType.Int64,System.Data.DbType)
			param.SourceColumn = "principal_id"
			param.SourceVersion = System.Data.DataRowVersion.Original
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New System.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@Original_diagram_id"
			param.DbType = CType(System.Data.DbType.Int64,System.Data.DbType)
			param.DbType = CType(System.Data.DbType.Int64,System.Data.DbType)
			param.SourceColumn = "diagram_id"
			param.SourceVersion = System.Data.DataRowVersion.Original
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New System.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@IsNull_version"
			param.DbType = CType(System.Data.DbType.Int32,System.Data.DbType)
			param.DbType = CType(System.Data.DbType.Int32,System.Data.DbType)
			param.SourceColumn = "version"
			param.SourceVersion = System.Data.DataRowVersion.Original
			param.SourceColumnNullMapping = true
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New System.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@Original_version"
			param.DbType = CType(System.Data.DbType.Int64,System.Data.DbType)
			param.DbType = CType(System.Data.DbType.Int64,System.Data.DbType)
			param.SourceColumn = "version"
			param.SourceVersion = System.Data.DataRowVersion.Original
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New System.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@IsNull_definition"
			param.DbType = CType(System.Data.DbType.Int32,System.Data.DbType)
			param.DbType = CType(System.Data.DbType.Int32,System.Data.DbType)
			param.SourceColumn = "definition"
			param.SourceVersion = System.Data.DataRowVersion.Original
			param.SourceColumnNullMapping = true
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New System.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@Original_definition"
			param.DbType = CType(System.Data.DbType.Binary,System.Data.DbType)
			param.DbType = CType(System.Data.DbType.Binary,System.Data.DbType)
			param.SourceColumn = "definition"
			param.SourceVersion = System.Data.DataRowVersion.Original
			Me._adapter.DeleteCommand.Parameters.Add(param)
			Me._adapter.InsertCommand = New System.Data.SQLite.SQLiteCommand()
			Me._adapter.InsertCommand.Connection = Me.Connection
			Me._adapter.InsertCommand.CommandText = "INSERT INTO [sysdiagrams] ([name], [principal_id], [version], [definition]) VALUE"& _ 
				"S (@name, @principal_id, @version, @definition)"
			Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
			param = New System.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@name"
			param.DbType = CType(System.Data.DbType.String,System.Data.DbType)
			param.SourceColumn = "name"
			Me._adapter.InsertCommand.Parameters.Add(param)
			param = New System.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@principal_id"
			param.DbType = CType(System.Data.DbType.Int64,System.Data.DbType)
			param.DbType = CType(System.Data.DbType.Int64,System.Data.DbType)
			param.SourceColumn = "principal_id"
			Me._adapter.InsertCommand.Parameters.Add(param)
			param = New System.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@version"
			param.DbType = CType(System.Data.DbType.Int64,System.Data.DbType)
			param.DbType = CType(System.Data.DbType.Int64,System.Data.DbType)
			param.SourceColumn = "version"
			Me._adapter.InsertCommand.Parameters.Add(param)
			param = New System.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@definition"
			param.DbType = CType(System.Data.DbType.Binary,System.Data.DbType)
			param.DbType = CType(System.Data.DbType.Binary,System.Data.DbType)
			param.SourceColumn = "definition"
			Me._adapter.InsertCommand.Parameters.Add(param)
			Me._adapter.UpdateCommand = New System.Data.SQLite.SQLiteCommand()
			Me._adapter.UpdateCommand.Connection = Me.Connection
			Me._adapter.UpdateCommand.CommandText = "UPDATE [sysdiagrams] SET [name] = @name, [principal_id] = @principal_id, [versio"& _ 
				"n] = @version, [definition] = @definition WHERE (([name] = @Original_name) AND (["& _ 
				"principal_id] = @Original_principal_id) AND ([diagram_id] = @Original_diagram_i"& _ 
				"d) AND ((@IsNull_version = 1 AND [version] IS NULL) OR ([version] = @Original_ve"& _ 
				"rsion)) AND ((@IsNull_definition = 1 AND [definition] IS NULL) OR ([definition] "& _ 
				"= @Original_definition)))"
			Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
			param = New System.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@name"
			param.DbType = CType(System.Data.DbType.String,System.Data.DbType)
			param.SourceColumn = "name"
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New System.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@principal_id"
			param.DbType = CType(System.Data.DbType.Int64,System.Data.DbType)
			param.DbType = CType(System.Data.DbType.Int64,System.Data.DbType)
			param.SourceColumn = "principal_id"
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New System.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@version"
			param.DbType = CType(System.Data.DbType.Int64,System.Data.DbType)
			param.DbType = CType(System.Data.DbType.Int64,System.Data.DbType)
			param.SourceColumn = "version"
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New System.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@definition"
			param.DbType = CType(System.Data.DbType.Binary,System.Data.DbType)
			param.DbType = CType(System.Data.DbType.Binary,System.Data.DbType)
			param.SourceColumn = "definition"
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New System.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@Original_name"
			param.DbType = CType(System.Data.DbType.String,System.Data.DbType)
			param.SourceColumn = "name"
			param.SourceVersion = System.Data.DataRowVersion.Original
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New System.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@Original_principal_id"
			param.DbType = CType(System.Data.DbType.Int64,System.Data.DbType)
			param.DbType = CType(System.Data.DbType.Int64,System.Data.DbType)
			param.SourceColumn = "principal_id"
			param.SourceVersion = System.Data.DataRowVersion.Original
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New System.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@Original_diagram_id"
			param.DbType = CType(System.Data.DbType.Int64,System.Data.DbType)
			param.DbType = CType(System.Data.DbType.Int64,System.Data.DbType)
			param.SourceColumn = "diagram_id"
			param.SourceVersion = System.Data.DataRowVersion.Original
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New System.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@IsNull_version"
			param.DbType = CType(System.Data.DbType.Int32,System.Data.DbType)
			param.DbType = CType(System.Data.DbType.Int32,System.Data.DbType)
			param.SourceColumn = "version"
			param.SourceVersion = System.Data.DataRowVersion.Original
			param.SourceColumnNullMapping = true
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New System.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@Original_version"
			param.DbType = CType(System.Data.DbType.Int64,System.Data.DbType)
			param.DbType = CType(System.Data.DbType.Int64,System.Data.DbType)
			param.SourceColumn = "version"
			param.SourceVersion = System.Data.DataRowVersion.Original
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New System.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@IsNull_definition"
			param.DbType = CType(System.Data.DbType.Int32,System.Data.DbType)
			param.DbType = CType(System.Data.DbType.Int32,System.Data.DbType)
			param.SourceColumn = "definition"
			param.SourceVersion = System.Data.DataRowVersion.Original
			param.SourceColumnNullMapping = true
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New System.Data.SQLite.SQLiteParameter()
			param.ParameterName = "@Original_definition"
			param.DbType = CType(System.Data.DbType.Binary,System.Data.DbType)
			param.DbType = CType(System.Data.DbType.Binary,System.Data.DbType)
			param.SourceColumn = "definition"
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
			Me._commandCollection = New System.Data.SQLite.SQLiteCommand(0) {}
			Me._commandCollection(0) = New System.Data.SQLite.SQLiteCommand()
			Me._commandCollection(0).Connection = Me.Connection
			Me._commandCollection(0).CommandText = "SELECT [name], [principal_id], [diagram_id], [version], [definition] FROM [sysdi"& _ 
				"agrams]"
			Me._commandCollection(0).CommandType = System.Data.CommandType.Text
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
		Public Overloads Overridable Function Fill(ByVal dataTable As LPDataSet.sysdiagramsDataTable) As Integer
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
		Public Overloads Overridable Function GetData() As LPDataSet.sysdiagramsDataTable
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			Dim dataTable As LPDataSet.sysdiagramsDataTable = New LPDataSet.sysdiagramsDataTable()
			Me.Adapter.Fill(dataTable)
			Return dataTable
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataTable As LPDataSet.sysdiagramsDataTable) As Integer
			Return Me.Adapter.Update(dataTable)
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataSet As LPDataSet) As Integer
			Return Me.Adapter.Update(dataSet, "sysdiagrams")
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
		Public Overloads Overridable Function Delete(ByVal Original_name As String, ByVal Original_principal_id As Long, ByVal Original_diagram_id As Long, ByVal Original_version As System.Nullable(Of Long), ByVal Original_definition() As Byte) As Integer
			If (Original_name Is Nothing) Then
				Throw New System.ArgumentNullException("Original_name")
			Else
				Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_name,String)
			End If
			Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_principal_id,Long)
			Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_diagram_id,Long)
			If (Original_version.HasValue = true) Then
				Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_version.Value,Long)
			Else
				Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(4).Value = System.DBNull.Value
			End If
			If (Original_definition Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(6).Value = System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_definition,Byte())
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
		Public Overloads Overridable Function Insert(ByVal name As String, ByVal principal_id As Long, ByVal version As System.Nullable(Of Long), ByVal definition() As Byte) As Integer
			If (name Is Nothing) Then
				Throw New System.ArgumentNullException("name")
			Else
				Me.Adapter.InsertCommand.Parameters(0).Value = CType(name,String)
			End If
			Me.Adapter.InsertCommand.Parameters(1).Value = CType(principal_id,Long)
			If (version.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(2).Value = CType(version.Value,Long)
			Else
				Me.Adapter.InsertCommand.Parameters(2).Value = System.DBNull.Value
			End If
			If (definition Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(3).Value = System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(3).Value = CType(definition,Byte())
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
		Public Overloads Overridable Function Update(ByVal name As String, ByVal principal_id As Long, ByVal version As System.Nullable(Of Long), ByVal definition() As Byte, ByVal Original_name As String, ByVal Original_principal_id As Long, ByVal Original_diagram_id As Long, ByVal Original_version As System.Nullable(Of Long), ByVal Original_definition() As Byte) As Integer
			If (name Is Nothing) Then
				Throw New System.ArgumentNullException("name")
			Else
				Me.Adapter.UpdateCommand.Parameters(0).Value = CType(name,String)
			End If
			Me.Adapter.UpdateCommand.Parameters(1).Value = CType(principal_id,Long)
			If (version.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(2).Value = CType(version.Value,Long)
			Else
				Me.Adapter.UpdateCommand.Parameters(2).Value = System.DBNull.Value
			End If
			If (definition Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(3).Value = System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(3).Value = CType(definition,Byte())
			End If
			If (Original_name Is Nothing) Then
				Throw New System.ArgumentNullException("Original_name")
			Else
				Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Original_name,String)
			End If
			Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Original_principal_id,Long)
			Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Original_diagram_id,Long)
			If (Original_version.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(7).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_version.Value,Long)
			Else
				Me.Adapter.UpdateCommand.Parameters(7).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(8).Value = System.DBNull.Value
			End If
			If (Original_definition Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(9).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(10).Value = System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(9).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_definition,Byte())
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
