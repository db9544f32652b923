Imports System.Reflection
Imports LP

''' <summary>The main window as the program starts it, and the company window it opens.</summary>
Public Class StartTests

    Public Sub New()
        ' xUnit creates a new instance for every Fact, so each test starts from a reset database.
        TestDb.Reset()
    End Sub

    <Fact>
    Public Sub Start_OpensForm1_WhoseMenuEntriesOpenTheirWindows_AndBeendenClosesIt()
        Dim app As New LP.My.MyApplication
        ' OnCreateMainForm is protected, so it is invoked through reflection to build Form1 as the
        ' application start would, without running a message loop.
        GetType(LP.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        ' MainForm is not public either, so it is also read through reflection from the base
        ' class.
        Dim main As Form1 = DirectCast(GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).
            GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app), Form1)
        main.Show()
        ' The menu bar must hold exactly these four top entries in this order.
        Assert.Equal({"&Datei", "&Firmen", "Schüler", "&Extras"}, main.MenuStrip1.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text))

        For Each item In {main.FirmenToolStripMenuItem, main.SchülerToolStripMenuItem, main.BerufeToolStripMenuItem,
                          main.ZeittabelleToolStripMenuItem, main.AuswertungenToolStripMenuItem, main.KeyTabelleToolStripMenuItem2,
                          main.OptionenToolStripMenuItem, main.SpaltenToolStripMenuItem1, main.SpaltentitelGenerierenToolStripMenuItem}
            ' Each entry opens its window as an MDI child of Form1; the list below gives the
            ' expected windows in click order.
            item.PerformClick()
        Next
        ' FrmSpaltenTitel is matched by its type; every other child is matched by its caption.
        Assert.Equal({"Firmen", "frmSchueler", "Beruf", "Zeiten", "Report", "Key_Tabelle", "Optionen", "Spalten", "FrmSpaltenTitel"},
                     main.MdiChildren.Select(Function(f) If(TypeOf f Is FrmSpaltenTitel, "FrmSpaltenTitel", f.Text)))

        main.KlasseToolStripMenuItem.PerformClick()
        ' The Klasse editor is found among all open forms by its caption, and the next assertion
        ' checks that Form1 is its MDI parent.
        Dim klasse = Application.OpenForms.OfType(Of FrmDomainEditor)().Single(Function(f) f.Text = "Klasse")
        Assert.Same(main, klasse.MdiParent)
        klasse.Close()

        ' Beenden is expected to close and dispose the main window.
        main.BeendenToolStripMenuItem.PerformClick()
        Assert.True(main.IsDisposed)
    End Sub
End Class

Public Class FirmaTests

    Public Sub New()
        TestDb.Reset()
        ' Company 2 is inactive and the names are out of alphabetical order, so the tree test can
        ' check both sorting and strikeout.
        TestDb.Exec("INSERT INTO Firma (FirmaNr, NameZ1, NameZ2, Strasse, PLZ, Ort, Tel, Fax, Web, EMail, Bemerkung, Aktiv) VALUES " &
                    "(1, 'Zeta', 'AG', 'Weg 1', '8000', 'Zürich', '', '', '', '', '', 1), (2, 'Alpha', 'GmbH', 'Gasse 2', '3000', 'Bern', '', '', '', '', '', 0), " &
                    "(3, 'Mitte', 'SA', '', '', 'Genf', '', '', '', '', '', 1)")
        ' Huber is inactive, so only Meier should appear where active contacts are listed.
        TestDb.Exec("INSERT INTO Ansprechpartner (AnsprechpartnerNr, FirmaNr, Name, Vorname, Tel, EMail, Aktiv) VALUES " &
                    "(1, 1, 'Meier', 'Eva', '', '', 1), (2, 1, 'Huber', 'Urs', '', '', 0)")
        TestDb.Exec("INSERT INTO Beruf (Berufnr, Bezeichnung, Aktiv) VALUES (10, 'Koch', 1), (11, 'Maler', 1)")
        TestDb.Exec("INSERT INTO Zeiten (ZeitNr, Bezeichnung, Reihenfolge, Aktiv) VALUES (1, 'Morgen', 1, 1), (2, 'Abend', 2, 0)")
        ' Company 1 offers Koch with contact 1 and time 1; this is the only FirmaBeruf row.
        TestDb.Exec("INSERT INTO FirmaBeruf (FirmaBerufNr, FirmaNr, Berufnr, AnsprechpartnerNr, ZeitNr, Bemerkung, Aktiv, Anzahl) VALUES (1, 1, 10, 1, 1, '', 1, 2)")
        ' Every key is set to 5, so each record created in these tests gets number 6.
        TestDb.Exec("UPDATE key_tabelle SET key_wert = 5")
    End Sub

    Private Shared Sub Choose(ByVal form As frmFirma, ByVal firmaNr As Integer)
        ' Selecting the node whose Tag holds the company number makes the form load that company.
        form.TreeView1.SelectedNode = form.TreeView1.Nodes.Cast(Of TreeNode)().First(Function(n) CInt(n.Tag) = firmaNr)
    End Sub

    <Fact>
    Public Sub Tree_ListsCompaniesByName_AndChoosingOneFillsFieldsAndContacts()
        Using form As New frmFirma
            form.Show()
            Dim nodes = form.TreeView1.Nodes.Cast(Of TreeNode)().ToList()
            ' Nodes read NameZ1 NameZ2, Ort and are sorted by name, inactive companies included.
            Assert.Equal({"Alpha GmbH, Bern", "Mitte SA, Genf", "Zeta AG, Zürich"}, nodes.Select(Function(n) n.Text))
            ' Alpha is inactive and is therefore struck through.
            Assert.True(nodes(0).NodeFont.Strikeout)

            Choose(form, 1)
            Assert.Equal(("Zeta", "Weg 1", "8000", True), (form.txtNameZ1.Text, form.txtStrasse.Text, form.txtPlz.Text, form.cbaktiv.Checked))
            ' Only the active contact Meier is listed for company 1.
            Assert.Equal(1, DomainEditorTests.DataRows(form.C1Ansprechpartner).Count())
        End Using
    End Sub

    <Fact>
    Public Sub CompanyAndContact_NewSaveDeactivate_ChangeTheDatabase()
        Using form As New frmFirma
            form.Show()
            ' New writes a placeholder company at once, numbered 6.
            form.TSBtnNew.PerformClick()
            Assert.Equal("*** Neu ***", TestDb.Exec("SELECT NameZ1 FROM Firma WHERE FirmaNr = 6"))

            Choose(form, 6)
            form.txtNameZ1.Text = "Neu AG"
            form.TSBtnSave.PerformClick()
            Assert.Equal("Neu AG", TestDb.Exec("SELECT NameZ1 FROM Firma WHERE FirmaNr = 6"))
            ' A second save with nothing changed must not raise an exception.
            form.TSBtnSave.PerformClick()

            Choose(form, 6)
            ' Delete only deactivates: the company row stays with Aktiv set to False.
            form.TSBtnDelete.PerformClick()
            Assert.Equal(False, TestDb.Exec("SELECT Aktiv FROM Firma WHERE FirmaNr = 6"))

            Choose(form, 1)
            ' The new contact belongs to the selected company 1 and gets number 6.
            form.TSBtnAnsprechpartnerNeu.PerformClick()
            Assert.Equal(1L, TestDb.Exec("SELECT FirmaNr FROM Ansprechpartner WHERE AnsprechpartnerNr = 6"))

            Dim contacts = DomainEditorTests.View(form.C1Ansprechpartner)
            Dim newRow = DomainEditorTests.DataRows(form.C1Ansprechpartner).First(Function(r) r.Cells("AnsprechpartnerNr").Value = 6)
            contacts.CurrentCell = newRow.Cells("Name")
            ' The value is set directly on the cell; the save button then writes it to the
            ' database.
            newRow.Cells("Name").Value = "Keller"
            form.TSBtnAnsprechpartnerSave.PerformClick()
            Assert.Equal("Keller", TestDb.Exec("SELECT Name FROM Ansprechpartner WHERE AnsprechpartnerNr = 6"))

            ' Delete acts only on the current contact, number 6; contact 1 stays active.
            form.TSBtnAnsprechpartnerDelete.PerformClick()
            Assert.Equal(False, TestDb.Exec("SELECT Aktiv FROM Ansprechpartner WHERE AnsprechpartnerNr = 6"))
            Assert.Equal(True, TestDb.Exec("SELECT Aktiv FROM Ansprechpartner WHERE AnsprechpartnerNr = 1"))
        End Using
    End Sub

    <Fact>
    Public Sub BerufeTab_ListsActiveContactsAndTimes_AndEinfuegenAddsAnOfferedProfession()
        Using form As New frmFirma
            form.Show()
            ' Switching to the Berufe tab before any company is chosen must not raise an
            ' exception.
            form.tbCtrlFirma.SelectedTab = form.TabPage2
            form.tbCtrlFirma.SelectedTab = form.TabPage1
            Choose(form, 1)
            form.tbCtrlFirma.SelectedTab = form.TabPage2
            ' Only active contacts, shown as name and first name, and only active times are
            ' offered.
            Assert.Equal({"Meier Eva"}, form.lbAnsprechpartner.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("Fullname"))))
            Assert.Equal({"Morgen"}, form.LbZeit.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("Bezeichnung"))))

            Dim berufe = DomainEditorTests.View(form.c1berfufe)
            ' Row 1 of the profession grid is Maler, Berufnr 11.
            berufe.CurrentCell = berufe.Rows(1).Cells("Berufnr")
            form.lbAnsprechpartner.SelectedIndex = 0
            form.LbZeit.SelectedIndex = 0
            ' Anzahl is chosen by its text, and the saved row must hold 16.
            form.lbAnzahl.SelectedItem = "16"
            ' Button1 stores the offered profession with the company, contact, time and count,
            ' numbered 6.
            form.Button1.PerformClick()
            Assert.Equal(11L, TestDb.Exec("SELECT Berufnr FROM FirmaBeruf WHERE FirmaBerufNr = 6 AND FirmaNr = 1 AND AnsprechpartnerNr = 1 AND ZeitNr = 1 AND Anzahl = 16"))
        End Using
    End Sub

    <Fact>
    Public Sub OfferedProfessions_ScrolledToTheRight_ShowTheNextCompanyFromTheFirstShownColumn()
        Using form As New frmFirma
            form.Show()
            Choose(form, 1)
            form.tbCtrlFirma.SelectedTab = form.TabPage2
            Dim grid = DomainEditorTests.View(form.c1FirmenBerufe)
            grid.Refresh()
            Dim scrollBar = grid.Controls.OfType(Of HScrollBar)().Single()
            ' Scrolling to the far right moves the grid's first shown column out of view.
            scrollBar.Value = scrollBar.Maximum - scrollBar.LargeChange
            ' Setting Value alone raises no Scroll event, so OnScroll is invoked through
            ' reflection to make the grid follow the bar.
            GetType(ScrollBar).GetMethod("OnScroll", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(scrollBar, {New ScrollEventArgs(ScrollEventType.ThumbPosition, scrollBar.Value)})

            Choose(form, 2)
            grid.Refresh()
            ' Company 2 offers no professions, so the grid holds no data rows.
            Assert.Empty(DomainEditorTests.DataRows(form.c1FirmenBerufe))
            ' After the company changes, the first visible column by DisplayIndex must be on
            ' screen again, which means the grid scrolled back to the left.
            Assert.True(grid.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).First().Displayed)
        End Using
    End Sub

    <Fact>
    Public Sub DateiMenu_HoldsSchliessenBeforeBeenden_AndSchliessenClosesTheWindow()
        Using form As New frmFirma
            form.Show()
            ' The Datei menu must list Schliessen before Beenden and nothing else.
            Assert.Equal({"&Schliessen", "&Beenden"}, form.ToolStripMenuItem1.DropDownItems.Cast(Of ToolStripItem)().Select(Function(i) i.Text))
            ' Schliessen closes this window only, which disposes it.
            form.ToolStripMenuItem1.DropDownItems(0).PerformClick()
            Assert.True(form.IsDisposed)
        End Using
    End Sub

    ''' <summary>Runs a click that opens a modal window, reads that window, then closes it.</summary>
    Friend Shared Function ReadModalWindow(ByVal click As Action, ByVal read As Func(Of Form, Object)) As Object
        Dim result As Object = Nothing
        ' A modal window blocks click until it closes, so the timer, polling every 100 ms, runs
        ' inside that modal loop to read the window and close it.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim window = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                   ' No modal window is open yet, so the handler waits for the
                                   ' next tick.
                                   If window Is Nothing Then Return
                                   ' The timer is stopped before read runs, so the handler cannot
                                   ' run a second time while the window is still open.
                                   timer.Stop()
                                   result = read(window)
                                   window.Close()
                               End Sub
        timer.Start()
        ' If no modal window opens, click returns at once and the result stays Nothing.
        click()
        timer.Dispose()
        Return result
    End Function

    <Fact>
    Public Sub ReportDesignerButton_GivesTheJoinOfCompaniesTheirProfessionsAndContacts()
        Using form As New frmFirma
            form.Show()
            ' The window's single tab page is reduced to its caption and the rows of its grid as
            ' NameZ1 and Bezeichnung joined by semicolons.
            Dim rows = ReadModalWindow(Sub() form.ToolStripButton1.PerformClick(),
                                       Function(w) w.Controls.OfType(Of TabControl)().Single().TabPages.Cast(Of TabPage)().
                                           Select(Function(p) p.Text & ": " & String.Join(";", DirectCast(p.Controls(0), DataGridView).Rows.Cast(Of DataGridViewRow)().
                                               Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells("NameZ1").Value & " " & r.Cells("Bezeichnung").Value))).Single())
            ' Only Zeta has an offered profession with a contact, so the join yields one row, Zeta
            ' with Koch.
            Assert.Equal("Daten: Zeta Koch", rows)
        End Using
    End Sub

    <Fact>
    Public Sub Reportview_DoubleClick_WritesTheStoredFile_AndShowsTheStatementsRows()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "LP_reports")
        Directory.CreateDirectory(folder)
        ' Option 1 names the folder the report file is written into.
        TestDb.Exec("UPDATE Optionen SET Inhalt = @p0 WHERE Optionnr = 1", folder)
        ' The Datei column receives a byte array whose text the test expects in the written file;
        ' the statement selects the two active companies.
        TestDb.Exec("INSERT INTO Report (ReportNr, Bezeichnung, Datei, Aktiv, SQL_Statement) VALUES (1, 'Firmenliste', @p0, 1, 'SELECT NameZ1 FROM Firma WHERE Aktiv = 1')",
                    New Byte() {60, 82, 47, 62, 0})
        Using view As New frmReportview
            view.Show()
            view.lbReports.SelectedIndex = 0
            GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(view.lbReports, {EventArgs.Empty})
        End Using
        ' The file is named after the report's Bezeichnung with the extension .frx and lies in the
        ' folder of option 1.
        Assert.Equal("<R/>", File.ReadAllText(Path.Combine(folder, "Firmenliste.frx")))
        ' The shown report window is found among all open forms by its caption, which holds the
        ' file name.
        Dim shown = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Text = "Report Firmenliste.frx")
        Dim grid = DirectCast(shown.Controls.OfType(Of TabControl)().Single().TabPages(0).Controls(0), DataGridView)
        ' The statement returns the two active companies, Zeta and Mitte.
        Assert.Equal(2, grid.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
        ' The report window is not owned by the list window, so it stays open after it and is
        ' closed here.
        shown.Close()
    End Sub

    <Fact>
    Public Sub Reportview_DoubleClickOnAReportWithoutStoredFile_SaysSo_AndShowsNoReport()
        ' This report row has no Datei, so there is no file to write.
        TestDb.Exec("INSERT INTO Report (ReportNr, Bezeichnung, Aktiv) VALUES (1, 'Leer', 1)")
        Using view As New frmReportview
            view.Show()
            view.lbReports.SelectedIndex = 0
            Dim shown = ReadModalWindow(Sub() GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(view.lbReports, {EventArgs.Empty}),
                                        Function(w) w.GetType().Name)
            ' The modal window caught while the double-click runs is the message box.
            Assert.Equal("MessageBoxForm", shown)
        End Using
        ' No window whose caption starts with "Report " may be open afterwards.
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(f) f.Text.StartsWith("Report "))
    End Sub
End Class
