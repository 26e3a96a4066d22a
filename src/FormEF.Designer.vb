Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormEF
    Inherits System.Windows.Forms.Form

    'Form esetén a felülbírálás a változtatások nyomon követésére szolgál, hogy megakadályozzák a komponensek elvesztését.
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

    'Szükséges a Windows Form-tervezőhöz
    Private components As System.ComponentModel.IContainer

    'MEGJEGYZÉS: a következő eljárás szükséges a Windows Form-tervezőhöz
    'Módosítás a Windows Form-tervezővel.  
    'Ne módosítsa a kódszerkesztőben.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ArtikellisteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VorganglisteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblAnzahlArtikel = New System.Windows.Forms.Label()
        Me.VorgangToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(280, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "DEMO IntraSell EF Anwendung in .NET Framwork Projekt"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArtikellisteToolStripMenuItem, Me.VorganglisteToolStripMenuItem, Me.VorgangToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(547, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ArtikellisteToolStripMenuItem
        '
        Me.ArtikellisteToolStripMenuItem.Name = "ArtikellisteToolStripMenuItem"
        Me.ArtikellisteToolStripMenuItem.Size = New System.Drawing.Size(74, 20)
        Me.ArtikellisteToolStripMenuItem.Text = "Artikelliste"
        '
        'VorganglisteToolStripMenuItem
        '
        Me.VorganglisteToolStripMenuItem.Name = "VorganglisteToolStripMenuItem"
        Me.VorganglisteToolStripMenuItem.Size = New System.Drawing.Size(84, 20)
        Me.VorganglisteToolStripMenuItem.Text = "Vorgangliste"
        '
        'lblAnzahlArtikel
        '
        Me.lblAnzahlArtikel.AutoSize = True
        Me.lblAnzahlArtikel.Location = New System.Drawing.Point(12, 65)
        Me.lblAnzahlArtikel.Name = "lblAnzahlArtikel"
        Me.lblAnzahlArtikel.Size = New System.Drawing.Size(71, 13)
        Me.lblAnzahlArtikel.TabIndex = 2
        Me.lblAnzahlArtikel.Text = "Anzahl Artikel"
        '
        'VorgangToolStripMenuItem
        '
        Me.VorgangToolStripMenuItem.Name = "VorgangToolStripMenuItem"
        Me.VorgangToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.VorgangToolStripMenuItem.Text = "Vorgang"
        '
        'FormEF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(547, 380)
        Me.Controls.Add(Me.lblAnzahlArtikel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormEF"
        Me.Text = "EF Core Demo"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ArtikellisteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents lblAnzahlArtikel As Label
    Friend WithEvents VorganglisteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VorgangToolStripMenuItem As ToolStripMenuItem
End Class
