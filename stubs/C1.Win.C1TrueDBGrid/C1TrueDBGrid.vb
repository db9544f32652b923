' Stand-in for the ComponentOne grid C1.Win.C1TrueDBGrid.C1TrueDBGrid, built on the Windows Forms DataGridView.
' It holds only the members that LP calls or that its designer files set.
Imports System.ComponentModel

Namespace C1.Win.C1TrueDBGrid

    Public Enum PresentationEnum
        Normal
        CheckBox
    End Enum

    Public Enum CellTipEnum
        NoCellTips
        Anchored
        Floating
    End Enum

    Public Enum TabActionEnum
        ControlNavigation
        ColumnNavigation
        GridNavigation
    End Enum

    Public Class ColEventArgs
        Inherits EventArgs
        Public ReadOnly ColIndex As Integer
        Public ReadOnly Column As C1DataColumn
        Public Sub New(ByVal colIndex As Integer, ByVal column As C1DataColumn)
            Me.ColIndex = colIndex
            Me.Column = column
        End Sub
    End Class

    Public Class PreviewInfo
        Public Property Location As Point
        Public Property Size As Size
        Public Property ZoomFactor As Double
    End Class

    Public Class PrintInfo
        Public Property PageSettings As System.Drawing.Printing.PageSettings
    End Class

    Public Class HeadingStyle
        Private ReadOnly m_grid As DataGridView
        Friend Sub New(ByVal grid As DataGridView)
            m_grid = grid
        End Sub
        Public Property WrapText As Boolean
            Get
                Return m_grid.ColumnHeadersDefaultCellStyle.WrapMode = DataGridViewTriState.True
            End Get
            Set(ByVal value As Boolean)
                m_grid.ColumnHeadersDefaultCellStyle.WrapMode = If(value, DataGridViewTriState.True, DataGridViewTriState.False)
            End Set
        End Property
    End Class

    ''' <summary>The grid: shows a DataTable through a DataGridView; its columns and single split describe what is shown.</summary>
    Public Class C1TrueDBGrid
        Inherits UserControl
        Implements ISupportInitialize

        Private ReadOnly m_view As New GridView
        Private ReadOnly m_binding As New BindingSource
        Private ReadOnly m_columns As New C1DataColumnCollection
        Private ReadOnly m_split As New Split(Me)
        Private m_dataSource As Object
        Private m_dataMember As String = ""
        Private m_inColUpdate As Boolean

        Public Event AfterColUpdate(ByVal sender As Object, ByVal e As ColEventArgs)

        Public Sub New()
            m_view.Dock = DockStyle.Fill
            m_view.AutoGenerateColumns = False
            Controls.Add(m_view)
            AddHandler m_view.CellValueChanged, AddressOf View_CellValueChanged
            AddHandler m_view.DefaultValuesNeeded, AddressOf View_DefaultValuesNeeded
        End Sub

        Public Property AllowAddNew As Boolean
            Get
                Return m_view.AllowUserToAddRows
            End Get
            Set(ByVal value As Boolean)
                m_view.AllowUserToAddRows = value
            End Set
        End Property

        Public Property AlternatingRows As Boolean
            Get
                Return Not m_view.AlternatingRowsDefaultCellStyle.BackColor.IsEmpty
            End Get
            Set(ByVal value As Boolean)
                m_view.AlternatingRowsDefaultCellStyle.BackColor = If(value, Color.AliceBlue, Color.Empty)
            End Set
        End Property

        Public Property CellTips As CellTipEnum
        Public Property FilterBar As Boolean
        Public Property GroupByCaption As String
        Public Property TabAction As TabActionEnum
        Public Property PropBag As String
        Public ReadOnly Property Images As New List(Of Image)
        Public ReadOnly Property PreviewInfo As New PreviewInfo
        Public ReadOnly Property PrintInfo As New PrintInfo

        Public ReadOnly Property HeadingStyle As HeadingStyle
            Get
                Return New HeadingStyle(m_view)
            End Get
        End Property

        Public ReadOnly Property Columns As C1DataColumnCollection
            Get
                Return m_columns
            End Get
        End Property

        Public ReadOnly Property Splits(ByVal index As Integer) As Split
            Get
                If index <> 0 Then Throw New ArgumentOutOfRangeException(NameOf(index))
                Return m_split
            End Get
        End Property

        ''' <summary>A DataTable, or a DataSet with DataMember naming its table.</summary>
        Public Property DataSource As Object
            Get
                Return m_dataSource
            End Get
            Set(ByVal value As Object)
                m_dataSource = value
                Bind()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return m_dataMember
            End Get
            Set(ByVal value As String)
                m_dataMember = If(value, "")
                ' A DataTable is bound as it is; only a DataSet is read through its member.
                If TypeOf m_dataSource Is DataSet Then Bind()
            End Set
        End Property

        ''' <summary>The row the user is on, also while a new row is being added.</summary>
        Friend ReadOnly Property CurrentRow As DataRowView
            Get
                Return TryCast(m_binding.Current, DataRowView)
            End Get
        End Property

        Friend ReadOnly Property View As DataGridView
            Get
                Return m_view
            End Get
        End Property

        Private Sub Bind()
            Dim table As DataTable = TryCast(m_dataSource, DataTable)
            If table Is Nothing AndAlso TypeOf m_dataSource Is DataSet AndAlso m_dataMember <> "" Then
                table = DirectCast(m_dataSource, DataSet).Tables(m_dataMember)
            End If
            m_view.CurrentCell = Nothing
            m_view.DataSource = Nothing
            m_view.Columns.Clear()
            m_columns.Clear()
            m_split.DisplayColumns.Clear()
            If table Is Nothing Then
                m_binding.DataSource = Nothing
                Return
            End If
            For Each dataColumn As DataColumn In table.Columns
                Dim column As New C1DataColumn(Me, dataColumn)
                m_columns.Add(column)
                m_split.DisplayColumns.Add(New C1DisplayColumn(column))
            Next
            ShowSplit()
            m_binding.DataSource = New DataView(table)
            m_view.DataSource = m_binding
        End Sub

        ''' <summary>Shows only the rows that match every column's FilterText.</summary>
        Friend Sub ApplyFilter()
            Dim parts As New List(Of String)
            For Each column As C1DataColumn In m_columns
                If column.FilterText = "" Then Continue For
                If column.DataType Is GetType(Boolean) Then
                    parts.Add("[" & column.DataField & "] = " & column.FilterText)
                Else
                    parts.Add("Convert([" & column.DataField & "], 'System.String') LIKE '%" & column.FilterText.Replace("'", "''") & "%'")
                End If
            Next
            m_binding.Filter = String.Join(" AND ", parts)
        End Sub

        ''' <summary>Puts the split's display columns on screen in their order; a column outside the split is hidden.</summary>
        Friend Sub ShowSplit()
            Dim shown As New List(Of DataGridViewColumn)
            For Each display As C1DisplayColumn In m_split.DisplayColumns
                display.Column.RenewGridColumn()
                display.GridColumn.Visible = display.Visible
                shown.Add(display.GridColumn)
            Next
            For Each column As C1DataColumn In m_columns
                If shown.Contains(column.GridColumn) Then Continue For
                column.RenewGridColumn()
                column.GridColumn.Visible = False
                shown.Add(column.GridColumn)
            Next
            m_view.CurrentCell = Nothing
            m_view.Columns.Clear()
            m_view.Columns.AddRange(shown.ToArray())
        End Sub

        Private Sub View_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            If m_inColUpdate OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim index As Integer = 0
            While m_columns(index).GridColumn IsNot m_view.Columns(e.ColumnIndex)
                index += 1
            End While
            m_inColUpdate = True
            Try
                RaiseEvent AfterColUpdate(Me, New ColEventArgs(index, m_columns(index)))
                m_binding.EndEdit()
            Finally
                m_inColUpdate = False
            End Try
        End Sub

        Private Sub View_DefaultValuesNeeded(ByVal sender As Object, ByVal e As DataGridViewRowEventArgs)
            For Each column As C1DataColumn In m_columns
                If column.DefaultValue IsNot Nothing Then e.Row.Cells(column.GridColumn.Index).Value = column.DefaultValue
            Next
        End Sub

        ''' <summary>
        ''' Mono's DataGridView adds a second row to an empty list when the user enters its new row (the added
        ''' row moves the position, which enters the new row again): the inner call is left out. It also keeps
        ''' the current cell of a row that the filter or a new binding took away, and leaving that cell fails.
        ''' </summary>
        Private Class GridView
            Inherits DataGridView
            Private m_addingRow As Boolean

            Protected Overrides Sub OnCellLeave(ByVal e As DataGridViewCellEventArgs)
                Try
                    MyBase.OnCellLeave(e)
                Catch ex As ArgumentOutOfRangeException
                End Try
            End Sub

            Protected Overrides Sub OnUserAddedRow(ByVal e As DataGridViewRowEventArgs)
                If m_addingRow Then Return
                m_addingRow = True
                Try
                    MyBase.OnUserAddedRow(e)
                Finally
                    m_addingRow = False
                End Try
            End Sub
        End Class

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Split
        Private ReadOnly m_displayColumns As C1DisplayColumnCollection
        Friend Sub New(ByVal grid As C1TrueDBGrid)
            m_displayColumns = New C1DisplayColumnCollection(grid)
        End Sub
        Public ReadOnly Property DisplayColumns As C1DisplayColumnCollection
            Get
                Return m_displayColumns
            End Get
        End Property
    End Class
End Namespace
