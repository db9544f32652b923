''' <summary>
''' Maintains companies, their contacts and their offered occupations through the typed LPDataSet
''' and its table adapters. refresh_tree lists the companies in the tree, and each node's Tag holds
''' its FirmaNr. Every handler reads the selected company from that Tag. Selecting a node fills the
''' detail fields and the contact grid, then reruns the tab handler so the "Berufe" tab loads the
''' occupation grids and list boxes. Saves, inserts and deactivations write through the adapters and
''' then reload the tree or grid, with new keys taken from dbkey per table name. Inactive companies
''' are drawn with one shared strikeout font, which is freed when the form closes.
''' </summary>
Public Class frmFirma
    Dim AnsprechpartnerTableAdapter As New LP.LPDataSetTableAdapters.AnsprechpartnerTableAdapter
    Dim BerufeTableAdapter As New LP.LPDataSetTableAdapters.BerufTableAdapter
    Dim FirmenberufTableadapter As New LP.LPDataSetTableAdapters.FirmaBerufTableAdapter
    Dim ZeitTableAdapter As New LP.LPDataSetTableAdapters.ZeitenTableAdapter

    ''' <summary>
    ''' Current rows shared by the handlers; each handler assigns them again before use, so they
    ''' never carry state between clicks.
    ''' </summary>
    Dim Ansprechpartnerrow As LPDataSet.AnsprechpartnerRow
    Dim firmarow As LPDataSet.FirmaRow
    Dim FirmaBerufRow As LPDataSet.FirmaBerufRow
    ''' <summary>
    ''' Source of new primary keys; Get_NewKey is called with the table name before a new row is
    ''' added.
    ''' </summary>
    Dim dbkey As New clsdbkey
    Dim MySpalten As New Utils.Tabellenspalte
    ''' <summary>
    ''' Created on the first inactive company and reused by every struck-through node, so only one
    ''' font object exists per form.
    ''' </summary>
    Dim StrikeFont As System.Drawing.Font
    Private Sub frmFirma_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        refresh_tree()
    End Sub
    Private Sub frmFirma_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' The nodes only reference the font, so the form that created it disposes it once.
        If StrikeFont IsNot Nothing Then StrikeFont.Dispose()
        StrikeFont = Nothing
    End Sub
    Private Sub refresh_tree()
        ' The Firma table filled here is the one that refresh_details, save and delete later
        ' search with FindByFirmaNr.
        Me.FirmaTableAdapter.FillByName(Me.LPDataSet.Firma)
        FirmaTableAdapter.GetDataByName()
        ' The old nodes are removed before the rebuild so repeated refreshes do not duplicate
        ' them; the selection is lost with them.
        TreeView1.Nodes.Clear()
        Dim MyRow As DataRow
        Dim MyNode As TreeNode
        For Each MyRow In Me.LPDataSet.Firma.Rows
            MyNode = New TreeNode
            ' For example, NameZ1 "Alpha", NameZ2 "Bau" and Ort "Zug" give the text "Alpha Bau,
            ' Zug".
            MyNode.Text = MyRow("NameZ1") + " " + MyRow("NameZ2") + ", " + MyRow("Ort")
            MyNode.Tag = MyRow("FirmaNr")
            Try
                ' Comparing a DBNull Aktiv value throws; the empty Catch then leaves that node in
                ' the normal font.
                If MyRow("Aktiv") = False Then
                    If StrikeFont Is Nothing Then StrikeFont = New System.Drawing.Font(Me.TreeView1.Font.FontFamily, Me.TreeView1.Font.Size, FontStyle.Strikeout)
                    MyNode.NodeFont = StrikeFont
                End If
            Catch ex As Exception

            End Try
            TreeView1.Nodes.Add(MyNode)
        Next
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' Tag holds FirmaNr, converted here with CInt while the save and delete handlers use CLng.
        refresh_details(CInt(TreeView1.SelectedNode.Tag))
        ' Reruns the tab logic so an open "Berufe" tab follows the newly selected company.
        tbCtrlFirma_SelectedIndexChanged(sender, e)
    End Sub
    Private Sub refresh_details(ByVal Firmanr As Integer)
        Try
            ' If no row is found, or a typed property meets DBNull, the exception skips the
            ' remaining fields and the contact refresh and is shown in a message box.
            firmarow = Me.LPDataSet.Firma.FindByFirmaNr(Firmanr)
            Me.txtNameZ1.Text = firmarow.NameZ1.ToString
            Me.txtNameZ2.Text = firmarow.NameZ2.ToString
            Me.txtStrasse.Text = firmarow.Strasse.ToString
            Me.txtPlz.Text = firmarow.PLZ.ToString
            Me.txtOrt.Text = firmarow.Ort.ToString
            Me.txtTel.Text = firmarow.Tel.ToString
            Me.txtFax.Text = firmarow.Fax.ToString
            Me.txtWeb.Text = firmarow.Web.ToString
            Me.txtMail.Text = firmarow.EMail.ToString
            Me.txtbemerkung.Text = firmarow.Bemerkung.ToString
            Me.cbaktiv.Checked = firmarow.Aktiv
            Refresh_Ansprechpartner(Firmanr)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub
    Private Sub Refresh_Ansprechpartner(ByVal FirmaNr As Integer)
        ' Loads only the contacts of the given company into the dataset table that the contact
        ' grid is bound to.
        Me.AnsprechpartnerTableAdapter.FillByFirmaNr(Me.LPDataSet.Ansprechpartner, FirmaNr)
        Me.C1Ansprechpartner.DataSource = Me.LPDataSet.Ansprechpartner
        Me.C1Ansprechpartner.DataMember = Me.LPDataSet.Ansprechpartner.TableName
        MySpalten.Spaltentitel_aktualisieren_Optionaler_Aktiv_Filer(Me.C1Ansprechpartner, "Ansprechpartner", Me.LPDataSet.Ansprechpartner, "True")


    End Sub

    Private Sub SchliessenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchliessenToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub TSBtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBtnSave.Click
        If TreeView1.SelectedNode Is Nothing Then Exit Sub
        ' The row is found again from the node's Tag rather than taken from firmarow, so it always
        ' matches the selected node.
        Me.firmarow = Me.LPDataSet.Firma.FindByFirmaNr(CLng(TreeView1.SelectedNode.Tag))
        firmarow.NameZ1 = Me.txtNameZ1.Text
        firmarow.NameZ2 = Me.txtNameZ2.Text
        firmarow.Strasse = Me.txtStrasse.Text
        firmarow.PLZ = Me.txtPlz.Text
        firmarow.Ort = Me.txtOrt.Text
        firmarow.Tel = Me.txtTel.Text
        firmarow.Fax = Me.txtFax.Text
        firmarow.Web = Me.txtWeb.Text
        firmarow.EMail = Me.txtMail.Text
        firmarow.Bemerkung = Me.txtbemerkung.Text
        firmarow.Mutiert_am = Now
        firmarow.Aktiv = Me.cbaktiv.Checked
        ' Update writes every pending change of the Firma table, then the tree is rebuilt so the
        ' name and strikeout reflect the edit.
        Me.FirmaTableAdapter.Update(Me.LPDataSet.Firma)
        refresh_tree()
    End Sub

    Private Sub TSBtnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBtnNew.Click
        'Neuen Datensatz in der LPDataset hinzufügen
        firmarow = Me.LPDataSet.Firma.NewFirmaRow
        ' The key is set before the row is added because FirmaNr is both the Find key and the tree
        ' node Tag.
        firmarow.FirmaNr = dbkey.Get_NewKey("Firma")
        ' The placeholder name makes the new company easy to find in the rebuilt tree; it is not
        ' selected automatically.
        firmarow.NameZ1 = "*** Neu ***"
        firmarow.NameZ2 = ""
        firmarow.Strasse = ""
        firmarow.PLZ = ""
        firmarow.Ort = ""
        firmarow.Tel = ""
        firmarow.Fax = ""
        firmarow.Web = ""
        firmarow.EMail = ""
        firmarow.Bemerkung = ""
        firmarow.Mutiert_am = Now
        firmarow.Erstellt_am = Now
        firmarow.Aktiv = True
        Me.LPDataSet.Firma.AddFirmaRow(firmarow)
        Me.FirmaTableAdapter.Update(Me.LPDataSet.Firma)
        refresh_tree()
    End Sub

    Private Sub TSBtnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBtnQuit.Click
        Me.Close()
    End Sub

    Private Sub TSBtnAnsprechpartnerNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBtnAnsprechpartnerNeu.Click
        If TreeView1.SelectedNode Is Nothing Then Exit Sub
        'Neuen Datensatz in der LPDataset hinzufügen
        Ansprechpartnerrow = Me.LPDataSet.Ansprechpartner.NewRow

        Ansprechpartnerrow.AnsprechpartnerNr = dbkey.Get_NewKey("Ansprechpartner")
        Ansprechpartnerrow.Name = "*** Neu ***"
        ' Links the contact to the company of the selected node.
        Ansprechpartnerrow.FirmaNr = CLng(TreeView1.SelectedNode.Tag)
        Ansprechpartnerrow.Vorname = ""
        Ansprechpartnerrow.Tel = ""
        Ansprechpartnerrow.EMail = ""
        Ansprechpartnerrow.Erstellt_am = Now
        Ansprechpartnerrow.Mutierer = 1
        Ansprechpartnerrow.Mutiert_am = Now
        Ansprechpartnerrow.Aktiv = True
        Me.LPDataSet.Ansprechpartner.AddAnsprechpartnerRow(Ansprechpartnerrow)
        Me.AnsprechpartnerTableAdapter.Update(Me.LPDataSet.Ansprechpartner)
        ' Reloads the grid so the inserted contact appears in it.
        Refresh_Ansprechpartner(CInt(Me.TreeView1.SelectedNode.Tag))
    End Sub

    Private Sub TSBtnAnsprechpartnerSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBtnAnsprechpartnerSave.Click
        ' Grid edits change LPDataSet.Ansprechpartner directly, so one Update is enough to store
        ' them.
        Me.AnsprechpartnerTableAdapter.Update(Me.LPDataSet.Ansprechpartner)
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub tbCtrlFirma_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbCtrlFirma.SelectedIndexChanged
        Dim strkey As String
        ' The branch depends on the tab's caption text, so the refresh only runs while the tab is
        ' titled "Berufe".
        strkey = tbCtrlFirma.SelectedTab.Text
        Select Case strkey
            Case "Berufe"
                Refresh_Berufe()
                ' Only the company-specific lists need a selected node; the occupation list and
                ' the time list load without one.
                If TreeView1.SelectedNode IsNot Nothing Then
                    Refresh_Firmenberufe()
                    Refresh_LB_Ansprechpartner()
                End If
                Refresh_LB_Zeit()
        End Select

    End Sub

    Private Sub Refresh_Berufe()
        BerufeTableAdapter.Fill(LPDataSet.Beruf)
        Me.c1berfufe.DataSource = Me.LPDataSet.Beruf
        Me.c1berfufe.DataMember = Me.LPDataSet.Beruf.TableName
        Me.MySpalten.Spaltentitel_aktualisieren_Optionaler_Aktiv_Filer(Me.c1berfufe, "Beruf", Me.LPDataSet.Beruf, "True")
    End Sub
    Private Sub Refresh_Firmenberufe()

        ' The grid is unbound while FirmaBeruf is refilled and bound again afterwards.
        Me.c1FirmenBerufe.DataSource = Nothing
        ' The Tag is converted to a nullable Long because that is the type of the adapter's
        ' parameter.
        Me.FirmenberufTableadapter.FillByFirmaNr(Me.LPDataSet.FirmaBeruf, CType(TreeView1.SelectedNode.Tag, Long?))

        Me.c1FirmenBerufe.DataSource = Me.LPDataSet.FirmaBeruf
        Me.c1FirmenBerufe.DataMember = Me.LPDataSet.FirmaBeruf.TableName
        Me.MySpalten.Spaltentitel_aktualisieren_Optionaler_Aktiv_Filer(Me.c1FirmenBerufe, "Firmaberuf", Me.LPDataSet.FirmaBeruf, "True")

    End Sub
    Private Sub Refresh_LB_Ansprechpartner()
        ' A separate table is filled, so the list box does not disturb LPDataSet.Ansprechpartner,
        ' which feeds the contact grid.
        Dim Apdt As New LPDataSet.AnsprechpartnerDataTable

        Me.AnsprechpartnerTableAdapter.FillByFirmaNrAktiv(Apdt, CType(TreeView1.SelectedNode.Tag, Long?))

        Me.lbAnsprechpartner.DataSource = Apdt
        Me.lbAnsprechpartner.DisplayMember = "Fullname"
        Me.lbAnsprechpartner.ValueMember = "Ansprechpartnernr"
    End Sub
    Private Sub Refresh_LB_Zeit()
        Dim Zeitdt As New LPDataSet.ZeitenDataTable
        Me.ZeitTableAdapter.FillByAktiv(Zeitdt)

        Me.LbZeit.DataSource = Zeitdt
        Me.LbZeit.DisplayMember = "Bezeichnung"
        Me.LbZeit.ValueMember = "Zeitnr"
    End Sub

    ''' <summary>
    ''' Creates a company-occupation link. The occupation comes from the current row of c1berfufe,
    ''' the contact and time from the list boxes, and the count from lbAnzahl.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TreeView1.SelectedNode Is Nothing Then Exit Sub
        FirmaBerufRow = Me.LPDataSet.FirmaBeruf.NewFirmaBerufRow
        FirmaBerufRow.FirmaBerufNr = dbkey.Get_NewKey("FirmaBeruf")
        FirmaBerufRow.FirmaNr = CLng(TreeView1.SelectedNode.Tag)
        FirmaBerufRow.Berufnr = CLng(c1berfufe.Columns("Berufnr").Value)
        ' SelectedValue is the ValueMember set in Refresh_LB_Ansprechpartner; if nothing is
        ' selected, CLng(Nothing) yields 0.
        FirmaBerufRow.AnsprechpartnerNr = CLng(Me.lbAnsprechpartner.SelectedValue)
        FirmaBerufRow.ZeitNr = CLng(Me.LbZeit.SelectedValue)
        FirmaBerufRow.Bemerkung = ""
        FirmaBerufRow.Aktiv = True
        FirmaBerufRow.Erstellt_am = Now
        FirmaBerufRow.Mutierer = 1
        FirmaBerufRow.Mutiert_am = Now
        ' SelectedItem is converted as it stands; for example, an item "3" stores Anzahl 3.
        FirmaBerufRow.Anzahl = CLng(Me.lbAnzahl.SelectedItem)
        Me.LPDataSet.FirmaBeruf.AddFirmaBerufRow(FirmaBerufRow)
        Me.FirmenberufTableadapter.Update(Me.LPDataSet.FirmaBeruf)
        Refresh_Firmenberufe()
    End Sub

    Private Sub c1FirmenBerufe_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles c1FirmenBerufe.Leave
        Check_Changes_Firmenberufe()
    End Sub
    Private Sub Check_Changes_Firmenberufe()
        Dim intresult As Integer
        ' HasChanges checks the whole DataSet, so pending edits in other tables also cause the
        ' prompt, but only FirmaBeruf is saved.
        If Me.LPDataSet.FirmaBeruf.DataSet.HasChanges Then

            intresult = MsgBox("Angebote Berufe wurde verändert. Wollen Sie die Änderungen speichern?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
            ' After a No, the changes stay pending in the dataset and the question appears again
            ' on the next Leave.
            If intresult = MsgBoxResult.Yes Then
                Me.FirmenberufTableadapter.Update(Me.LPDataSet.FirmaBeruf)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads a joined result into a fresh DataSet and opens the FastReport designer on it.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim CloseAfterCreate As Boolean = False
        Dim SQLAdapter As System.Data.SQLite.SQLiteDataAdapter
        Dim sqlQuery As String
        Dim oReport As FastReport.Report
        Dim myds As New DataSet
        Dim SQLConnection As New System.Data.SQLite.SQLiteConnection
        SQLConnection.ConnectionString = My.Settings.LPConnectionString + ";"
        SQLConnection.Open()

        ' The adapter starts with empty command text; its SelectCommand is replaced before Fill.
        SQLAdapter = New System.Data.SQLite.SQLiteDataAdapter("", SQLConnection)
        Dim SQLCommand As SQLite.SQLiteCommand

        SQLCommand = New SQLite.SQLiteCommand
        SQLCommand.Connection = SQLConnection

        SQLCommand.CommandType = CommandType.Text
        ' Because of the inner joins, a company appears only if it has FirmaBeruf rows with an
        ' existing contact and occupation, one result row per link.
        sqlQuery = "SELECT        Firma.NameZ1, Firma.NameZ2, Firma.PLZ, Firma.Ort, Ansprechpartner.Name, Ansprechpartner.Vorname, Beruf.Bezeichnung "
        sqlQuery &= " FROM            Firma INNER JOIN FirmaBeruf ON Firma.FirmaNr = FirmaBeruf.FirmaNr INNER JOIN "
        sqlQuery &= " Ansprechpartner ON FirmaBeruf.AnsprechpartnerNr = Ansprechpartner.AnsprechpartnerNr INNER JOIN"
        sqlQuery &= " Beruf ON FirmaBeruf.Berufnr = Beruf.Berufnr"
        SQLCommand.CommandText = sqlQuery

        SQLAdapter.SelectCommand = SQLCommand
        ' The table name "Daten" must match the data source name that is enabled on the report
        ' below.
        SQLAdapter.Fill(myds, "Daten")
        SQLCommand.Dispose()
        ' Fill has copied the rows into myds, so the connection can be closed before the report is
        ' built.
        SQLConnection.Close()



        oReport = New FastReport.Report()
        oReport.RegisterData(myds)
        oReport.GetDataSource("Daten").Enabled = True
        oReport.Design()
        oReport.Dispose()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Dim oform As New frmReportview
        ' Opens the report view as a sibling MDI child of this form's parent.
        oform.MdiParent = Me.MdiParent
        oform.Show()
    End Sub

    Private Sub TSBtnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSBtnDelete.Click
        If TreeView1.SelectedNode Is Nothing Then Exit Sub
        Me.firmarow = Me.LPDataSet.Firma.FindByFirmaNr(CLng(TreeView1.SelectedNode.Tag))
        ' Deleting only clears Aktiv; the row stays and is shown struck through after the tree is
        ' rebuilt.
        firmarow.Aktiv = False
        firmarow.Mutiert_am = Now
        firmarow.Mutierer = 1
        Me.FirmaTableAdapter.Update(Me.LPDataSet.Firma)
        refresh_tree()
    End Sub

    Private Sub TSBtnAnsprechpartnerDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSBtnAnsprechpartnerDelete.Click
        If TreeView1.SelectedNode Is Nothing Then Exit Sub
        ' Like a company, a contact is only deactivated; the contact of the current grid row is meant.
        Ansprechpartnerrow = Me.LPDataSet.Ansprechpartner.FindByAnsprechpartnerNr(CLng(C1Ansprechpartner.Columns("AnsprechpartnerNr").Value))
        Ansprechpartnerrow.Aktiv = False
        Ansprechpartnerrow.Mutiert_am = Now
        Ansprechpartnerrow.Mutierer = 1
        Me.AnsprechpartnerTableAdapter.Update(Me.LPDataSet.Ansprechpartner)
        Refresh_Ansprechpartner(CInt(Me.TreeView1.SelectedNode.Tag))
    End Sub
End Class
