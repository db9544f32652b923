' Stand-in for the columns of the ComponentOne grid C1.Win.C1TrueDBGrid: data columns and the display columns of a split.
Imports System.Collections

Namespace C1.Win.C1TrueDBGrid

    Public Class ValueItems
        Private ReadOnly m_grid As C1TrueDBGrid
        Private m_presentation As PresentationEnum

        Friend Sub New(ByVal grid As C1TrueDBGrid)
            m_grid = grid
        End Sub

        ''' <summary>CheckBox shows the column's values as check boxes.</summary>
        Public Property Presentation As PresentationEnum
            Get
                Return m_presentation
            End Get
            Set(ByVal value As PresentationEnum)
                m_presentation = value
                m_grid.ShowSplit()
            End Set
        End Property

        Public Property DefaultItem As Object
    End Class

    ''' <summary>A check box for a column of any type: ticked for True or a non-zero number. A click stores True or False, which the grid converts to the column's own type.</summary>
    Friend Class CheckBoxCell
        Inherits DataGridViewCheckBoxCell

        Protected Overrides Function GetValue(ByVal rowIndex As Integer) As Object
            Dim value As Object = MyBase.GetValue(rowIndex)
            If value Is Nothing OrElse TypeOf value Is Boolean OrElse value Is DBNull.Value Then Return value
            Return Convert.ToDecimal(value) <> 0
        End Function
    End Class

    ''' <summary>A column of the bound DataTable and the grid column that shows it.</summary>
    Public Class C1DataColumn
        Private ReadOnly m_grid As C1TrueDBGrid
        Private ReadOnly m_dataColumn As DataColumn
        Private m_filterText As String = ""
        Friend GridColumn As DataGridViewColumn

        Friend Sub New(ByVal grid As C1TrueDBGrid, ByVal dataColumn As DataColumn)
            m_grid = grid
            m_dataColumn = dataColumn
            ValueItems = New ValueItems(grid)
            GridColumn = NewGridColumn()
            GridColumn.Name = dataColumn.ColumnName
            GridColumn.DataPropertyName = dataColumn.ColumnName
            GridColumn.HeaderText = dataColumn.ColumnName
        End Sub

        Private Function NewGridColumn() As DataGridViewColumn
            If m_dataColumn.DataType Is GetType(Boolean) OrElse ValueItems.Presentation = PresentationEnum.CheckBox Then
                Return New DataGridViewCheckBoxColumn With {.CellTemplate = New CheckBoxCell}
            End If
            Return New DataGridViewTextBoxColumn
        End Function

        ''' <summary>
        ''' Replaces the grid column by a new one with the same settings. Mono's DataGridView keeps a moved
        ''' column's old DisplayIndex, so the grid is given new columns in the order of the split.
        ''' </summary>
        Friend Sub RenewGridColumn()
            Dim fresh As DataGridViewColumn = NewGridColumn()
            fresh.Name = GridColumn.Name
            fresh.DataPropertyName = GridColumn.DataPropertyName
            fresh.HeaderText = GridColumn.HeaderText
            fresh.Width = GridColumn.Width
            fresh.ReadOnly = GridColumn.ReadOnly
            fresh.DefaultCellStyle = GridColumn.DefaultCellStyle.Clone()
            GridColumn = fresh
        End Sub

        Public ReadOnly Property DataField As String
            Get
                Return m_dataColumn.ColumnName
            End Get
        End Property

        Public ReadOnly Property DataType As Type
            Get
                Return m_dataColumn.DataType
            End Get
        End Property

        Public Property Caption As String
            Get
                Return GridColumn.HeaderText
            End Get
            Set(ByVal value As String)
                GridColumn.HeaderText = value
            End Set
        End Property

        ''' <summary>The cell of the current row; Nothing when there is no current row.</summary>
        Public Property Value As Object
            Get
                Dim row As DataRowView = m_grid.CurrentRow
                If row Is Nothing Then Return Nothing
                Return row(DataField)
            End Get
            Set(ByVal value As Object)
                Dim row As DataRowView = m_grid.CurrentRow
                If row Is Nothing Then Return
                row(DataField) = If(value, DBNull.Value)
                m_grid.View.Invalidate()
            End Set
        End Property

        Public Property NumberFormat As String
            Get
                Return GridColumn.DefaultCellStyle.Format
            End Get
            Set(ByVal value As String)
                GridColumn.DefaultCellStyle.Format = value
            End Set
        End Property

        ''' <summary>What a new row starts with.</summary>
        Public Property DefaultValue As Object
            Get
                Return If(m_dataColumn.DefaultValue Is DBNull.Value, Nothing, m_dataColumn.DefaultValue)
            End Get
            Set(ByVal value As Object)
                m_dataColumn.DefaultValue = If(value, DBNull.Value)
                m_grid.RenewPendingRow()
            End Set
        End Property

        Public ReadOnly Property ValueItems As ValueItems

        ''' <summary>A non-empty filter shows only the rows whose value matches it.</summary>
        Public Property FilterText As String
            Get
                Return m_filterText
            End Get
            Set(ByVal value As String)
                m_filterText = If(value, "")
                m_grid.ApplyFilter()
            End Set
        End Property
    End Class

    ''' <summary>How a data column is shown in a split.</summary>
    Public Class C1DisplayColumn
        Private ReadOnly m_column As C1DataColumn
        Private m_visible As Boolean = True
        Private m_width As Integer

        Friend Sub New(ByVal column As C1DataColumn)
            m_column = column
            m_width = GridColumn.Width
        End Sub

        Friend ReadOnly Property Column As C1DataColumn
            Get
                Return m_column
            End Get
        End Property

        Friend ReadOnly Property GridColumn As DataGridViewColumn
            Get
                Return m_column.GridColumn
            End Get
        End Property

        ''' <summary>The caption of its column.</summary>
        Public ReadOnly Property Name As String
            Get
                Return m_column.Caption
            End Get
        End Property

        Public Property Width As Integer
            Get
                Return m_width
            End Get
            Set(ByVal value As Integer)
                m_width = value
                GridColumn.Width = Math.Max(value, GridColumn.MinimumWidth)
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return m_visible
            End Get
            Set(ByVal value As Boolean)
                m_visible = value
                GridColumn.Visible = value
            End Set
        End Property

        Public Property Locked As Boolean
            Get
                Return GridColumn.ReadOnly
            End Get
            Set(ByVal value As Boolean)
                GridColumn.ReadOnly = value
            End Set
        End Property
    End Class

    Public Class C1DataColumnCollection
        Inherits CollectionBase

        Default Public ReadOnly Property Item(ByVal index As Integer) As C1DataColumn
            Get
                Return DirectCast(List(index), C1DataColumn)
            End Get
        End Property

        ''' <summary>The column of a data field, whatever its case.</summary>
        Default Public ReadOnly Property Item(ByVal dataField As String) As C1DataColumn
            Get
                For Each column As C1DataColumn In List
                    If String.Equals(column.DataField, dataField, StringComparison.OrdinalIgnoreCase) Then Return column
                Next
                Throw New ArgumentException("Keine Spalte " & dataField, NameOf(dataField))
            End Get
        End Property

        Friend Sub Add(ByVal column As C1DataColumn)
            List.Add(column)
        End Sub
    End Class

    ''' <summary>The display columns of a split, in their order on screen.</summary>
    Public Class C1DisplayColumnCollection
        Inherits CollectionBase

        Private ReadOnly m_grid As C1TrueDBGrid

        Friend Sub New(ByVal grid As C1TrueDBGrid)
            m_grid = grid
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As C1DisplayColumn
            Get
                Return DirectCast(List(index), C1DisplayColumn)
            End Get
        End Property

        Friend Sub Add(ByVal column As C1DisplayColumn)
            InnerList.Add(column)
        End Sub

        Public Sub Insert(ByVal index As Integer, ByVal column As C1DisplayColumn)
            List.Insert(index, column)
        End Sub

        Protected Overrides Sub OnRemoveComplete(ByVal index As Integer, ByVal value As Object)
            m_grid.ShowSplit()
        End Sub

        Protected Overrides Sub OnInsertComplete(ByVal index As Integer, ByVal value As Object)
            m_grid.ShowSplit()
        End Sub
    End Class
End Namespace
