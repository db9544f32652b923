''' <summary>
''' Windows form for maintaining Schueler records and linking them to Beruf entries, all kept in one
''' shared LPDataSet that the table adapters fill and write back. Loading builds the tree of
''' Schueler and the Beruf grid. Selecting a node shows that Schueler's details and assigned Beruf
''' rows. The toolbar buttons create, save or deactivate a Schueler, each writing to the database at
''' once and then rebuilding the tree. The selected node's Tag carries the Schueler number that
''' every handler uses to find the row.
''' </summary>
Public Class frmSchueler
    Dim lpdataset As New LPDataSet
    Dim SchuelerTableAdatper As New LP.LPDataSetTableAdapters.SchuelerTableAdapter
    Dim KlasseTableAdapter As New LP.LPDataSetTableAdapters.KlasseTableAdapter
    Dim BerufTableAdapter As New LP.LPDataSetTableAdapters.BerufTableAdapter
    Dim SchuelerberufTableAdapter As New LP.LPDataSetTableAdapters.SchuelerBerufTableAdapter
    Dim Schuelerrow As LPDataSet.SchuelerRow
    Dim SchuelerBerufRow As LPDataSet.SchuelerBerufRow
    Dim dbkey As New clsdbkey
    Dim MySpalten As New Utils.Tabellenspalte
    ''' <summary>
    ''' Built lazily on the first inactive node and then shared by every inactive node on each
    ''' rebuild.
    ''' </summary>
    Dim StrikeFont As System.Drawing.Font

    Private Sub frmSchueler_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        refresh_Tree()
        Refresh_Berufe()
    End Sub
    Private Sub refresh_Tree()
        SchuelerTableAdatper.FillByName(lpdataset.Schueler)

        ' Clearing drops the current selection, so after any rebuild no node is selected until the
        ' user picks one again.
        TreeView1.Nodes.Clear()
        Dim Rows As DataRow
        For Each Rows In lpdataset.Schueler.Rows
            Dim NewChildNode As New TreeNode
            NewChildNode.Text = Rows("Name") + " " + Rows("Vorname")
            ' Tag holds the key that refresh_details, the save, delete and Beruf handlers pass to
            ' FindBySchuelerNr.
            NewChildNode.Tag = Rows("Schuelernr")
            ' Active rows get image 0 and inactive rows image 1.
            If Rows("Aktiv") = True Then
                NewChildNode.SelectedImageIndex = 0
                NewChildNode.ImageIndex = 0
            Else
                NewChildNode.SelectedImageIndex = 1
                NewChildNode.ImageIndex = 1
            End If

            ' Inactive rows are also drawn struck through, so deactivated Schueler stay visible
            ' but marked.
            If Rows("Aktiv") = False Then
                If StrikeFont Is Nothing Then StrikeFont = New System.Drawing.Font(TreeView1.Font.FontFamily, TreeView1.Font.Size, System.Drawing.FontStyle.Strikeout)
                NewChildNode.NodeFont = StrikeFont
            End If
            TreeView1.Nodes.Add(NewChildNode)
        Next

    End Sub
    Private Sub Refresh_Berufe()
        BerufTableAdapter.Fill(lpdataset.Beruf)
        C1Beruf.DataSource = lpdataset.Beruf
        C1Beruf.DataMember = lpdataset.Beruf.TableName
        MySpalten.Spaltentitel_aktualisieren_Optionaler_Aktiv_Filer(C1Beruf, "Beruf", lpdataset.Beruf, "True")
    End Sub
    Private Sub Refresh_SchuelerBeruf()
        C1SchuelerBeruf.DataSource = Nothing
        ' Loads only the Beruf links of the selected node's Schueler, so this needs a selected
        ' node.
        SchuelerberufTableAdapter.FillBySchuelerNr(lpdataset.SchuelerBeruf, TreeView1.SelectedNode.Tag)
        C1SchuelerBeruf.DataSource = lpdataset.SchuelerBeruf
        C1SchuelerBeruf.DataMember = lpdataset.SchuelerBeruf.TableName
        MySpalten.Spaltentitel_aktualisieren_Optionaler_Aktiv_Filer(C1SchuelerBeruf, "SchuelerBeruf", lpdataset.SchuelerBeruf, "True")

    End Sub
    Private Sub TSBtnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBtnNew.Click
        Schuelerrow = lpdataset.Schueler.NewSchuelerRow
        ' Keys come from clsdbkey per table name, not from the database, and are set before the
        ' row is added.
        Schuelerrow.SchuelerNr = dbkey.Get_NewKey("Schueler")
        ' A visible marker name makes the new entry easy to find in the rebuilt tree; the row is
        ' written at once with Update.
        Schuelerrow.Name = "*** Neu ***"
        Schuelerrow.Vorname = ""
        Schuelerrow.KlasseNr = 0
        Schuelerrow.Erstellt_am = Now
        Schuelerrow.Mutiert_am = Now
        Schuelerrow.Mutierer = 1
        Schuelerrow.Aktiv = True
        lpdataset.Schueler.AddSchuelerRow(Schuelerrow)
        SchuelerTableAdatper.Update(lpdataset.Schueler)
        refresh_Tree()
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' Runs on every selection, reloading both the detail fields and the Schueler's Beruf grid.
        refresh_details(TreeView1.SelectedNode.Tag)
        Refresh_SchuelerBeruf()
    End Sub
    Private Sub refresh_details(ByVal Schuelernr As Integer)
        Try
            ComboBox1.DataSource = Nothing
            ' The Klasse list is refetched on each selection so the combo shows current classes.
            KlasseTableAdapter.Fill(lpdataset.Klasse)
            ComboBox1.DataSource = lpdataset.Klasse
            ComboBox1.DisplayMember = "Bezeichnung"
            ComboBox1.ValueMember = "KlasseNr"
            ' If no row matches, the row is Nothing, reading Name throws, and the message box
            ' shows the error instead of the details.
            Schuelerrow = lpdataset.Schueler.FindBySchuelerNr(TreeView1.SelectedNode.Tag)

            txtName.Text = Schuelerrow.Name
            txtVorname.Text = Schuelerrow.Vorname
            ' Works because the combo's ValueMember is KlasseNr, so the matching class entry is
            ' selected.
            ComboBox1.SelectedValue = Schuelerrow.KlasseNr
            cbaktiv.Checked = Schuelerrow.Aktiv
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TSBtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBtnSave.Click
        If TreeView1.SelectedNode Is Nothing Then Exit Sub
        ' Field edits go into the cached dataset row, and Update then writes only the changed
        ' rows.
        Schuelerrow = lpdataset.Schueler.FindBySchuelerNr(TreeView1.SelectedNode.Tag)
        Schuelerrow.Name = txtName.Text
        Schuelerrow.Vorname = txtVorname.Text
        Schuelerrow.KlasseNr = ComboBox1.SelectedValue
        Schuelerrow.Mutiert_am = Now
        Schuelerrow.Aktiv = cbaktiv.Checked
        SchuelerTableAdatper.Update(lpdataset.Schueler)
        refresh_Tree()
    End Sub

    Private Sub TSBtnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBtnQuit.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TreeView1.SelectedNode Is Nothing Then Exit Sub
        SchuelerBerufRow = lpdataset.SchuelerBeruf.NewRow
        SchuelerBerufRow.SchuelerBerufNr = dbkey.Get_NewKey("SchuelerBeruf")
        SchuelerBerufRow.SchuelerNr = TreeView1.SelectedNode.Tag
        ' Uses whichever row is current in the Beruf grid.
        SchuelerBerufRow.BerufNr = C1Beruf.Columns("Berufnr").Value
        SchuelerBerufRow.Bemerkung = ""
        ' New links start with priority 1, Mutierer 1 and active; they can be edited later in the
        ' grid.
        SchuelerBerufRow.Prioritaet = 1
        SchuelerBerufRow.Erstellt_am = Now
        SchuelerBerufRow.Mutiert_am = Now
        SchuelerBerufRow.Mutierer = 1
        SchuelerBerufRow.Aktiv = True
        lpdataset.SchuelerBeruf.AddSchuelerBerufRow(SchuelerBerufRow)
        SchuelerberufTableAdapter.Update(lpdataset.SchuelerBeruf)
        Refresh_SchuelerBeruf()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Writes back edits made directly in the Schueler Beruf grid, which are otherwise held
        ' only in the dataset.
        SchuelerberufTableAdapter.Update(lpdataset.SchuelerBeruf)
    End Sub

    Private Sub TSBtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBtnDelete.Click
        If TreeView1.SelectedNode Is Nothing Then Exit Sub
        Schuelerrow = lpdataset.Schueler.FindBySchuelerNr(TreeView1.SelectedNode.Tag)
        ' Deleting is soft: the row stays in the table, marked inactive, and reappears struck
        ' through.
        Schuelerrow.Aktiv = False
        Schuelerrow.Mutiert_am = Now
        Schuelerrow.Mutierer = 1
        SchuelerTableAdatper.Update(lpdataset.Schueler)
        refresh_Tree()
    End Sub

    ''' <summary>
    ''' Menu item that closes the form, same as the quit button.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub

End Class
