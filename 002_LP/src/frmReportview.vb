''' <summary>
''' Lists the stored reports; a double-click runs the report's SQL statement into the table "Daten", writes the
''' stored report file into the folder of option 1 and shows the report with that data.
''' </summary>
Public Class frmReportview
    Dim ReportTableAdapter As New LP.LPDataSetTableAdapters.ReportTableAdapter
    Dim lpdataset As New LPDataSet

    Private Sub frmReportview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReportTableAdapter.Fill(lpdataset.Report)
        lbReports.DataSource = lpdataset.Report
        lbReports.DisplayMember = "Bezeichnung"
        lbReports.ValueMember = "ReportNr"
    End Sub

    Private Sub lbReports_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbReports.DoubleClick
        Dim allg As New clsAllgemein
        Dim dms As New DocMgMt
        Dim myds As New DataSet
        Dim oReport As FastReport.Report
        Dim Reportnr As Integer = CInt(lbReports.SelectedValue)
        ' Get_RptDatei gives "" when the report row holds no stored file.
        Dim datei As String = dms.Get_RptDatei(Reportnr)
        If datei = "" Then
            MsgBox("Zu diesem Report ist keine Datei gespeichert.", MsgBoxStyle.Exclamation)
            Return
        End If
        Dim SQLConnection As New System.Data.SQLite.SQLiteConnection
        SQLConnection.ConnectionString = My.Settings.LPConnectionString + ";"
        SQLConnection.Open()
        Dim SQLAdapter As New System.Data.SQLite.SQLiteDataAdapter(allg.Get_SQL_Statement(Reportnr), SQLConnection)
        SQLAdapter.Fill(myds, "Daten")
        SQLConnection.Close()

        oReport = New FastReport.Report()
        oReport.Load(datei)
        oReport.RegisterData(myds)
        oReport.GetDataSource("Daten").Enabled = True
        oReport.Show()
    End Sub
End Class
