Option Strict On

Imports System.Data.SqlClient

Public Class clsdbkey
    Private KeyTableAdapter As New LP.LPDataSetTableAdapters.key_tabelleTableAdapter
    Private lpdataset As New LPDataSet
    ''' <summary> 
    ''' Die Funktion Get_Newkey Holt einen neuen Key für die Tabelle aus der Tabelle Key_Tabelle
    ''' Tablename bezeichnet die Tabelle für die der nächste Key geholt werden soll.
    ''' </summary> 
    ''' <param name="Tablename">Tablename bezeichnet die Tabelle für die der nächste Key geholt werden soll.</param> 
    ''' <returns>Key der nächste Key als Integer</returns> 
    Public Function Get_NewKey(ByVal Tablename As String) As Integer

        KeyTableAdapter.FillByTablename(lpdataset.key_tabelle, Tablename)

        Dim LastKeyRow As LPDataSet.key_tabelleRow
        ' Throws if Key_Tabelle has no row for Tablename; only the first matching row is used.
        LastKeyRow = DirectCast(lpdataset.key_tabelle.Rows(0), LPDataSet.key_tabelleRow)
        LastKeyRow.key_wert = LastKeyRow.key_wert + 1
        ' The increment is saved before returning, so key_wert 41 becomes and returns 42.
        KeyTableAdapter.Update(lpdataset.key_tabelle)
        Return CInt(LastKeyRow.key_wert)

    End Function
End Class
