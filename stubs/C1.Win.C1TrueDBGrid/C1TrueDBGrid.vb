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
        Private m_allowAddNew As Boolean
        Private m_pending As DataRowView
        Private m_pendingEdited As Boolean

        Public Event AfterColUpdate(ByVal sender As Object, ByVal e As ColEventArgs)

        Public Sub New()
            m_view.Dock = DockStyle.Fill
            m_view.AutoGenerateColumns = False
            ' The new row is the grid's own pending row (see AddPendingRow), not the DataGridView's.
            m_view.AllowUserToAddRows = False
            Controls.Add(m_view)
            AddHandler m_view.CellValueChanged, AddressOf View_CellValueChanged
            AddHandler m_view.DataError, AddressOf View_DataError
            AddHandler m_view.RowPostPaint, AddressOf View_RowPostPaint
        End Sub

        ''' <summary>Whether a new row stands below the last one.</summary>
        Public Property AllowAddNew As Boolean
            Get
                Return m_allowAddNew
            End Get
            Set(ByVal value As Boolean)
                m_allowAddNew = value
                DropPendingRow()
                AddPendingRow()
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
            DropPendingRow()
            m_view.DataSource = Nothing
            m_view.ClearColumns()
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
            AddPendingRow()
        End Sub

        ''' <summary>
        ''' The new row: a row of the DataView that is not yet in the table. It goes into the table when the user
        ''' leaves it after editing it, and then a fresh one stands below it.
        ''' </summary>
        Friend Sub AddPendingRow()
            Dim view As DataView = TryCast(m_binding.DataSource, DataView)
            If Not m_allowAddNew OrElse view Is Nothing OrElse (m_pending IsNot Nothing AndAlso m_pending.IsNew) Then Return
            m_pending = view.AddNew()
            m_pendingEdited = False
        End Sub

        Private Sub DropPendingRow()
            If m_pending IsNot Nothing AndAlso m_pending.IsNew Then m_pending.CancelEdit()
            m_pending = Nothing
        End Sub

        ''' <summary>A new row that the user has not edited yet takes the columns' current defaults.</summary>
        Friend Sub RenewPendingRow()
            If m_pendingEdited Then Return
            DropPendingRow()
            AddPendingRow()
        End Sub

        Friend Function IsPending(ByVal rowIndex As Integer) As Boolean
            Return m_pending IsNot Nothing AndAlso m_pending.IsNew AndAlso rowIndex >= 0 AndAlso rowIndex = m_binding.IndexOf(m_pending)
        End Function

        Friend ReadOnly Property PendingEdited As Boolean
            Get
                Return m_pendingEdited
            End Get
        End Property

        ''' <summary>
        ''' Called when the user leaves the new row: an edited one goes into the table, an untouched one is dropped
        ''' (the caller adds it again). A row that the table refuses is reported, and the user stays on it.
        ''' </summary>
        Friend Function LeavePendingRow() As Boolean
            If Not m_pendingEdited Then
                DropPendingRow()
                Return True
            End If
            Try
                m_pending.EndEdit()
            Catch ex As DataException
                MessageBox.Show(ex.Message)
                Return False
            End Try
            m_pending = Nothing
            m_pendingEdited = False
            ' The view reports the stored row as added once more; the grid reads its rows anew.
            m_binding.ResetBindings(False)
            Return True
        End Function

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
            DropPendingRow()
            m_binding.Filter = String.Join(" AND ", parts)
            AddPendingRow()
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
            m_view.ClearColumns()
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
                ' A new row stays out of the table until the user leaves it; an edit of a stored row goes in at once.
                If IsPending(e.RowIndex) Then
                    m_pendingEdited = True
                Else
                    Try
                        m_binding.EndEdit()
                    Catch ex As DataException
                        m_binding.CancelEdit()
                        Throw
                    End Try
                End If
            Finally
                m_inColUpdate = False
            End Try
        End Sub

        ''' <summary>A value that the column can't take, or a row edit that the table refuses: the user is told and stays in the cell.</summary>
        Private Sub View_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs)
            MessageBox.Show(e.Exception.Message)
        End Sub

        ''' <summary>Marks the new row with a star in its header.</summary>
        Private Sub View_RowPostPaint(ByVal sender As Object, ByVal e As DataGridViewRowPostPaintEventArgs)
            If m_view.RowHeadersVisible AndAlso IsPending(e.RowIndex) Then
                e.Graphics.DrawString("*", m_view.Font, Brushes.Black, e.RowBounds.Left + 20, e.RowBounds.Top + 3)
            End If
        End Sub

        ''' <summary>
        ''' Mono's DataGridView keeps the current cell of a row that the filter or a new binding took away, and
        ''' leaving that cell fails. Its EndEdit puts the whole current row into the table when a cell's value
        ''' fails, and moving off a row does so too: so the cell's value is tried first, and the grid's new row
        ''' is put into the table or dropped before the user leaves it.
        ''' </summary>
        Private Class GridView
            Inherits DataGridView
            Private m_leaving As Boolean

            Private ReadOnly Property Grid As C1TrueDBGrid
                Get
                    Return DirectCast(Parent, C1TrueDBGrid)
                End Get
            End Property

            ''' <summary>Ends the cell's edit; a value its column can't take is reported (DataError) and the cell stays in edit.</summary>
            Private Function EndCellEdit() As Boolean
                Return Not IsCurrentCellInEditMode OrElse (CommitEdit(DataGridViewDataErrorContexts.Commit) AndAlso EndEdit())
            End Function

            ''' <summary>
            ''' Mono's DataGridView keeps its first shown column when its columns are replaced, and then paints past
            ''' their end: so it goes back to its first column (its own scroll handler runs on resize) before they go.
            ''' </summary>
            Friend Sub ClearColumns()
                HorizontalScrollBar.Value = 0
                OnResize(EventArgs.Empty)
                Columns.Clear()
            End Sub

            Protected Overrides Sub OnCellLeave(ByVal e As DataGridViewCellEventArgs)
                Try
                    MyBase.OnCellLeave(e)
                Catch ex As ArgumentOutOfRangeException
                End Try
            End Sub

            Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
                If EndCellEdit() Then MyBase.OnMouseDown(e)
            End Sub

            Protected Overrides Sub OnLeave(ByVal e As EventArgs)
                If Not EndCellEdit() Then CancelEdit()
                MyBase.OnLeave(e)
            End Sub

            Protected Overrides Function SetCurrentCellAddressCore(ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal setAnchorCellAddress As Boolean, ByVal validateCurrentCell As Boolean, ByVal throughMouseClick As Boolean) As Boolean
                If m_leaving OrElse CurrentCell Is Nothing Then Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
                If Not EndCellEdit() Then Return False
                If rowIndex = CurrentCell.RowIndex OrElse Not Grid.IsPending(CurrentCell.RowIndex) Then
                    Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
                End If
                m_leaving = True
                Try
                    Return Grid.LeavePendingRow() AndAlso MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
                Finally
                    Grid.AddPendingRow()
                    m_leaving = False
                End Try
            End Function

            ''' <summary>
            ''' Enter, Down, and Tab from the last shown column leave the row downward: an edited new row goes into
            ''' the table first, so that a fresh new row stands below it. Tab goes on to the next row's first shown
            ''' cell, which Mono's DataGridView misses when the columns after the cell are hidden.
            ''' </summary>
            Protected Overrides Function ProcessDataGridViewKey(ByVal e As KeyEventArgs) As Boolean
                If CurrentCell Is Nothing OrElse Not (e.KeyData = Keys.Return OrElse e.KeyData = Keys.Down OrElse e.KeyData = Keys.Tab) Then
                    Return MyBase.ProcessDataGridViewKey(e)
                End If
                If Not EndCellEdit() Then Return True
                Dim row As Integer = CurrentCell.RowIndex
                Dim shown = Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible)
                Dim tabOut As Boolean = e.KeyData = Keys.Tab AndAlso Not shown.Any(Function(c) c.Index > CurrentCell.ColumnIndex)
                If e.KeyData = Keys.Tab AndAlso Not tabOut Then Return MyBase.ProcessDataGridViewKey(e)
                Dim column As Integer = If(tabOut, shown.First().Index, CurrentCell.ColumnIndex)
                If Grid.IsPending(row) AndAlso Grid.PendingEdited Then
                    If Not Grid.LeavePendingRow() Then Return True
                    Grid.AddPendingRow()
                ElseIf Not tabOut Then
                    Return MyBase.ProcessDataGridViewKey(e)
                End If
                If row + 1 < RowCount Then CurrentCell = Rows(row + 1).Cells(column)
                Return True
            End Function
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
