<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReportview
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbReports = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'lbReports
        '
        Me.lbReports.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbReports.FormattingEnabled = True
        Me.lbReports.Location = New System.Drawing.Point(0, 0)
        Me.lbReports.Name = "lbReports"
        Me.lbReports.Size = New System.Drawing.Size(284, 251)
        Me.lbReports.TabIndex = 0
        '
        'frmReportview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 251)
        Me.Controls.Add(Me.lbReports)
        Me.Name = "frmReportview"
        Me.Text = "Auswertungen"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbReports As System.Windows.Forms.ListBox
End Class
