Imports LP

Public Class DataLayerTests

    ''' <summary>
    ''' xUnit creates a new instance for every Fact, so this constructor resets the database before
    ''' each test and no test sees rows left by another.
    ''' </summary>
    Public Sub New()
        TestDb.Reset()
    End Sub

    <Fact>
    Public Sub Get_NewKey_IncrementsSavesAndReturnsTheKey()
        ' Starting from 41 makes the expected key 42; the next assertion checks that the new value
        ' was also written back to key_tabelle, not only returned.
        TestDb.Exec("UPDATE key_tabelle SET key_wert = 41 WHERE beschreibung = 'Firma'")
        Assert.Equal(42, New clsdbkey().Get_NewKey("Firma"))
        Assert.Equal(42L, TestDb.Exec("SELECT key_wert FROM key_tabelle WHERE beschreibung = 'Firma'"))
        ' A description with no row in key_tabelle must raise an exception instead of yielding a
        ' key.
        Assert.ThrowsAny(Of Exception)(Function() New clsdbkey().Get_NewKey("KeineTabelle"))
    End Sub

    <Fact>
    Public Sub Get_Option_And_Get_SQL_Statement_ReturnStoredValues()
        TestDb.Exec("INSERT INTO Report (ReportNr, Bezeichnung, Aktiv, SQL_Statement) VALUES (3, 'Liste', 1, 'SELECT * FROM Firma')")
        Dim allgemein As New clsAllgemein
        ' Option 1 is expected to hold "." in a freshly reset database.
        Assert.Equal(".", allgemein.Get_Option(1))
        Assert.Equal("SELECT * FROM Firma", allgemein.Get_SQL_Statement(3))
    End Sub

    <Fact>
    Public Sub TableAdapter_UpdatesARowItRead_WithDatesAndBooleans()
        Dim adapter As New LPDataSetTableAdapters.ZeitenTableAdapter
        Dim table As New LPDataSet.ZeitenDataTable
        ' The row is first written through the adapter, so the Fill below reads it back from the
        ' database rather than from this in-memory table.
        table.AddZeitenRow(1, "Morgen", "", 1, True, Now, Now, 1)
        adapter.Update(table)

        Dim reread As New LPDataSet.ZeitenDataTable
        adapter.Fill(reread)
        reread(0).Bezeichnung = "Nachmittag"
        reread(0).Aktiv = False
        ' Update returns the number of rows it changed; exactly 1 means the row read back, with
        ' its date columns, could be saved after its text and Boolean were changed.
        Assert.Equal(1, adapter.Update(reread))
        Assert.Equal("Nachmittag", TestDb.Exec("SELECT Bezeichnung FROM Zeiten WHERE ZeitNr = 1"))

        Dim optionen As New LPDataSetTableAdapters.OptionenTableAdapter
        Dim options As New LPDataSet.OptionenDataTable
        optionen.Fill(options)
        ' The Optionen row already exists after the reset (option 1 is read above), so this update
        ' changes a row the test did not insert.
        options(0).Bezeichnung = "Berichtsordner"
        Assert.Equal(1, optionen.Update(options))
        Assert.Equal("Berichtsordner", TestDb.Exec("SELECT Bezeichnung FROM Optionen WHERE Optionnr = 1"))
    End Sub

    <Fact>
    Public Sub Save_RptDatei_Then_Get_RptDatei_GivesTheSameBytes()
        TestDb.Exec("INSERT INTO Report (ReportNr, Bezeichnung, Aktiv) VALUES (2, 'Firmenliste', 1)")
        Dim source As String = Path.Combine(Path.GetTempPath(), "LP_quelle.frx")
        Dim target As String = Path.Combine(Path.GetTempPath(), "LP_ziel.frx")
        Dim bytes As Byte() = {1, 2, 3, 0, 255, 60, 62}
        File.WriteAllBytes(source, bytes)
        Dim docs As New DocMgMt
        ' The path holds no backslash here, so RptName gives it back whole.
        Assert.Equal(source, docs.Save_RptDatei(2, source))
        ' Get_RptDatei returns the path it wrote to, and the next assertion compares that file
        ' with the source byte for byte.
        Assert.Equal(target, docs.Get_RptDatei(2, target))
        Assert.Equal(bytes, File.ReadAllBytes(target))
        ' An unknown report number gives an empty string rather than a path.
        Assert.Equal("", docs.Get_RptDatei(99, target))
    End Sub

    <Fact>
    Public Sub RptName_TakesTheTextAfterTheLastBackslash()
        Dim docs As New DocMgMt
        ' Surrounding spaces are removed as well as everything up to the last backslash.
        Assert.Equal("a.frx", docs.RptName(" C:\Rpt\a.frx "))
        Assert.Equal("b.frx", docs.RptName("b.frx"))
    End Sub

    <Fact>
    Public Sub MySpaltenTitel_getspalte_ReadsTheSpaltenRow_OrAnEmptyLockedColumn()
        Dim titel As New Utils.MySpaltenTitel
        Dim name As String = "", locked As Boolean, width As Integer, order As Integer
        Dim hacken As Boolean, tip As String = "", format As String = ""
        ' The caption, lock flag, width, order, checkbox flag, tooltip and format come back
        ' through the ByRef arguments, which is why they are declared as variables first.
        titel.getspalte("Klasse", "Bezeichnung", name, locked, width, order, hacken, tip, format)
        Assert.Equal(("Bezeichnung", False, 100, 3), (name, locked, width, order))

        titel.getspalte("Klasse", "GibtEsNicht", name, locked, width, order, hacken, tip, format)
        ' For a field with no spalten row the result is an empty caption on a locked column with
        ' width 0 and order 0.
        Assert.Equal(("", True, 0, 0), (name, locked, width, order))
    End Sub
End Class
