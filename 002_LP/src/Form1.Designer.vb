<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FirmenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchülerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExtrasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StammdatenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BerufeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KlasseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZeittabelleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SystemAdministrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AuswertungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KeyTabelleToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpaltenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpaltentitelGenerierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.FirmenToolStripMenuItem, Me.SchülerToolStripMenuItem, Me.ExtrasToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1084, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.DateiToolStripMenuItem.Text = "&Datei"
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.BeendenToolStripMenuItem.Text = "&Beenden"
        '
        'FirmenToolStripMenuItem
        '
        Me.FirmenToolStripMenuItem.Name = "FirmenToolStripMenuItem"
        Me.FirmenToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.FirmenToolStripMenuItem.Text = "&Firmen"
        '
        'SchülerToolStripMenuItem
        '
        Me.SchülerToolStripMenuItem.Name = "SchülerToolStripMenuItem"
        Me.SchülerToolStripMenuItem.Size = New System.Drawing.Size(58, 20)
        Me.SchülerToolStripMenuItem.Text = "Schüler"
        '
        'ExtrasToolStripMenuItem
        '
        Me.ExtrasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StammdatenToolStripMenuItem, Me.SystemAdministrationToolStripMenuItem})
        Me.ExtrasToolStripMenuItem.Name = "ExtrasToolStripMenuItem"
        Me.ExtrasToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.ExtrasToolStripMenuItem.Text = "&Extras"
        '
        'StammdatenToolStripMenuItem
        '
        Me.StammdatenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BerufeToolStripMenuItem, Me.KlasseToolStripMenuItem, Me.ZeittabelleToolStripMenuItem})
        Me.StammdatenToolStripMenuItem.Name = "StammdatenToolStripMenuItem"
        Me.StammdatenToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.StammdatenToolStripMenuItem.Text = "&Stammdaten"
        '
        'BerufeToolStripMenuItem
        '
        Me.BerufeToolStripMenuItem.Name = "BerufeToolStripMenuItem"
        Me.BerufeToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.BerufeToolStripMenuItem.Text = "&Berufe"
        '
        'KlasseToolStripMenuItem
        '
        Me.KlasseToolStripMenuItem.Name = "KlasseToolStripMenuItem"
        Me.KlasseToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.KlasseToolStripMenuItem.Text = "&Klasse"
        '
        'ZeittabelleToolStripMenuItem
        '
        Me.ZeittabelleToolStripMenuItem.Name = "ZeittabelleToolStripMenuItem"
        Me.ZeittabelleToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ZeittabelleToolStripMenuItem.Text = "Zeittabelle"
        '
        'SystemAdministrationToolStripMenuItem
        '
        Me.SystemAdministrationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AuswertungenToolStripMenuItem, Me.KeyTabelleToolStripMenuItem2, Me.OptionenToolStripMenuItem, Me.SpaltenToolStripMenuItem1, Me.SpaltentitelGenerierenToolStripMenuItem})
        Me.SystemAdministrationToolStripMenuItem.Name = "SystemAdministrationToolStripMenuItem"
        Me.SystemAdministrationToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.SystemAdministrationToolStripMenuItem.Text = "System-Administration"
        '
        'AuswertungenToolStripMenuItem
        '
        Me.AuswertungenToolStripMenuItem.Name = "AuswertungenToolStripMenuItem"
        Me.AuswertungenToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.AuswertungenToolStripMenuItem.Text = "Auswertungen"
        '
        'KeyTabelleToolStripMenuItem2
        '
        Me.KeyTabelleToolStripMenuItem2.Name = "KeyTabelleToolStripMenuItem2"
        Me.KeyTabelleToolStripMenuItem2.Size = New System.Drawing.Size(192, 22)
        Me.KeyTabelleToolStripMenuItem2.Text = "Key-Tabelle"
        '
        'SpaltenToolStripMenuItem1
        '
        Me.SpaltenToolStripMenuItem1.Name = "SpaltenToolStripMenuItem1"
        Me.SpaltenToolStripMenuItem1.Size = New System.Drawing.Size(192, 22)
        Me.SpaltenToolStripMenuItem1.Text = "Spalten"
        '
        'SpaltentitelGenerierenToolStripMenuItem
        '
        Me.SpaltentitelGenerierenToolStripMenuItem.Name = "SpaltentitelGenerierenToolStripMenuItem"
        Me.SpaltentitelGenerierenToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.SpaltentitelGenerierenToolStripMenuItem.Text = "Spaltentitel generieren"
        '
        'OptionenToolStripMenuItem
        '
        Me.OptionenToolStripMenuItem.Name = "OptionenToolStripMenuItem"
        Me.OptionenToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.OptionenToolStripMenuItem.Text = "Optionen"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1084, 588)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FirmenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExtrasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StammdatenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KlasseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZeittabelleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchülerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BerufeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SystemAdministrationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KeyTabelleToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpaltenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpaltentitelGenerierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AuswertungenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
