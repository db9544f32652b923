''' <summary>
''' Looks up single values by number: one option text or one report's SQL statement. Both methods
''' fill tables of one shared dataset and return a column of the first row.
''' </summary>
Public Class clsAllgemein
    Private OptionTableAdapter As New LPDataSetTableAdapters.OptionenTableAdapter
    ''' <summary>
    ''' Constraint checks are off because only single tables are filled, without the rows other
    ''' tables may relate to.
    ''' </summary>
    Private lpdataset As New LPDataSet With {.EnforceConstraints = False}
    Private ReportTableAdapter As New LPDataSetTableAdapters.ReportTableAdapter

    Public Function Get_Option(ByVal optionnr As Integer) As String
        OptionTableAdapter.FillByOptionNr(lpdataset.Optionen, optionnr)
        Dim mrow As LPDataSet.OptionenRow
        ' If no option has this number, Rows(0) throws an IndexOutOfRangeException.
        mrow = lpdataset.Optionen.Rows(0)
        Return mrow.Inhalt
    End Function
    Public Function Get_SQL_Statement(ByVal Reportnr As Integer) As String
        ReportTableAdapter.FillByReportNr(lpdataset.Report, Reportnr)
        Dim mrow As LPDataSet.ReportRow
        mrow = lpdataset.Report.Rows(0)
        Return mrow.SQL_Statement
    End Function
End Class
