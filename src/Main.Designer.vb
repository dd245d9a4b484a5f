<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Menu_Accents = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Intervales = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Orgue = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_TimeSignature = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Armures = New System.Windows.Forms.ToolStripMenuItem()
        Me.RTBox = New System.Windows.Forms.RichTextBox()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Accents, Me.Menu_Intervales, Me.Menu_Orgue, Me.Menu_TimeSignature, Me.Menu_Armures})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(584, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'Menu_Accents
        '
        Me.Menu_Accents.Name = "Menu_Accents"
        Me.Menu_Accents.Text = "Accents"
        '
        'Menu_Intervales
        '
        Me.Menu_Intervales.Name = "Menu_Intervales"
        Me.Menu_Intervales.Text = "Intervales"
        '
        'Menu_Orgue
        '
        Me.Menu_Orgue.Name = "Menu_Orgue"
        Me.Menu_Orgue.Text = "Orgue"
        '
        'Menu_TimeSignature
        '
        Me.Menu_TimeSignature.Name = "Menu_TimeSignature"
        Me.Menu_TimeSignature.Text = "Signature Temps"
        '
        'Menu_Armures
        '
        Me.Menu_Armures.Name = "Menu_Armures"
        Me.Menu_Armures.Text = "Armures"
        '
        'RTBox
        '
        Me.RTBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RTBox.Location = New System.Drawing.Point(0, 24)
        Me.RTBox.Name = "RTBox"
        Me.RTBox.Size = New System.Drawing.Size(584, 337)
        Me.RTBox.TabIndex = 1
        Me.RTBox.Text = ""
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 361)
        Me.Controls.Add(Me.RTBox)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Main"
        Me.Text = "MusiBraille"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents Menu_Accents As ToolStripMenuItem
    Friend WithEvents Menu_Intervales As ToolStripMenuItem
    Friend WithEvents Menu_Orgue As ToolStripMenuItem
    Friend WithEvents Menu_TimeSignature As ToolStripMenuItem
    Friend WithEvents Menu_Armures As ToolStripMenuItem
    Friend WithEvents RTBox As RichTextBox
End Class
