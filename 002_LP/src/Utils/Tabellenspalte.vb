' Applies per-column display settings to a C1TrueDBGrid bound to a database table. For each grid
' column, the field name is passed to MySpaltenTitel.getspalte through this object's own
' properties, and the caption, width, lock, checkbox and number format found there are written to
' the grid. The three Spaltentitel_aktualisieren variants differ only in how they treat an "aktiv"
' column and columns without a caption. Each one ends by calling ColumnOrder, which rebuilds the
' first split's display columns in the order stored in Globals.Spaltendaten for that table. The
' instance keeps state between calls: Tabelle and Feld must be set before getspalte, and the
' results are read from the properties right after it.
Imports LP
Imports C1.Win.C1TrueDBGrid
Imports System.Windows.Forms

Namespace Utils
Public Class Tabellenspalte
    ''' <summary>
    ''' The refresh methods treat a width of zero as "hide this column"; any other value becomes the
    ''' display column width.
    ''' </summary>
    Public Property ColWith As Integer
        Get
            Return m_Width
        End Get
        Set(ByVal value As Integer)
            m_Width = value
        End Set
    End Property
    Public Property Order As Integer
        Get
            Return m_Order
        End Get
        Set(ByVal value As Integer)
            m_Order = value
        End Set
    End Property
    Private m_table As String
    Private m_field As String
    Private m_spaltenname As String
    Private m_locked As Boolean
    Private m_Width As Integer
    Private m_Order As Integer
    Private m_alsHacken As Boolean
    Private m_tiptext As String
    Private m_numberformat As String
    Public Property Tabelle() As String
        Get
            Return m_table
        End Get
        Set(ByVal value As String)
            m_table = value
        End Set
    End Property
    Public Property Feld() As String
        Get
            Return m_field
        End Get
        Set(ByVal value As String)
            m_field = value
        End Set
    End Property
    Public Property spaltenname() As String
        Get
            Return m_spaltenname
        End Get
        Set(ByVal value As String)
            m_spaltenname = value
        End Set
    End Property
    Public Property locked() As Boolean
        Get
            Return m_locked
        End Get
        Set(ByVal value As Boolean)
            m_locked = value
        End Set
    End Property

    Public Property AlsHacken As Boolean
        Get
            Return m_alsHacken
        End Get
        Set(ByVal value As Boolean)
            m_alsHacken = value
        End Set
    End Property
    Public Property TipText As String
        Get
            Return m_tiptext
        End Get
        Set(value As String)
            m_tiptext = value
        End Set
    End Property
    Public Property Numberformat As String
        Get
            Return m_numberformat
        End Get
        Set(ByVal value As String)
            m_numberformat = value
        End Set
    End Property

    Public Sub New()


    End Sub
    ''' <summary>
    ''' Applies the settings to the grid right away through the DataSet overload, so the properties
    ''' end up holding the values of the last column processed.
    ''' </summary>
    Public Sub New(ByRef daten As Object, ByRef tablename As String, ByRef ds As Data.DataSet)
        Spaltentitel_aktualisieren(daten, tablename, ds)

    End Sub

    ''' <summary>
    ''' Passes the current Tabelle and Feld together with all other properties to
    ''' MySpaltenTitel.getspalte. The callers read the properties immediately afterwards. If the
    ''' call throws, the exception is swallowed, and the properties keep the values left by the
    ''' previously processed column.
    ''' </summary>
    Public Function getspalte()
        Try


            Dim mtitle As New MySpaltenTitel()
            mtitle.getspalte(Tabelle, Feld, spaltenname, locked, ColWith, Order, AlsHacken, TipText, Numberformat)

        Catch ex As Exception

        Finally

        End Try
    End Function
    Public Function Spaltentitel_aktualisieren(ByRef daten As Object, ByRef tablename As String, ByRef ds As Data.DataSet)

        Dim maxspalte As Integer = daten.Splits(0).DisplayColumns.Count
        Dim spaltenfeld As String
        ' Tabelle is set once for the whole loop; only Feld changes from column to column.
        Tabelle = tablename
        ' Column i and display column i of Splits(0) are taken to be the same column. That only
        ' holds before ColumnOrder reorders the display columns, which is why the reordering comes
        ' after this loop.
        For i As Integer = 0 To daten.Columns.Count - 1
            spaltenfeld = daten.Columns(i).DataField
            Feld = spaltenfeld

            getspalte()
            daten.Columns(i).Caption = spaltenname

            ' A zero width both shrinks and hides the column, so a hidden column cannot be
            ' revealed by widening it alone.
            If ColWith = 0 Then
                daten.Splits(0).DisplayColumns(i).Width = 0
                daten.Splits(0).DisplayColumns(i).Visible = False
            Else
                daten.Splits(0).DisplayColumns(i).Width = ColWith
            End If
            ' Locking is only switched on, never off, so a display column that was already locked
            ' stays locked.
            If locked Then
                daten.Splits(0).DisplayColumns(i).Locked = True
            End If
            If AlsHacken Then
                daten.Columns(i).ValueItems.Presentation = PresentationEnum.CheckBox
            End If

            ' An "aktiv" column becomes a checkbox, new rows default to True, and the filter is
            ' preset to True. The comparison is case-insensitive, so "Aktiv" and "AKTIV" match as
            ' well.
            Select Case LCase(daten.Columns(i).DataField)
                Case "aktiv"
                    daten.Columns(i).ValueItems.Presentation = PresentationEnum.CheckBox
                    daten.Columns(i).ValueItems.DefaultItem = True
                    daten.Columns(i).DefaultValue = True
                    daten.Columns(i).FilterText = True
                Case "erstellt_am", "erstelltam"
                    daten.Columns(i).DefaultValue = Now
            End Select
            ' Any DateTime column gets day.month.year with a 24-hour time. A non-empty
            ' Numberformat from getspalte is applied afterwards and therefore overrides this
            ' format.
            If daten.Columns(i).DataType.Name = "DateTime" Then
                daten.Columns(i).NumberFormat = "dd.MM.yyyy HH:mm:ss"
            End If
            If Not Numberformat = "" Then
                daten.columns(i).numberformat = Numberformat
            End If

        Next
       
        ColumnOrder(tablename, daten)
        daten.HeadingStyle.WrapText = False

        End Function
    ''' <summary>
    ''' Same as the DataSet variant, except that passing Aktiv_Spalte_True_Setzen = False leaves an
    ''' "aktiv" column without the checkbox, the default True and the filter, unless AlsHacken makes
    ''' it a checkbox anyway.
    ''' </summary>
    Public Function Spaltentitel_aktualisieren(ByRef daten As Object, ByRef tablename As String, ByRef dt As Data.DataTable, Optional Aktiv_Spalte_True_Setzen As Boolean = True)
        Dim maxspalte As Integer = daten.Splits(0).DisplayColumns.Count
        Dim spaltenfeld As String
        Dim dttabelle As New Data.DataTable
        dttabelle = dt
        Me.Tabelle = tablename
        For i As Integer = 0 To daten.Columns.Count - 1
            spaltenfeld = daten.Columns(i).DataField
            Me.Feld = spaltenfeld

            getspalte()
            daten.Columns(i).Caption = Me.spaltenname

            If ColWith = 0 Then
                daten.Splits(0).DisplayColumns(i).Width = 0
                daten.Splits(0).DisplayColumns(i).Visible = False
            Else
                daten.Splits(0).DisplayColumns(i).Width = Me.ColWith
            End If
            If locked Then
                daten.Splits(0).DisplayColumns(i).Locked = True
            End If
            If AlsHacken Then
                daten.Columns(i).ValueItems.Presentation = PresentationEnum.CheckBox
            End If

            If LCase(daten.Columns(i).DataField) = "aktiv" And Aktiv_Spalte_True_Setzen Then
                daten.Columns(i).ValueItems.Presentation = PresentationEnum.CheckBox
                daten.Columns(i).ValueItems.DefaultItem = True
                daten.Columns(i).DefaultValue = True
                daten.Columns(i).FilterText = True
            End If
            Select Case LCase(daten.Columns(i).DataField)
                Case "erstellt_am", "erstelltam"
                    daten.Columns(i).DefaultValue = Now
            End Select
            If daten.Columns(i).DataType.Name = "DateTime" Then
                daten.Columns(i).NumberFormat = "dd.MM.yyyy HH:mm:ss"
            End If
            If Not Numberformat = "" Then
                daten.columns(i).numberformat = Me.Numberformat
            End If
        Next

        ColumnOrder(tablename, daten)
        daten.HeadingStyle.WrapText = False

    End Function
    ''' <summary>
    ''' Variant where the caller chooses the filter text for an "aktiv" column. An empty
    ''' Aktiv_Filter skips the special "aktiv" handling entirely.
    ''' </summary>
    Public Function Spaltentitel_aktualisieren_Optionaler_Aktiv_Filer(ByRef daten As Object, ByRef tablename As String, ByRef dt As Data.DataTable, Optional ByVal Aktiv_Filter As String = "")
        Dim maxspalte As Integer = daten.Splits(0).DisplayColumns.Count
        Dim spaltenfeld As String
        Dim dttabelle As New Data.DataTable
        dttabelle = dt
        Me.Tabelle = tablename
        For i As Integer = 0 To daten.Columns.Count - 1
            spaltenfeld = daten.Columns(i).DataField
            Me.Feld = spaltenfeld

            getspalte()
            ' A column with an empty caption only gets width zero. Visible, caption, lock and
            ' formats are left as they were, unlike the ColWith = 0 branch, which also hides the
            ' column.
            If Me.spaltenname = "" Then
                daten.Splits(0).DisplayColumns(i).Width = 0
            Else
                daten.Columns(i).Caption = Me.spaltenname

                If ColWith = 0 Then
                    daten.Splits(0).DisplayColumns(i).Width = 0
                    daten.Splits(0).DisplayColumns(i).Visible = False
                Else
                    daten.Splits(0).DisplayColumns(i).Width = Me.ColWith
                End If
                If locked Then
                    daten.Splits(0).DisplayColumns(i).Locked = True
                End If
                If AlsHacken Then
                    daten.Columns(i).ValueItems.Presentation = PresentationEnum.CheckBox
                End If

                If LCase(daten.Columns(i).DataField) = "aktiv" And Not Aktiv_Filter = "" Then
                    daten.Columns(i).ValueItems.Presentation = PresentationEnum.CheckBox
                    daten.Columns(i).ValueItems.DefaultItem = True
                    daten.Columns(i).DefaultValue = True
                    ' The caller's string is used as the filter, instead of the fixed True of the
                    ' other variants.
                    daten.Columns(i).FilterText = Aktiv_Filter
                End If
                Select Case LCase(daten.Columns(i).DataField)
                    Case "erstellt_am", "erstelltam"
                        daten.Columns(i).DefaultValue = Now
                End Select
                If daten.Columns(i).DataType.Name = "DateTime" Then
                    daten.Columns(i).NumberFormat = "dd.MM.yyyy HH:mm:ss"
                End If
                If Not Numberformat = "" Then
                    daten.columns(i).numberformat = Me.Numberformat
                End If
            End If
        Next
        ColumnOrder(tablename, daten)

        daten.HeadingStyle.WrapText = False

    End Function
    ''' <summary>
    ''' Reorders the first split's display columns to match the table's rows in
    ''' Globals.Spaltendaten, matching each row to a display column by name.
    ''' </summary>
    Function ColumnOrder(ByVal Tablename As String, ByRef Data As C1TrueDBGrid)
        Dim dt As DataTable = Globals.Spaltendaten

        ' Die Gridstruktur wird temporär in der Collection colTemp gespeichert

        'Get column order from DataTable
        Dim drRelevantColumns() As DataRow
        Dim dr As DataRow
        Dim mDisplayColumn As C1.Win.C1TrueDBGrid.C1DisplayColumn
        Dim gDisplayColumn As C1.Win.C1TrueDBGrid.C1DisplayColumn
        Dim colTemp As New Collection

        ' Apostrophes in the table name are doubled so they do not end the quoted literal in the
        ' filter expression. Rows come sorted by Reihenfolge descending, then by Eintragnr
        ' ascending.
        drRelevantColumns = dt.Select("Tabelle='" & Replace(Tablename, "'", "''") & "'", "Reihenfolge desc, Eintragnr")

        ' Zurückspeichern der Columns in eine Collection
        For Each mDisplayColumn In Data.Splits(0).DisplayColumns
            ' References are kept here because every display column is removed from the split
            ' before the columns are reinserted.
            colTemp.Add(mDisplayColumn)
        Next

        ' Alle Columns aus Grid entfernen
        Do While Data.Splits(0).DisplayColumns.Count > 0
            Data.Splits(0).DisplayColumns.RemoveAt(0)
        Loop

        ' Die Columns zur Ordnungsnummer entsprechend ins Grid einfügen
        For Each dr In drRelevantColumns
            For Each gDisplayColumn In colTemp
                ' The row's fourth field is compared with the display column Name. A display
                ' column with no matching row is never reinserted and disappears from the split.
                If gDisplayColumn.Name = dr(3) Then
                    Data.Splits(0).DisplayColumns.Insert(0, gDisplayColumn)
                End If
            Next


        Next


    End Function

End Class
End Namespace
