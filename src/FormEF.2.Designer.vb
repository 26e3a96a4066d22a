<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormEF
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ArtikellisteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblAnzahlArtikel = New System.Windows.Forms.Label()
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
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArtikellisteToolStripMenuItem})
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
        'lblAnzahlArtikel
        '
        Me.lblAnzahlArtikel.AutoSize = True
        Me.lblAnzahlArtikel.Location = New System.Drawing.Point(12, 65)
        Me.lblAnzahlArtikel.Name = "lblAnzahlArtikel"
        Me.lblAnzahlArtikel.Size = New System.Drawing.Size(71, 13)
        Me.lblAnzahlArtikel.TabIndex = 2
        Me.lblAnzahlArtikel.Text = "Anzahl Artikel"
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
End Class
