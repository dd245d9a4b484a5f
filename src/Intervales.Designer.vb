<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Intervales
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Intervales))
        Me.ButtonInterOctave = New System.Windows.Forms.Button()
        Me.ButtonInterSepteme = New System.Windows.Forms.Button()
        Me.ButtonInterSixte = New System.Windows.Forms.Button()
        Me.ButtonInterQuinte = New System.Windows.Forms.Button()
        Me.ButtonInterQuarte = New System.Windows.Forms.Button()
        Me.ButtonInterTierce = New System.Windows.Forms.Button()
        Me.ButtonInterSeconde = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'ButtonInterOctave
        '
        Me.ButtonInterOctave.Location = New System.Drawing.Point(9, 164)
        Me.ButtonInterOctave.Name = "ButtonInterOctave"
        Me.ButtonInterOctave.Size = New System.Drawing.Size(60, 23)
        Me.ButtonInterOctave.TabIndex = 47
        Me.ButtonInterOctave.Text = "Octave"
        Me.ButtonInterOctave.UseVisualStyleBackColor = True
        '
        'ButtonInterSepteme
        '
        Me.ButtonInterSepteme.Location = New System.Drawing.Point(9, 138)
        Me.ButtonInterSepteme.Name = "ButtonInterSepteme"
        Me.ButtonInterSepteme.Size = New System.Drawing.Size(60, 23)
        Me.ButtonInterSepteme.TabIndex = 46
        Me.ButtonInterSepteme.Text = "Septieme"
        Me.ButtonInterSepteme.UseVisualStyleBackColor = True
        '
        'ButtonInterSixte
        '
        Me.ButtonInterSixte.Location = New System.Drawing.Point(9, 112)
        Me.ButtonInterSixte.Name = "ButtonInterSixte"
        Me.ButtonInterSixte.Size = New System.Drawing.Size(60, 23)
        Me.ButtonInterSixte.TabIndex = 45
        Me.ButtonInterSixte.Text = "Sixte"
        Me.ButtonInterSixte.UseVisualStyleBackColor = True
        '
        'ButtonInterQuinte
        '
        Me.ButtonInterQuinte.Location = New System.Drawing.Point(9, 86)
        Me.ButtonInterQuinte.Name = "ButtonInterQuinte"
        Me.ButtonInterQuinte.Size = New System.Drawing.Size(60, 23)
        Me.ButtonInterQuinte.TabIndex = 44
        Me.ButtonInterQuinte.Text = "Quinte"
        Me.ButtonInterQuinte.UseVisualStyleBackColor = True
        '
        'ButtonInterQuarte
        '
        Me.ButtonInterQuarte.Location = New System.Drawing.Point(9, 60)
        Me.ButtonInterQuarte.Name = "ButtonInterQuarte"
        Me.ButtonInterQuarte.Size = New System.Drawing.Size(60, 23)
        Me.ButtonInterQuarte.TabIndex = 43
        Me.ButtonInterQuarte.Text = "Quarte"
        Me.ButtonInterQuarte.UseVisualStyleBackColor = True
        '
        'ButtonInterTierce
        '
        Me.ButtonInterTierce.Location = New System.Drawing.Point(9, 34)
        Me.ButtonInterTierce.Name = "ButtonInterTierce"
        Me.ButtonInterTierce.Size = New System.Drawing.Size(60, 23)
        Me.ButtonInterTierce.TabIndex = 42
        Me.ButtonInterTierce.Text = "Tierce"
        Me.ButtonInterTierce.UseVisualStyleBackColor = True
        '
        'ButtonInterSeconde
        '
        Me.ButtonInterSeconde.Location = New System.Drawing.Point(9, 8)
        Me.ButtonInterSeconde.Name = "ButtonInterSeconde"
        Me.ButtonInterSeconde.Size = New System.Drawing.Size(60, 23)
        Me.ButtonInterSeconde.TabIndex = 41
        Me.ButtonInterSeconde.Text = "Seconde"
        Me.ButtonInterSeconde.UseVisualStyleBackColor = True
        '
        'Intervales
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(76, 194)
        Me.Controls.Add(Me.ButtonInterOctave)
        Me.Controls.Add(Me.ButtonInterSepteme)
        Me.Controls.Add(Me.ButtonInterSixte)
        Me.Controls.Add(Me.ButtonInterQuinte)
        Me.Controls.Add(Me.ButtonInterQuarte)
        Me.Controls.Add(Me.ButtonInterTierce)
        Me.Controls.Add(Me.ButtonInterSeconde)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Intervales"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Intervales"
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonInterOctave As Button
    Friend WithEvents ButtonInterSepteme As Button
    Friend WithEvents ButtonInterSixte As Button
    Friend WithEvents ButtonInterQuinte As Button
    Friend WithEvents ButtonInterQuarte As Button
    Friend WithEvents ButtonInterTierce As Button
    Friend WithEvents ButtonInterSeconde As Button
    Friend WithEvents ToolTip1 As ToolTip
End Class
