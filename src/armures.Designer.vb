<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class armures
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
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button_1diese = New System.Windows.Forms.Button()
        Me.Button_2dieses = New System.Windows.Forms.Button()
        Me.Button_3dieses = New System.Windows.Forms.Button()
        Me.Button_4dieses = New System.Windows.Forms.Button()
        Me.Button_4bemols = New System.Windows.Forms.Button()
        Me.Button_3bemols = New System.Windows.Forms.Button()
        Me.Button_2bemols = New System.Windows.Forms.Button()
        Me.Button_1bemol = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button_1diese
        '
        Me.Button_1diese.BackColor = System.Drawing.Color.White
        Me.Button_1diese.Image = My.Resources.Resources.Ks_1diese
        Me.Button_1diese.Location = New System.Drawing.Point(10, 3)
        Me.Button_1diese.Name = "Button_1diese"
        Me.Button_1diese.Size = New System.Drawing.Size(74, 48)
        Me.Button_1diese.TabIndex = 0
        Me.Button_1diese.UseVisualStyleBackColor = False
        '
        'Button_2dieses
        '
        Me.Button_2dieses.BackColor = System.Drawing.Color.White
        Me.Button_2dieses.Image = My.Resources.Resources.Ks_2dieses
        Me.Button_2dieses.Location = New System.Drawing.Point(87, 3)
        Me.Button_2dieses.Name = "Button_2dieses"
        Me.Button_2dieses.Size = New System.Drawing.Size(74, 48)
        Me.Button_2dieses.TabIndex = 1
        Me.Button_2dieses.UseVisualStyleBackColor = False
        '
        'Button_3dieses
        '
        Me.Button_3dieses.BackColor = System.Drawing.Color.White
        Me.Button_3dieses.Image = My.Resources.Resources.Ks_3dieses
        Me.Button_3dieses.Location = New System.Drawing.Point(164, 3)
        Me.Button_3dieses.Name = "Button_3dieses"
        Me.Button_3dieses.Size = New System.Drawing.Size(74, 48)
        Me.Button_3dieses.TabIndex = 2
        Me.Button_3dieses.UseVisualStyleBackColor = False
        '
        'Button_4dieses
        '
        Me.Button_4dieses.BackColor = System.Drawing.Color.White
        Me.Button_4dieses.Image = My.Resources.Resources.Ks_4dieses
        Me.Button_4dieses.Location = New System.Drawing.Point(240, 3)
        Me.Button_4dieses.Name = "Button_4dieses"
        Me.Button_4dieses.Size = New System.Drawing.Size(74, 48)
        Me.Button_4dieses.TabIndex = 3
        Me.Button_4dieses.UseVisualStyleBackColor = False
        '
        'Button_4bemols
        '
        Me.Button_4bemols.BackColor = System.Drawing.Color.White
        Me.Button_4bemols.Image = My.Resources.Resources.Ks_4bemols
        Me.Button_4bemols.Location = New System.Drawing.Point(240, 53)
        Me.Button_4bemols.Name = "Button_4bemols"
        Me.Button_4bemols.Size = New System.Drawing.Size(74, 48)
        Me.Button_4bemols.TabIndex = 7
        Me.Button_4bemols.UseVisualStyleBackColor = False
        '
        'Button_3bemols
        '
        Me.Button_3bemols.BackColor = System.Drawing.Color.White
        Me.Button_3bemols.Image = My.Resources.Resources.Ks_3bemols
        Me.Button_3bemols.Location = New System.Drawing.Point(164, 53)
        Me.Button_3bemols.Name = "Button_3bemols"
        Me.Button_3bemols.Size = New System.Drawing.Size(74, 48)
        Me.Button_3bemols.TabIndex = 6
        Me.Button_3bemols.UseVisualStyleBackColor = False
        '
        'Button_2bemols
        '
        Me.Button_2bemols.BackColor = System.Drawing.Color.White
        Me.Button_2bemols.Image = My.Resources.Resources.Ks_2bemols
        Me.Button_2bemols.Location = New System.Drawing.Point(87, 53)
        Me.Button_2bemols.Name = "Button_2bemols"
        Me.Button_2bemols.Size = New System.Drawing.Size(74, 48)
        Me.Button_2bemols.TabIndex = 5
        Me.Button_2bemols.UseVisualStyleBackColor = False
        '
        'Button_1bemol
        '
        Me.Button_1bemol.BackColor = System.Drawing.Color.White
        Me.Button_1bemol.Image = My.Resources.Resources.Ks_1bemol
        Me.Button_1bemol.Location = New System.Drawing.Point(10, 53)
        Me.Button_1bemol.Name = "Button_1bemol"
        Me.Button_1bemol.Size = New System.Drawing.Size(74, 48)
        Me.Button_1bemol.TabIndex = 4
        Me.Button_1bemol.UseVisualStyleBackColor = False
        '
        'armures
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(330, 106)
        Me.Controls.Add(Me.Button_4bemols)
        Me.Controls.Add(Me.Button_3bemols)
        Me.Controls.Add(Me.Button_2bemols)
        Me.Controls.Add(Me.Button_1bemol)
        Me.Controls.Add(Me.Button_4dieses)
        Me.Controls.Add(Me.Button_3dieses)
        Me.Controls.Add(Me.Button_2dieses)
        Me.Controls.Add(Me.Button_1diese)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "armures"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Armures"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Button_1diese As Button
    Friend WithEvents Button_2dieses As Button
    Friend WithEvents Button_3dieses As Button
    Friend WithEvents Button_4dieses As Button
    Friend WithEvents Button_4bemols As Button
    Friend WithEvents Button_3bemols As Button
    Friend WithEvents Button_2bemols As Button
    Friend WithEvents Button_1bemol As Button
End Class
