' Looks up display settings for a table column from a cached copy of the active spalten rows. The
' cache lives in the shared Spaltendaten table: the constructor adopts it, load_data fills it only
' when it is empty and stores the fresh copy back, so later instances reuse it.
Imports LP.filterung

Namespace Utils
Public Class MySpaltenTitel

  Private spaltendata As DataTable

  Public Sub New()
    spaltendata = Spaltendaten
    load_data()
  End Sub

  Public Sub dispose()
    spaltendata.Dispose()
  End Sub


  Public Function getspalte(ByVal tabelle As String, ByVal feld As String,
                            ByRef spaltenname As String, ByRef locked As Boolean, ByRef colwidth As Integer,
                            ByRef order As Integer, ByRef alshacken As Boolean, ByRef tiptext As String, ByRef numberformat As String)

    If spaltendata.Rows.Count = 0 Then load_data()
    ' Single quotes are doubled so names containing an apostrophe still form a valid filter.
    Dim rowar() As DataRow = spaltendata.Select("Tabelle='" + Replace(tabelle, "'", "''") + "' and tabellenspalte='" + Replace(feld, "'", "''") + "'", "Reihenfolge, Eintragnr")
    If rowar.Length = 0 Then
      spaltenname = ""
      ' An unknown column comes back locked, with empty text and zero width.
      locked = True
      colwidth = 0
      order = 0
      alshacken = False
        tiptext = ""
        numberformat = ""
    End If
    ' When several rows match, the last one in Reihenfolge, Eintragnr order wins.
    For Each row As DataRow In rowar
      spaltenname = row.Item(3)
      locked = row.Item(4)
      colwidth = row.Item(6)
      order = row.Item(7)
      alshacken = row.Item(5)
      tiptext = row.Item(8)
      numberformat = row.Item(14).ToString()
    Next
  End Function

  Public Sub load_data()
    Dim aadapter As LPDataSetTableAdapters.spaltenTableAdapter
    If spaltendata.Rows.Count > 0 Then Exit Sub
    spaltendata.Rows.Clear()
    aadapter = New LPDataSetTableAdapters.spaltenTableAdapter
    Dim TabellenspaltenWH As New LPDataSet.spaltenDataTable
    aadapter.FillByAktiv(TabellenspaltenWH)
    spaltendata = TabellenspaltenWH.Copy
    Spaltendaten = spaltendata
    aadapter.Dispose()
    TabellenspaltenWH.Dispose()
  End Sub
End Class
End Namespace
