' Stand-in for the report engine FastReport. A report designer and renderer is not rebuilt here: the report
' keeps the data registered with it, and Design and Show open a plain window with the rows of the enabled
' data sources, so the user sees the data a report would get.

Namespace FastReport

    ''' <summary>A table registered with a report.</summary>
    Public Class DataSourceBase
        Public ReadOnly Property Name As String
        Public ReadOnly Property Table As DataTable
        Public Property Enabled As Boolean

        Friend Sub New(ByVal table As DataTable)
            Me.Table = table
            Me.Name = table.TableName
        End Sub
    End Class

    Public Class Report
        Implements IDisposable

        Private ReadOnly m_sources As New Dictionary(Of String, DataSourceBase)(StringComparer.OrdinalIgnoreCase)

        ''' <summary>The report file last loaded.</summary>
        Public Property FileName As String = ""

        ''' <summary>Registers each table of the data set under its name.</summary>
        Public Sub RegisterData(ByVal data As DataSet)
            For Each table As DataTable In data.Tables
                m_sources(table.TableName) = New DataSourceBase(table)
            Next
        End Sub

        Public Function GetDataSource(ByVal name As String) As DataSourceBase
            Dim source As DataSourceBase = Nothing
            m_sources.TryGetValue(name, source)
            Return source
        End Function

        Public Sub Load(ByVal fileName As String)
            If Not IO.File.Exists(fileName) Then Throw New IO.FileNotFoundException("Reportdatei nicht gefunden", fileName)
            Me.FileName = fileName
        End Sub

        ''' <summary>Opens the designer window, modal.</summary>
        Public Sub Design()
            Using window As Form = DataWindow("Report-Designer")
                window.ShowDialog()
            End Using
        End Sub

        ''' <summary>Shows the report window with the report file's name and the enabled data.</summary>
        Public Sub Show()
            DataWindow("Report " & IO.Path.GetFileName(FileName)).Show()
        End Sub

        Private Function DataWindow(ByVal title As String) As Form
            Dim window As New Form With {.Text = title, .Width = 800, .Height = 500}
            Dim pages As New TabControl With {.Dock = DockStyle.Fill}
            For Each source As DataSourceBase In m_sources.Values
                If Not source.Enabled Then Continue For
                Dim page As New TabPage(source.Name)
                page.Controls.Add(New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .DataSource = source.Table})
                pages.TabPages.Add(page)
            Next
            window.Controls.Add(pages)
            Return window
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            m_sources.Clear()
        End Sub
    End Class
End Namespace
