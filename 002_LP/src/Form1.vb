''' <summary>
''' Acts as the MDI parent window that opens each of the program's editor windows from its menu.
''' Every handler builds a new child form, sets this form as its MdiParent and shows it, so repeated
''' clicks open more windows instead of reusing one. Most entries share one pattern: a typed table
''' adapter and a matching empty data table are created together and passed, with a name string, to
''' the generic FrmDomainEditor. The column-title form instead receives the connection string from
''' the application settings before it is shown.
''' </summary>
Public Class Form1

    Private Sub FirmenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirmenToolStripMenuItem.Click
        Dim f As New frmFirma
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub KlasseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KlasseToolStripMenuItem.Click
        ' A new adapter and table are made on every click, so each editor window owns its own pair
        ' and two open windows never share loaded rows. The adapter and table types must match, or
        ' the editor gets a table the adapter was not built to fill.
        Dim adapter As New LPDataSetTableAdapters.KlasseTableAdapter
        Dim Tabelle As New LPDataSet.KlasseDataTable
        Dim F As New FrmDomainEditor(adapter, Tabelle, "Klasse")

        ' Setting MdiParent before Show makes the window open inside this frame's client area
        ' instead of as a separate top-level window.
        F.MdiParent = Me
        F.Show()
    End Sub

    Private Sub ZeittabelleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZeittabelleToolStripMenuItem.Click
        Dim adapter As New LPDataSetTableAdapters.ZeitenTableAdapter
        Dim Tabelle As New LPDataSet.ZeitenDataTable
        Dim F As New FrmDomainEditor(adapter, Tabelle, "Zeiten")
        F.MdiParent = Me
        F.Show()
    End Sub

    Private Sub SchülerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchülerToolStripMenuItem.Click
        Dim f As New frmSchueler
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub KeyTabelleToolStripMenuItem2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyTabelleToolStripMenuItem2.Click

        Dim adapter As New LPDataSetTableAdapters.key_tabelleTableAdapter
        Dim Tabelle As New LPDataSet.key_tabelleDataTable
        Dim F As New FrmDomainEditor(adapter, Tabelle, "Key_Tabelle")
        F.MdiParent = Me
        F.Show()
    End Sub

    Private Sub SpaltenToolStripMenuItem1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpaltenToolStripMenuItem1.Click
        Dim adapter As New LPDataSetTableAdapters.spaltenTableAdapter
        Dim Tabelle As New LPDataSet.spaltenDataTable
        Dim F As New FrmDomainEditor(adapter, Tabelle, "Spalten")
        F.MdiParent = Me
        F.Show()

    End Sub

    Private Sub SpaltentitelGenerierenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpaltentitelGenerierenToolStripMenuItem.Click
        Dim f As New FrmSpaltenTitel

        ' Assigned before Show, so the value is already in place when the form's Load event runs.
        f.Datenbank = My.Settings.LPConnectionString
        f.MdiParent = Me
        f.Show()
    End Sub


    Private Sub BerufeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BerufeToolStripMenuItem.Click
        Dim adapter As New LPDataSetTableAdapters.BerufTableAdapter
        Dim Tabelle As New LPDataSet.BerufDataTable
        Dim F As New FrmDomainEditor(adapter, Tabelle, "Beruf")

        F.MdiParent = Me
        F.Show()
    End Sub


    Private Sub AuswertungenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AuswertungenToolStripMenuItem.Click
        Dim adapter As New LPDataSetTableAdapters.ReportTableAdapter
        Dim Tabelle As New LPDataSet.ReportDataTable
        Dim F As New FrmDomainEditor(adapter, Tabelle, "Report")
        F.MdiParent = Me
        F.Show()
    End Sub

    Private Sub OptionenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionenToolStripMenuItem.Click
        Dim adapter As New LPDataSetTableAdapters.OptionenTableAdapter
        Dim Tabelle As New LPDataSet.OptionenDataTable
        Dim F As New FrmDomainEditor(adapter, Tabelle, "Optionen")
        F.MdiParent = Me
        F.Show()
    End Sub

    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        ' Closing the MDI parent also closes every child window still open inside it.
        Me.Close()
    End Sub
End Class
