<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Orgue
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Button_LeftToe = New System.Windows.Forms.Button()
        Me.Button_leftHeel = New System.Windows.Forms.Button()
        Me.Button_rightToe = New System.Windows.Forms.Button()
        Me.Button_RightHeel = New System.Windows.Forms.Button()
        Me.Button_changePied = New System.Windows.Forms.Button()
        Me.Button_croiseDevant = New System.Windows.Forms.Button()
        Me.Button_croiseDerriere = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'Button_LeftToe
        '
        Me.Button_LeftToe.BackColor = System.Drawing.Color.White
        Me.Button_LeftToe.Image = My.Resources.Resources.Org_left_toe
        Me.Button_LeftToe.Location = New System.Drawing.Point(8, 11)
        Me.Button_LeftToe.Name = "Button_LeftToe"
        Me.Button_LeftToe.Size = New System.Drawing.Size(32, 60)
        Me.Button_LeftToe.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.Button_LeftToe, "Pointe gauche")
        Me.Button_LeftToe.UseVisualStyleBackColor = False
        '
        'Button_leftHeel
        '
        Me.Button_leftHeel.BackColor = System.Drawing.Color.White
        Me.Button_leftHeel.Image = My.Resources.Resources.Org_left_heel
        Me.Button_leftHeel.Location = New System.Drawing.Point(46, 11)
        Me.Button_leftHeel.Name = "Button_leftHeel"
        Me.Button_leftHeel.Size = New System.Drawing.Size(32, 60)
        Me.Button_leftHeel.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Button_leftHeel, "Talon gauche")
        Me.Button_leftHeel.UseVisualStyleBackColor = False
        '
        'Button_rightToe
        '
        Me.Button_rightToe.BackColor = System.Drawing.Color.White
        Me.Button_rightToe.Image = My.Resources.Resources.Org_right_toe
        Me.Button_rightToe.Location = New System.Drawing.Point(84, 11)
        Me.Button_rightToe.Name = "Button_rightToe"
        Me.Button_rightToe.Size = New System.Drawing.Size(32, 60)
        Me.Button_rightToe.TabIndex = 2
        Me.Button_rightToe.UseVisualStyleBackColor = False
        '
        'Button_RightHeel
        '
        Me.Button_RightHeel.BackColor = System.Drawing.Color.White
        Me.Button_RightHeel.Image = My.Resources.Resources.Org_right_heel
        Me.Button_RightHeel.Location = New System.Drawing.Point(122, 11)
        Me.Button_RightHeel.Name = "Button_RightHeel"
        Me.Button_RightHeel.Size = New System.Drawing.Size(32, 60)
        Me.Button_RightHeel.TabIndex = 3
        Me.Button_RightHeel.UseVisualStyleBackColor = False
        '
        'Button_changePied
        '
        Me.Button_changePied.BackColor = System.Drawing.Color.White
        Me.Button_changePied.Image = My.Resources.Resources.Org_Change_pied
        Me.Button_changePied.Location = New System.Drawing.Point(160, 11)
        Me.Button_changePied.Name = "Button_changePied"
        Me.Button_changePied.Size = New System.Drawing.Size(32, 60)
        Me.Button_changePied.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.Button_changePied, "Changement de pied")
        Me.Button_changePied.UseVisualStyleBackColor = False
        '
        'Button_croiseDevant
        '
        Me.Button_croiseDevant.BackColor = System.Drawing.Color.White
        Me.Button_croiseDevant.Image = My.Resources.Resources.Org_croisement_devant
        Me.Button_croiseDevant.Location = New System.Drawing.Point(198, 11)
        Me.Button_croiseDevant.Name = "Button_croiseDevant"
        Me.Button_croiseDevant.Size = New System.Drawing.Size(32, 60)
        Me.Button_croiseDevant.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.Button_croiseDevant, "Croisement par devant.")
        Me.Button_croiseDevant.UseVisualStyleBackColor = False
        '
        'Button_croiseDerriere
        '
        Me.Button_croiseDerriere.BackColor = System.Drawing.Color.White
        Me.Button_croiseDerriere.Image = My.Resources.Resources.Org_Croisement_behind
        Me.Button_croiseDerriere.Location = New System.Drawing.Point(236, 11)
        Me.Button_croiseDerriere.Name = "Button_croiseDerriere"
        Me.Button_croiseDerriere.Size = New System.Drawing.Size(32, 60)
        Me.Button_croiseDerriere.TabIndex = 6
        Me.Button_croiseDerriere.UseVisualStyleBackColor = False
        '
        'Orgue
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(278, 79)
        Me.Controls.Add(Me.Button_croiseDerriere)
        Me.Controls.Add(Me.Button_croiseDevant)
        Me.Controls.Add(Me.Button_changePied)
        Me.Controls.Add(Me.Button_RightHeel)
        Me.Controls.Add(Me.Button_rightToe)
        Me.Controls.Add(Me.Button_leftHeel)
        Me.Controls.Add(Me.Button_LeftToe)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Orgue"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Orgue"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Button_LeftToe As Button
    Friend WithEvents Button_leftHeel As Button
    Friend WithEvents Button_rightToe As Button
    Friend WithEvents Button_RightHeel As Button
    Friend WithEvents Button_changePied As Button
    Friend WithEvents Button_croiseDevant As Button
    Friend WithEvents Button_croiseDerriere As Button
    Friend WithEvents ToolTip1 As ToolTip
End Class
