''' <summary>
''' Edits one DataTable through a data adapter handed in by the caller: Load fills the table and
''' binds it to the C1Daten grid, Save and the closing prompt write changes back with Update, and
''' grid edits stamp audit columns and number new rows. When the title is "Report", a context menu
''' adds actions that move .frx files through DocMgMt for the current row's ReportNr, and one that
''' opens the FastReport designer on a SQLite join.
''' </summary>
Public Class FrmDomainEditor
    Dim DataAdapter As Object
    Dim Datatable As Object
    Dim MySpalten As New Utils.Tabellenspalte
    Dim dt As New DataTable
    ''' <summary>
    ''' Adapter and table are held as Object, so Fill, Update and GetChanges are resolved late at
    ''' run time; Load and FormClosing both depend on this adapter/table pair.
    ''' </summary>
    Public Sub New(ByRef sDataadapter As Object, ByRef sDataTable As Object, ByVal Titel As String)

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
        Datatable = sDataTable
        DataAdapter = sDataadapter
        Me.Text = Titel
        ' The match is exact and case-sensitive; only the "Report" form gets the menu whose
        ' handlers read the ReportNr column.
        If Titel = "Report" Then
            Me.ContextMenuStrip = ctxMenuReport
        End If

    End Sub


    ''' <summary>
    ''' A failed Update is reported and cancels closing; any other error lands in the empty Catch.
    ''' </summary>
    Private Sub FrmDomainEditor_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' GetChanges returns Nothing when nothing changed, so dt.Rows then throws, the outer
            ' Catch swallows it and the form closes without a prompt.
            dt = Datatable.GetChanges()
            If dt.Rows.Count > 0 Then
                If MsgBox("Daten wurden geändert. Wollen Sie Änderungen speichern?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                    Try
                        DataAdapter.Update(Datatable)
                    Catch exUpd As Exception
                        MsgBox(exUpd.Message, MsgBoxStyle.Critical)
                        e.Cancel = True
                    End Try
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FrmDomainEditor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The table must be filled before it is bound, so the grid and the column-title refresh
        ' see the loaded columns.
        DataAdapter.Fill(Datatable)
        C1Daten.DataSource = Datatable
        C1Daten.DataMember = Datatable.TableName
        MySpalten.Spaltentitel_aktualisieren(C1Daten, Datatable.TableName, Datatable)
    End Sub

    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub TSBtnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBtnQuit.Click
        Me.Close()
    End Sub

    Private Sub TSBtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBtnSave.Click
        ' Unlike the closing path, an Update error here is not caught.
        DataAdapter.Update(Datatable)
    End Sub

    ''' <summary>
    ''' DataField names are compared in lower case, so "Mutiert_am" and "MUTIERT_AM" both match.
    ''' </summary>
    Private Sub C1Daten_AfterColUpdate(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.ColEventArgs) Handles C1Daten.AfterColUpdate
        Dim lng As Integer
        Dim dv As DataView
        Try
            For lng = 0 To C1Daten.Columns.Count - 1
                If LCase(C1Daten.Columns(lng).DataField) = "mutiert_am" Then C1Daten.Columns(lng).Value = Now
                If LCase(C1Daten.Columns(lng).DataField) = "mutierer" Then C1Daten.Columns(lng).Value = 1
            Next lng
            ' A DBNull key in the first column marks a row that has not been numbered yet; only
            ' then is the next number assigned and the creation fields set.
            If C1Daten.Columns(0).Value Is System.DBNull.Value Then
                'Maximale Nummer eruieren
                dv = New DataView(CType(Datatable, DataTable), "", Datatable.Columns(0).Caption + " desc", DataViewRowState.CurrentRows)
                If dv.Count < 1 Then
                    C1Daten.Columns(0).Value = 1
                Else
                    For Each dr As DataRowView In dv
                        lng = dr.Item(0) + 1
                        C1Daten.Columns(0).Value = lng
                        Exit For
                    Next
                End If
                For lng = 0 To C1Daten.Columns.Count - 1
                    ' Only new rows get erstellt_am and aktiv; later edits touch only the
                    ' mutiert_am and mutierer fields.
                    If LCase(C1Daten.Columns(lng).DataField) = "erstellt_am" Then C1Daten.Columns(lng).Value = Now
                    If LCase(C1Daten.Columns(lng).DataField) = "aktiv" Then C1Daten.Columns(lng).Value = 1
                Next lng
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ReportDatenbankToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportDatenbankToolStripMenuItem.Click
        Dim dms As DocMgMt
        OpenFileDialog1.Filter = "Report-Dateien|*.frx|Alle Dateien|*.*"
        ' Cancelling the dialog leaves without calling DocMgMt.
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Return
        If OpenFileDialog1.FileName <> "" Then
            dms = New DocMgMt
            ' Passes the current grid row's ReportNr with the chosen path.
            dms.Save_RptDatei(C1Daten.Columns("ReportNr").Value, OpenFileDialog1.FileName)
            dms = Nothing
        End If
    End Sub

    Private Sub DatenbankReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatenbankReportToolStripMenuItem.Click
        Dim dms As DocMgMt
        SaveFileDialog1.Filter = "Report-Dateien|*.frx|Alle Dateien|*.*"
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Return
        If SaveFileDialog1.FileName <> "" Then
            dms = New DocMgMt
            ' Same key as the upload handler, but the path is the save target chosen in the
            ' dialog.
            dms.Get_RptDatei(C1Daten.Columns("ReportNr").Value, SaveFileDialog1.FileName)
            dms = Nothing
        End If
    End Sub

    Private Sub ReportDesignerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportDesignerToolStripMenuItem.Click
        Dim allg As New clsAllgemein
        ' VB names are case-insensitive, so this local hides the form's DataAdapter field for the
        ' rest of the method.
        Dim dataAdapter As SQLite.SQLiteDataAdapter
        Dim ds As DataSet
        Dim mySQL As String = ""
        Dim report As FastReport.Report
        Dim Stop_ As Boolean = False
        ds = New DataSet

        Dim mySqlCmd As String
        Dim dbCmd As SQLite.SQLiteCommand
        Dim dbCon As New SQLite.SQLiteConnection
        dbCon.ConnectionString = My.Settings.LPConnectionString & ";"
        dbCon.Open()
        dataAdapter = New SQLite.SQLiteDataAdapter("", dbCon)
        dbCmd = New SQLite.SQLiteCommand
        dbCmd.Connection = dbCon
        dbCmd.CommandType = CommandType.Text
        ' Inner joins keep only firms that have a FirmaBeruf row with a matching contact and
        ' profession.
        mySqlCmd = "SELECT        Firma.NameZ1, Firma.NameZ2, Firma.PLZ, Firma.Ort, Ansprechpartner.Name, Ansprechpartner.Vorname, Beruf.Bezeichnung "
        mySqlCmd &= " FROM            Firma INNER JOIN FirmaBeruf ON Firma.FirmaNr = FirmaBeruf.FirmaNr INNER JOIN "
        mySqlCmd &= " Ansprechpartner ON FirmaBeruf.AnsprechpartnerNr = Ansprechpartner.AnsprechpartnerNr INNER JOIN"
        mySqlCmd &= " Beruf ON FirmaBeruf.Berufnr = Beruf.Berufnr"
        dbCmd.CommandText = mySqlCmd
        dataAdapter.SelectCommand = dbCmd
        dataAdapter.Fill(ds, "Daten")
        dbCmd.Dispose()
        ' The connection is closed before the designer opens; the report works on the in-memory
        ' DataSet.
        dbCon.Close()
        report = New FastReport.Report
        report.RegisterData(ds)
        ' Enabling "Daten" makes the registered table available as a data source in the designer.
        report.GetDataSource("Daten").Enabled = True

        ' Design blocks until the designer window closes, so the report is disposed only after
        ' that.
        report.Design()
        report.Dispose()
        Return
    End Sub


End Class
