' Moves report files between disk and the byte column of the Report table in the SQLite database
' named by the LP connection setting. Save_RptDatei stores a file's bytes in the row for a report
' number and returns the bare file name via RptName. Get_RptDatei writes those bytes back out as a
' .frx file and returns its path.
Imports System.IO
Imports System.Data.SqlClient
Imports System.Data.SQLite
Imports System.Data

Public Class DocMgMt

    Private optionen As New clsAllgemein
    Public Function Save_RptDatei(ByVal Auswertungnr As Integer, ByVal AuswertungName As String) As String

        '   Open Report File into FileStream

        Dim rptName As String = AuswertungName
        Dim SQLConn As New SQLiteConnection
        Dim adapter As New SQLiteDataAdapter("select * from Report where Reportnr = " & Str(Auswertungnr), SQLConn)
        ' The builder derives the UPDATE command that adapter.Update needs from the select;
        ' without it, the changed row cannot be written back.
        Dim cb As New SQLiteCommandBuilder(adapter)
        Dim ds As New DataSet
        Dim fs As New IO.FileStream(rptName, IO.FileMode.Open, _
                                    IO.FileAccess.Read)
        ' VB sizes arrays by upper bound, so a 100 byte file gives 101 elements, and Get_RptDatei
        ' later writes UBound, i.e. 100, bytes.
        Dim MyData((CInt(fs.Length))) As Byte
        fs.Read(MyData, 0, CInt(fs.Length))
        fs.Close()
        ' Build SQLite Connection
        Try
            SQLConn.ConnectionString = My.Settings.LPConnectionString
            SQLConn.Open()
            adapter.Fill(ds, "RptFile")
            ' If no row matches, nothing is stored and Nothing is returned, unlike the empty
            ' string returned on an exception.
            If ds.Tables(0).Rows.Count = 0 Then


                MsgBox("Datei kann nicht gespeichert werden.", MsgBoxStyle.Critical)
                SQLConn.Close()
                Exit Function
            End If
            'Add details of RptFile to the DataSet
            Dim demoRow As DataRow = ds.Tables(0).Rows(0)
            ' Only the first matching row changes; column 2 holds the file contents.
            demoRow(2) = MyData
            ' Update our SQLite database
            adapter.Update(ds, "RptFile")
        Catch ex As Exception
            MsgBox(ex.Message)
            SQLConn.Close()
            Return ""

        End Try
        fs = Nothing
        cb = Nothing
        ds = Nothing
        adapter = Nothing
        SQLConn.Close()

        SQLConn = Nothing
        Return Me.RptName(AuswertungName)

    End Function
    Public Function RptName(ByVal path As String) As String
        Dim FileName As String
        Dim nullName As Integer
        FileName = path
        ' For "C:\rpt\a.frx" the last backslash is at 7, so Right takes 12 - 7 = 5 chars, giving
        ' "a.frx"; without a backslash the trimmed input is returned.
        nullName = InStrRev(FileName.Trim, "\")
        If nullName = 0 Then Return FileName.Trim
        Return Right(FileName.Trim, Len(FileName.Trim) - nullName)
    End Function
    Public Function Get_RptDatei(ByVal Auswertungnr As String, Optional ByVal fname As String = "") As String
        Dim SQLConn As New SQLiteConnection
        Dim adapter As New SQLiteDataAdapter("select * from Report where Reportnr = " & Str(Auswertungnr), SQLConn)
        Dim cb As New SQLiteCommandBuilder(adapter)
        Dim ds As New DataSet
        Dim filename As String = ""
        Try
            '  Open SQLite Connection
            Dim auswSetup As String = optionen.Get_Option(1)

            SQLConn.ConnectionString = My.Settings.LPConnectionString
            SQLConn.Open()
            ' Fill the dataset with the records from the database
            adapter.Fill(ds, "RptFile")
            ' Read the stored report file
            Dim demoRow As DataRow = ds.Tables(0).Rows(0)
            ' The default target is the option 1 directory plus the name in column 1; a non-empty
            ' fname replaces it.
            filename = auswSetup & "\" & demoRow(1).ToString & ".frx"
            If fname <> "" Then filename = fname
            Dim FileData() As Byte = CType(demoRow(2), Byte())
            Dim UpperBound As Int64 = UBound(FileData)
            ' Create overwrites any existing file.
            Dim FileStream As New IO.FileStream(filename, _
                                    IO.FileMode.Create, IO.FileAccess.Write)

            Try
                FileStream.Write(FileData, 0, CInt(UpperBound))
            Finally
                FileStream.Close()
            End Try
            FileStream = Nothing
        Catch ex As Exception

            ' Any failure, including no row when Rows(0) is read, yields an empty string.
            SQLConn.Close()
            Return ""
        End Try
        cb = Nothing
        ds = Nothing
        adapter = Nothing
        SQLConn.Close()
        SQLConn = Nothing
        Return filename

    End Function

End Class
