<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TimeSignature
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
        Me.ButtonTS12_8 = New System.Windows.Forms.Button()
        Me.ButtonTS9_8 = New System.Windows.Forms.Button()
        Me.ButtonTS6_8 = New System.Windows.Forms.Button()
        Me.ButtonTS6_4 = New System.Windows.Forms.Button()
        Me.ButtonTS3_4 = New System.Windows.Forms.Button()
        Me.ButtonTSCbarre = New System.Windows.Forms.Button()
        Me.ButtonTS2_2 = New System.Windows.Forms.Button()
        Me.ButtonTSC = New System.Windows.Forms.Button()
        Me.ButtonTS4_4 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ButtonTS12_8
        '
        Me.ButtonTS12_8.Image = Global.MusiBraille.My.Resources.Resources.TS12_8
        Me.ButtonTS12_8.Location = New System.Drawing.Point(323, 15)
        Me.ButtonTS12_8.Name = "ButtonTS12_8"
        Me.ButtonTS12_8.Size = New System.Drawing.Size(32, 64)
        Me.ButtonTS12_8.TabIndex = 78
        Me.ButtonTS12_8.UseVisualStyleBackColor = True
        Me.ButtonTS12_8.Visible = False
        '
        'ButtonTS9_8
        '
        Me.ButtonTS9_8.Image = Global.MusiBraille.My.Resources.Resources.TS9_8
        Me.ButtonTS9_8.Location = New System.Drawing.Point(282, 15)
        Me.ButtonTS9_8.Name = "ButtonTS9_8"
        Me.ButtonTS9_8.Size = New System.Drawing.Size(32, 64)
        Me.ButtonTS9_8.TabIndex = 77
        Me.ButtonTS9_8.UseVisualStyleBackColor = True
        '
        'ButtonTS6_8
        '
        Me.ButtonTS6_8.Image = Global.MusiBraille.My.Resources.Resources.TS6_8
        Me.ButtonTS6_8.Location = New System.Drawing.Point(244, 15)
        Me.ButtonTS6_8.Name = "ButtonTS6_8"
        Me.ButtonTS6_8.Size = New System.Drawing.Size(32, 64)
        Me.ButtonTS6_8.TabIndex = 76
        Me.ButtonTS6_8.UseVisualStyleBackColor = True
        '
        'ButtonTS6_4
        '
        Me.ButtonTS6_4.Image = Global.MusiBraille.My.Resources.Resources.TS6_4
        Me.ButtonTS6_4.Location = New System.Drawing.Point(206, 14)
        Me.ButtonTS6_4.Name = "ButtonTS6_4"
        Me.ButtonTS6_4.Size = New System.Drawing.Size(32, 64)
        Me.ButtonTS6_4.TabIndex = 75
        Me.ButtonTS6_4.UseVisualStyleBackColor = True
        '
        'ButtonTS3_4
        '
        Me.ButtonTS3_4.Image = Global.MusiBraille.My.Resources.Resources.TS3_4
        Me.ButtonTS3_4.Location = New System.Drawing.Point(168, 14)
        Me.ButtonTS3_4.Name = "ButtonTS3_4"
        Me.ButtonTS3_4.Size = New System.Drawing.Size(32, 64)
        Me.ButtonTS3_4.TabIndex = 74
        Me.ButtonTS3_4.UseVisualStyleBackColor = True
        '
        'ButtonTSCbarre
        '
        Me.ButtonTSCbarre.Image = Global.MusiBraille.My.Resources.Resources.TSCbarre
        Me.ButtonTSCbarre.Location = New System.Drawing.Point(130, 14)
        Me.ButtonTSCbarre.Name = "ButtonTSCbarre"
        Me.ButtonTSCbarre.Size = New System.Drawing.Size(32, 64)
        Me.ButtonTSCbarre.TabIndex = 73
        Me.ButtonTSCbarre.UseVisualStyleBackColor = True
        '
        'ButtonTS2_2
        '
        Me.ButtonTS2_2.Image = Global.MusiBraille.My.Resources.Resources.TS2_2
        Me.ButtonTS2_2.Location = New System.Drawing.Point(91, 14)
        Me.ButtonTS2_2.Name = "ButtonTS2_2"
        Me.ButtonTS2_2.Size = New System.Drawing.Size(32, 64)
        Me.ButtonTS2_2.TabIndex = 72
        Me.ButtonTS2_2.UseVisualStyleBackColor = True
        '
        'ButtonTSC
        '
        Me.ButtonTSC.Image = Global.MusiBraille.My.Resources.Resources.TSC
        Me.ButtonTSC.Location = New System.Drawing.Point(52, 14)
        Me.ButtonTSC.Name = "ButtonTSC"
        Me.ButtonTSC.Size = New System.Drawing.Size(32, 64)
        Me.ButtonTSC.TabIndex = 71
        Me.ButtonTSC.UseVisualStyleBackColor = True
        '
        'ButtonTS4_4
        '
        Me.ButtonTS4_4.Image = Global.MusiBraille.My.Resources.Resources.TS4_4
        Me.ButtonTS4_4.Location = New System.Drawing.Point(14, 14)
        Me.ButtonTS4_4.Name = "ButtonTS4_4"
        Me.ButtonTS4_4.Size = New System.Drawing.Size(32, 64)
        Me.ButtonTS4_4.TabIndex = 70
        Me.ButtonTS4_4.UseVisualStyleBackColor = True
        '
        'TimeSignature
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(371, 106)
        Me.Controls.Add(Me.ButtonTS12_8)
        Me.Controls.Add(Me.ButtonTS9_8)
        Me.Controls.Add(Me.ButtonTS6_8)
        Me.Controls.Add(Me.ButtonTS6_4)
        Me.Controls.Add(Me.ButtonTS3_4)
        Me.Controls.Add(Me.ButtonTSCbarre)
        Me.Controls.Add(Me.ButtonTS2_2)
        Me.Controls.Add(Me.ButtonTSC)
        Me.Controls.Add(Me.ButtonTS4_4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "TimeSignature"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Signature Temps"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonTS12_8 As Button
    Friend WithEvents ButtonTS9_8 As Button
    Friend WithEvents ButtonTS6_8 As Button
    Friend WithEvents ButtonTS6_4 As Button
    Friend WithEvents ButtonTS3_4 As Button
    Friend WithEvents ButtonTSCbarre As Button
    Friend WithEvents ButtonTS2_2 As Button
    Friend WithEvents ButtonTSC As Button
    Friend WithEvents ButtonTS4_4 As Button
End Class
