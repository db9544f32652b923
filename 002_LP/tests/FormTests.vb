Imports System.Reflection
Imports LP

''' <summary>The editors, as Form1 opens them, on a fresh LP.db; forms run under Xvfb.</summary>
Public Class DomainEditorTests

    ''' <summary>
    ''' Of the three Klasse rows one has Aktiv 0; the loading test expects that row to be left out
    ''' of the grid.
    ''' </summary>
    Public Sub New()
        TestDb.Reset()
        For Each row In {(3, "3a", 1), (7, "7b", 1), (5, "5c", 0)}
            ' The parameters @p0 to @p2 are bound from the tuple's items in order.
            TestDb.Exec("INSERT INTO Klasse (KlasseNr, Bezeichnung, Aktiv, Mutierer) VALUES (@p0, @p1, @p2, 1)", row.Item1, row.Item2, row.Item3)
        Next
    End Sub

    Friend Shared Function OpenEditor(ByVal adapter As Object, ByVal table As DataTable, ByVal titel As String) As FrmDomainEditor
        ' Show followed by DoEvents lets the form's load handling run, so the grid is filled
        ' before the test reads it.
        Dim editor As New FrmDomainEditor(adapter, table, titel)
        editor.Show()
        Application.DoEvents()
        Return editor
    End Function

    Friend Shared Function View(ByVal grid As Control) As DataGridView
        ' The grid control is expected to hold a DataGridView as its first child control, and the
        ' tests drive that view directly.
        Return DirectCast(grid.Controls(0), DataGridView)
    End Function

    ''' <summary>What the user does: clicks a cell of the grid's new row (the last row) and types a value into it.</summary>
    Friend Shared Sub TypeIntoNewRow(ByVal grid As DataGridView, ByVal field As String, ByVal text As String)
        ' The last row is the grid's new row, so a value typed here starts a new record.
        grid.CurrentCell = grid.Rows(grid.RowCount - 1).Cells(field)
        grid.BeginEdit(True)
        ' Setting the editing control's text leaves the cell in edit mode; the value reaches the
        ' row only once the edit is ended, for example by moving to another cell or pressing a
        ' key.
        grid.EditingControl.Text = text
    End Sub

    ''' <summary>The rows of the table, without the grid's new row.</summary>
    Friend Shared Function DataRows(ByVal grid As Control) As IEnumerable(Of DataGridViewRow)
        ' Filtering out the row whose DataRowView is new drops the grid's placeholder row, so
        ' counts match the rows bound from the table.
        Return View(grid).Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not DirectCast(r.DataBoundItem, DataRowView).IsNew)
    End Function

    Friend Shared Sub PressKey(ByVal grid As DataGridView, ByVal key As Keys)
        ' ProcessDataGridViewKey is not public, so it is invoked through reflection; the key then
        ' goes through the grid's own key handling as a real press would.
        GetType(DataGridView).GetMethod("ProcessDataGridViewKey", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, {New KeyEventArgs(key)})
    End Sub

    ''' <summary>
    ''' Only visible columns are taken, ordered by DisplayIndex, so the result lists the captions in
    ''' the order the user sees them.
    ''' </summary>
    Friend Shared Function ShownColumns(ByVal grid As Control) As String()
        Return View(grid).Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).
            OrderBy(Function(c) c.DisplayIndex).Select(Function(c) c.HeaderText).ToArray()
    End Function

    <Fact>
    Public Sub Klasse_LoadsActiveRows_WithCaptionsWidthsAndOrderFromSpalten()
        ' Reihenfolge 0 with the caption Klasse is expected to put the Bezeichnung column first
        ' under that heading; the expected captions below leave out Mutierer (width 0) and
        ' Mutiert_am (no spalten row).
        TestDb.Exec("UPDATE spalten SET Reihenfolge = 0, spalte = 'Klasse' WHERE tabelle = 'Klasse' AND tabellenspalte = 'Bezeichnung'")
        TestDb.Exec("UPDATE spalten SET Breite = 0 WHERE tabelle = 'Klasse' AND tabellenspalte = 'Mutierer'")
        TestDb.Exec("DELETE FROM spalten WHERE tabelle = 'Klasse' AND tabellenspalte = 'Mutiert_am'")
        Using editor = OpenEditor(New LPDataSetTableAdapters.KlasseTableAdapter, New LPDataSet.KlasseDataTable, "Klasse")
            Assert.Equal({"Klasse", "Klasse Nr.", "Schulhaus", "Aktiv", "Erstellt am"}, ShownColumns(editor.C1Daten))
            ' The first shown column is expected to take width 100 from its spalten row.
            Assert.Equal(100, editor.C1Daten.Splits(0).DisplayColumns(0).Width)
            ' Only the two active Klasse rows are loaded; the row with Aktiv 0 is not listed.
            Assert.Equal(2, DataRows(editor.C1Daten).Count())
        End Using
    End Sub

    <Fact>
    Public Sub AfterColUpdate_NumbersANewRow_AndStampsEveryEdit()
        Dim table As New LPDataSet.KlasseDataTable
        Using editor = OpenEditor(New LPDataSetTableAdapters.KlasseTableAdapter, table, "Klasse")
            Dim grid = View(editor.C1Daten)
            ' Typing into the new row and then moving to another row commits it, after which the
            ' editor is expected to have given it KlasseNr 8.
            TypeIntoNewRow(grid, "Bezeichnung", "8d")
            grid.CurrentCell = grid.Rows(0).Cells("Bezeichnung")
            Dim added = table.FindByKlasseNr(8)
            Assert.Equal("8d", added.Bezeichnung)
            ' A new row is expected to be active, carry both the creation and the change time, and
            ' have Mutierer 1.
            Assert.True(added.Aktiv)
            Assert.False(added.IsErstellt_amNull)
            Assert.False(added.IsMutiert_amNull)
            Assert.Equal(1L, added.Mutierer)

            ' The current cell is now Bezeichnung of row 0, which the assertions below read as
            ' KlasseNr 3, so this edit changes an existing row.
            grid.BeginEdit(True)
            grid.EditingControl.Text = "3x"
            ' Return ends the edit through the grid's key handling; an edited existing row gets
            ' only Mutiert_am, while Erstellt_am stays null.
            PressKey(grid, Keys.Return)
            Dim edited = table.FindByKlasseNr(3)
            Assert.True(edited.IsErstellt_amNull)
            Assert.False(edited.IsMutiert_amNull)

            ' Saving writes both the edited and the added row to the database.
            editor.TSBtnSave.PerformClick()
            Assert.Equal("3x", TestDb.Exec("SELECT Bezeichnung FROM Klasse WHERE KlasseNr = 3"))
            Assert.Equal("8d", TestDb.Exec("SELECT Bezeichnung FROM Klasse WHERE KlasseNr = 8"))
        End Using
    End Sub

    <Fact>
    Public Sub NewRowOfAnEmptyTable_GoesIntoTheTableWhenTheUserLeavesIt_AndIsSaved()
        ' Beruf holds no rows after the reset, so the grid starts with only its new row.
        Dim table As New LPDataSet.BerufDataTable
        Using editor = OpenEditor(New LPDataSetTableAdapters.BerufTableAdapter, table, "Beruf")
            Dim grid = View(editor.C1Daten)
            TypeIntoNewRow(grid, "Bezeichnung", "Schreiner")
            ' Tab moves to the next cell but keeps the row pending, so the table is still empty
            ' and the current cell is the one right of Bezeichnung.
            PressKey(grid, Keys.Tab)
            Assert.Equal(0, table.Rows.Count)
            Assert.Equal("Bezeichnung", grid.Columns(grid.CurrentCell.ColumnIndex - 1).Name)

            ' Return leaves the row, which adds it to the table and moves the current cell to the
            ' fresh new row at index 1.
            PressKey(grid, Keys.Return)
            Assert.Equal(1, table.Rows.Count)
            Assert.Equal({"Schreiner", ""}, grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("Bezeichnung").FormattedValue))
            Assert.Equal(1, grid.CurrentCell.RowIndex)

            editor.TSBtnSave.PerformClick()
        End Using
        ' The saved row is expected to get Berufnr 1, Aktiv 1 and a creation time, although only
        ' Bezeichnung was typed.
        Assert.Equal(1L, TestDb.Exec("SELECT count(*) FROM Beruf WHERE Berufnr = 1 AND Bezeichnung = 'Schreiner' AND Aktiv = 1 AND Erstellt_am IS NOT NULL"))
    End Sub

    <Fact>
    Public Sub AlsHackenColumn_ShowsACheckBox_AndAClickStoresTheColumnsType()
        TestDb.Exec("INSERT INTO Zeiten (ZeitNr, Bezeichnung, Reihenfolge, Aktiv) VALUES (1, 'Morgen', 2, 1), (2, 'Abend', 0, 1)")
        ' alsHacken on the integer column Reihenfolge makes it a checkbox column; the stored
        ' values 2 and 0 are expected to show as checked and unchecked.
        TestDb.Exec("UPDATE spalten SET alsHacken = 1 WHERE tabelle = 'Zeiten' AND tabellenspalte = 'Reihenfolge'")
        Dim table As New LPDataSet.ZeitenDataTable
        Using editor = OpenEditor(New LPDataSetTableAdapters.ZeitenTableAdapter, table, "Zeiten")
            Dim grid = View(editor.C1Daten)
            Assert.IsAssignableFrom(Of DataGridViewCheckBoxColumn)(grid.Columns("Reihenfolge"))
            Assert.Equal({True, False}, DataRows(editor.C1Daten).Select(Function(r) r.Cells("Reihenfolge").FormattedValue))

            grid.CurrentCell = grid.Rows(1).Cells("Reihenfolge")
            grid.BeginEdit(False)
            ' Setting the editing cell's formatted value and marking it changed has the same
            ' effect as a click on the checkbox.
            DirectCast(grid.CurrentCell, IDataGridViewEditingCell).EditingCellFormattedValue = True
            DirectCast(grid.CurrentCell, IDataGridViewEditingCell).EditingCellValueChanged = True
            ' Moving to another cell commits the value; it is stored as 1 of type Long, the
            ' column's own type, rather than as the Boolean True.
            grid.CurrentCell = grid.Rows(0).Cells("Bezeichnung")
            Assert.Equal(1L, table.FindByZeitNr(2)("Reihenfolge"))
        End Using
    End Sub
End Class

Public Class SpaltenTitelAndReportTests

    Public Sub New()
        TestDb.Reset()
    End Sub

    <Fact>
    Public Sub FrmSpaltenTitel_ListsTables_AndDoubleClickAddsASpaltenRowPerColumn()
        Using form As New FrmSpaltenTitel
            form.Datenbank = LP.My.Settings.LPConnectionString
            form.Show()
            ' The list is expected to hold 15 table names, Zeiten among them.
            Assert.Contains("Zeiten", form.ListBox1.Items.Cast(Of String)())
            Assert.Equal(15, form.ListBox1.Items.Count)
            ' This first double-click runs with no item selected; the test requires only that it
            ' raises no exception.
            GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form.ListBox1, {EventArgs.Empty})

            form.ListBox1.SelectedItem = "Zeiten"
            ' Double-clicking Zeiten adds one spalten row for each column of that table, numbered
            ' from the Spalten entry of key_tabelle.
            GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form.ListBox1, {EventArgs.Empty})
        End Using
        ' The three values fix both the count of new rows and the numbering: the Spalten key ends
        ' at 98 and entry 94 names the column Reihenfolge.
        Assert.Equal(16L, TestDb.Exec("SELECT count(*) FROM spalten WHERE tabelle = 'Zeiten'"))
        Assert.Equal(98L, TestDb.Exec("SELECT key_wert FROM key_tabelle WHERE beschreibung = 'Spalten'"))
        Assert.Equal("Reihenfolge", TestDb.Exec("SELECT spalte FROM spalten WHERE eintragnr = 94"))
    End Sub

    <Fact>
    Public Sub ReportEditor_StoresAndWritesTheFileOfTheCurrentRow()
        ' Report 4 is the only report row, so it is the current row of the editor's grid.
        TestDb.Exec("INSERT INTO Report (ReportNr, Bezeichnung, Aktiv) VALUES (4, 'Firmen', 1)")
        Dim source As String = Path.Combine(Path.GetTempPath(), "LP_report.frx")
        Dim target As String = Path.Combine(Path.GetTempPath(), "LP_report_out.frx")
        File.WriteAllText(source, "<Report/>")
        Using editor = DomainEditorTests.OpenEditor(New LPDataSetTableAdapters.ReportTableAdapter, New LPDataSet.ReportDataTable, "Report")
            ' The report editor is expected to use its own context menu for the form.
            Assert.Same(editor.ctxMenuReport, editor.ContextMenuStrip)
            Dim docs As New DocMgMt
            docs.Save_RptDatei(editor.C1Daten.Columns("ReportNr").Value, source)
            ' The column is looked up in lower case here, so the grid's column lookup must ignore
            ' case.
            docs.Get_RptDatei(editor.C1Daten.Columns("reportnr").Value, target)
        End Using
        ' The target is read after the editor is closed and must hold exactly the text written to
        ' the source.
        Assert.Equal("<Report/>", File.ReadAllText(target))
    End Sub
End Class

Public Class SchuelerTests

    Public Sub New()
        TestDb.Reset()
        ' The Klasse rows feed the class choice and the Beruf rows the profession grid; Beruf 12
        ' has Aktiv 0.
        TestDb.Exec("INSERT INTO Klasse (KlasseNr, Bezeichnung, Aktiv) VALUES (1, '1a', 1), (2, '2b', 1)")
        TestDb.Exec("INSERT INTO Beruf (Berufnr, Bezeichnung, Aktiv) VALUES (10, 'Koch', 1), (11, 'Maler', 1), (12, 'Alt', 0)")
        TestDb.Exec("INSERT INTO Schueler (SchuelerNr, KlasseNr, Name, Vorname, Aktiv) VALUES (1, 1, 'Muster', 'Max', 1), (2, 2, 'Alt', 'Anna', 0)")
        ' With the Schueler key at 2, the next new student gets number 3.
        TestDb.Exec("UPDATE key_tabelle SET key_wert = 2 WHERE beschreibung = 'Schueler'")
    End Sub

    <Fact>
    Public Sub Load_FillsTheTree_StrikingInactiveStudents_AndTheProfessions()
        Using form As New frmSchueler
            form.Show()
            Dim nodes = form.TreeView1.Nodes.Cast(Of TreeNode)().ToList()
            ' The tree lists all students, inactive ones included, as name and first name sorted
            ' by name.
            Assert.Equal({"Alt Anna", "Muster Max"}, nodes.Select(Function(n) n.Text))
            ' The inactive student is struck through and uses image index 1.
            Assert.True(nodes(0).NodeFont.Strikeout)
            Assert.Equal(1, nodes(0).ImageIndex)
            ' The active student either has no node font of its own or one without strikeout.
            Assert.False(nodes(1).NodeFont IsNot Nothing AndAlso nodes(1).NodeFont.Strikeout)
            ' Only the two active professions are listed; Beruf 12 is left out.
            Assert.Equal(2, DomainEditorTests.DataRows(form.C1Beruf).Count())
        End Using
    End Sub

    <Fact>
    Public Sub NewSaveDeactivate_AndAddProfession_ChangeTheDatabase()
        Using form As New frmSchueler
            form.Show()
            ' New stores a placeholder student at once, numbered 3 from the key table.
            form.TSBtnNew.PerformClick()
            Assert.Equal("*** Neu ***", TestDb.Exec("SELECT Name FROM Schueler WHERE SchuelerNr = 3"))

            form.TreeView1.SelectedNode = form.TreeView1.Nodes.Cast(Of TreeNode)().First(Function(n) CInt(n.Tag) = 3)
            form.txtName.Text = "Neumann"
            ' SelectedValue is set as a Long to match the type of the bound KlasseNr values.
            form.ComboBox1.SelectedValue = 2L
            form.TSBtnSave.PerformClick()
            Assert.Equal("Neumann", TestDb.Exec("SELECT Name FROM Schueler WHERE SchuelerNr = 3"))
            Assert.Equal(2L, TestDb.Exec("SELECT KlasseNr FROM Schueler WHERE SchuelerNr = 3"))
            ' A second save with nothing changed must not raise an exception.
            form.TSBtnSave.PerformClick()

            form.TreeView1.SelectedNode = form.TreeView1.Nodes.Cast(Of TreeNode)().First(Function(n) CInt(n.Tag) = 3)
            Dim berufe = DomainEditorTests.View(form.C1Beruf)
            ' Row 1 of the profession grid is Maler, Berufnr 11, since only Koch and Maler are
            ' active.
            berufe.CurrentCell = berufe.Rows(1).Cells("Berufnr")
            ' Button1 links the selected student to the profession in the current grid row through
            ' a SchuelerBeruf row.
            form.Button1.PerformClick()
            Assert.Equal(11L, TestDb.Exec("SELECT BerufNr FROM SchuelerBeruf WHERE SchuelerNr = 3"))

            form.TreeView1.SelectedNode = form.TreeView1.Nodes.Cast(Of TreeNode)().First(Function(n) CInt(n.Tag) = 3)
            ' Delete only deactivates: the student row stays with Aktiv set to False.
            form.TSBtnDelete.PerformClick()
            Assert.Equal(False, TestDb.Exec("SELECT Aktiv FROM Schueler WHERE SchuelerNr = 3"))
        End Using
    End Sub
End Class
