Imports System.Data
Imports System.Data.SQLite

Public Class FrmSpaltenTitel
    ''' <summary>
    ''' Base connection string for the SQLite file. Both handlers append ";" and open their own
    ''' connection with it, so it must be set before the form loads.
    ''' </summary>
    Private m_datenbank As String

    Public Property Datenbank() As String
        Get
            Return m_datenbank
        End Get
        Set(ByVal value As String)
            m_datenbank = value

        End Set
    End Property

    ''' <summary>
    ''' Fills ListBox1 from the SQLite Tables metadata collection. Only entries whose TABLE_TYPE is
    ''' "table" are listed, so other schema objects such as views are left out.
    ''' </summary>
    Private Sub FrmSpaltenTitel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim pCmd As SQLiteCommand
        Dim pDb As SQLiteConnection
        Dim dt As DataTable
        '++++++  Loading spaltentitel in Listbox +++++++++++++
        Dim itemsfound As Boolean = False
        pDb = New SQLiteConnection()
        pDb.ConnectionString = Datenbank + ";"
        pDb.Open()
        pCmd = pDb.CreateCommand()
        dt = pDb.GetSchema(SQLiteMetaDataCollectionNames.Tables)
        ListBox1.Items.Clear()
        For counter As Integer = 0 To dt.Rows.Count - 1
            If (dt.Rows(counter)("TABLE_TYPE").ToString = "table") Then
                ListBox1.Items.Add(dt.Rows(counter)("TABLE_NAME").ToString)
                itemsfound = True
            End If

        Next
        pCmd.Dispose()
        pDb.Close()

    End Sub

    ''' <summary>
    ''' Turns the double-clicked table into column definitions. It reads the table's column list
    ''' with a full select, then stores one spalten row per column with default display settings.
    ''' </summary>
    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        Dim componentfound As Boolean = False
        Dim da As SQLiteDataAdapter
        Dim conn As SQLiteConnection
        Dim cb As clsdbkey
        Dim ds As New DataSet
        Dim cmd As SQLiteCommand
        Dim i As Integer
        Dim recSpalten As LPDataSet.spaltenRow
        Dim spaltentab As LPDataSet
        Dim spaltentabAdapter As LPDataSetTableAdapters.spaltenTableAdapter

        '++++++++ laden der spaltennamen +++++++++++
        If ListBox1.SelectedItem Is Nothing Then Exit Sub
        conn = New SQLiteConnection()
        conn.ConnectionString = Datenbank + ";"
        conn.Open()
        da = New SQLiteDataAdapter("", conn)
        cmd = New SQLiteCommand
        cmd.Connection = conn
        Try

            'Laden des Datasets
            cmd.CommandType = CommandType.Text
            ' The name is wrapped in double quotes, with any embedded quote doubled, so SQLite
            ' reads it as an identifier. For example, my"tab becomes "my""tab".
            cmd.CommandText = "Select * from """ + Replace(CStr(ListBox1.SelectedItem), """", """""") + """"
            da.SelectCommand = cmd
            da.Fill(ds, "Daten")

        Finally
            cmd.Dispose()
            conn.Close()
        End Try

        'wir laden den datentabellennamen 
        ' Now we check all columns of the Dataset
        spaltentab = New LPDataSet
        spaltentabAdapter = New LPDataSetTableAdapters.spaltenTableAdapter
        cb = New clsdbkey

        'Daß ein Neuer Datensatz in die Tabelle geladen wird 

        i = 0
        ' Each column of the selected table yields one record, in result-set order. Only the
        ' column metadata is used, not the row data.
        For Each spaltenname As DataColumn In ds.Tables(0).Columns

            recSpalten = spaltentab.spalten.NewRow
            ' Each record takes its key from Get_NewKey with the "Spalten" argument.
            recSpalten.eintragnr = cb.Get_NewKey("Spalten")
            recSpalten.tabelle = ListBox1.SelectedItem
            ' Both the source column and the display name start from the column's Caption, which
            ' ADO.NET sets to the column name by default.
            recSpalten.tabellenspalte = spaltenname.Caption
            recSpalten.spalte = spaltenname.Caption
            recSpalten.alsHacken = False
            recSpalten.Breite = 0
            recSpalten.Reihenfolge = 0
            recSpalten.tiptext = ""
            recSpalten.aktiv = True
            recSpalten.erstellt_am = Now
            recSpalten.mutierer = 1
            recSpalten.mutiert_am = Now
            recSpalten.mandantnr = 1
            recSpalten.NumberFormat = ""
            recSpalten._Readonly = False
            spaltentab.spalten.AddspaltenRow(recSpalten)
            ' Update runs inside the loop, so each column is written as soon as it is added. After
            ' a successful Update the row counts as unchanged, so the next call inserts only the
            ' newly added row.
            spaltentabAdapter.Update(spaltentab.spalten)
        Next




    End Sub
End Class
