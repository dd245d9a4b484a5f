<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Accents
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
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button_virgule = New System.Windows.Forms.Button()
        Me.Button_fermata_tente = New System.Windows.Forms.Button()
        Me.Button_fermata_carre = New System.Windows.Forms.Button()
        Me.Button_fermatamesure = New System.Windows.Forms.Button()
        Me.Button_fermata2notes = New System.Windows.Forms.Button()
        Me.Button_fermata = New System.Windows.Forms.Button()
        Me.Button_Staccato = New System.Windows.Forms.Button()
        Me.Button_poire = New System.Windows.Forms.Button()
        Me.Button_mezzoStaccato = New System.Windows.Forms.Button()
        Me.Button_FlecheGauche = New System.Windows.Forms.Button()
        Me.Button_FlecheDroite = New System.Windows.Forms.Button()
        Me.Button_agogic = New System.Windows.Forms.Button()
        Me.Button_fleche_haute = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button_virgule
        '
        Me.Button_virgule.BackColor = System.Drawing.Color.White
        Me.Button_virgule.Image = Global.MusiBraille.My.Resources.Resources.A_virgule
        Me.Button_virgule.Location = New System.Drawing.Point(210, 66)
        Me.Button_virgule.Name = "Button_virgule"
        Me.Button_virgule.Size = New System.Drawing.Size(28, 48)
        Me.Button_virgule.TabIndex = 11
        Me.Button_virgule.UseVisualStyleBackColor = False
        '
        'Button_fermata_tente
        '
        Me.Button_fermata_tente.BackColor = System.Drawing.Color.White
        Me.Button_fermata_tente.Image = Global.MusiBraille.My.Resources.Resources.A_fermata_tente
        Me.Button_fermata_tente.Location = New System.Drawing.Point(176, 66)
        Me.Button_fermata_tente.Name = "Button_fermata_tente"
        Me.Button_fermata_tente.Size = New System.Drawing.Size(28, 48)
        Me.Button_fermata_tente.TabIndex = 10
        Me.Button_fermata_tente.UseVisualStyleBackColor = False
        '
        'Button_fermata_carre
        '
        Me.Button_fermata_carre.BackColor = System.Drawing.Color.White
        Me.Button_fermata_carre.Image = Global.MusiBraille.My.Resources.Resources.A_fermata_carre
        Me.Button_fermata_carre.Location = New System.Drawing.Point(142, 66)
        Me.Button_fermata_carre.Name = "Button_fermata_carre"
        Me.Button_fermata_carre.Size = New System.Drawing.Size(28, 48)
        Me.Button_fermata_carre.TabIndex = 9
        Me.Button_fermata_carre.UseVisualStyleBackColor = False
        '
        'Button_fermatamesure
        '
        Me.Button_fermatamesure.BackColor = System.Drawing.Color.White
        Me.Button_fermatamesure.Image = Global.MusiBraille.My.Resources.Resources.A_fermata_barre_mesure
        Me.Button_fermatamesure.Location = New System.Drawing.Point(89, 66)
        Me.Button_fermatamesure.Name = "Button_fermatamesure"
        Me.Button_fermatamesure.Size = New System.Drawing.Size(47, 48)
        Me.Button_fermatamesure.TabIndex = 8
        Me.Button_fermatamesure.UseVisualStyleBackColor = False
        '
        'Button_fermata2notes
        '
        Me.Button_fermata2notes.BackColor = System.Drawing.Color.White
        Me.Button_fermata2notes.Image = Global.MusiBraille.My.Resources.Resources.A_fermata_2_notes
        Me.Button_fermata2notes.Location = New System.Drawing.Point(41, 66)
        Me.Button_fermata2notes.Name = "Button_fermata2notes"
        Me.Button_fermata2notes.Size = New System.Drawing.Size(42, 48)
        Me.Button_fermata2notes.TabIndex = 7
        Me.Button_fermata2notes.UseVisualStyleBackColor = False
        '
        'Button_fermata
        '
        Me.Button_fermata.BackColor = System.Drawing.Color.White
        Me.Button_fermata.Image = Global.MusiBraille.My.Resources.Resources.A_fermata
        Me.Button_fermata.Location = New System.Drawing.Point(7, 66)
        Me.Button_fermata.Name = "Button_fermata"
        Me.Button_fermata.Size = New System.Drawing.Size(28, 48)
        Me.Button_fermata.TabIndex = 6
        Me.Button_fermata.UseVisualStyleBackColor = False
        '
        'Button_Staccato
        '
        Me.Button_Staccato.BackColor = System.Drawing.Color.White
        Me.Button_Staccato.Image = Global.MusiBraille.My.Resources.Resources.A_staccato
        Me.Button_Staccato.Location = New System.Drawing.Point(7, 10)
        Me.Button_Staccato.Name = "Button_Staccato"
        Me.Button_Staccato.Size = New System.Drawing.Size(28, 48)
        Me.Button_Staccato.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.Button_Staccato, "Le staccato désigne une note dont le son est relativement court et sans résonance" &
        ". Le terme note piquée est largement usité par les musiciens." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button_Staccato.UseVisualStyleBackColor = False
        '
        'Button_poire
        '
        Me.Button_poire.BackColor = System.Drawing.Color.White
        Me.Button_poire.Image = Global.MusiBraille.My.Resources.Resources.A_poire
        Me.Button_poire.Location = New System.Drawing.Point(40, 10)
        Me.Button_poire.Name = "Button_poire"
        Me.Button_poire.Size = New System.Drawing.Size(28, 48)
        Me.Button_poire.TabIndex = 4
        Me.Button_poire.UseVisualStyleBackColor = False
        '
        'Button_mezzoStaccato
        '
        Me.Button_mezzoStaccato.BackColor = System.Drawing.Color.White
        Me.Button_mezzoStaccato.Image = Global.MusiBraille.My.Resources.Resources.A_mezzo_staccato
        Me.Button_mezzoStaccato.Location = New System.Drawing.Point(108, 12)
        Me.Button_mezzoStaccato.Name = "Button_mezzoStaccato"
        Me.Button_mezzoStaccato.Size = New System.Drawing.Size(28, 48)
        Me.Button_mezzoStaccato.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Button_mezzoStaccato, "Mezzo staccato. Le tiret Tenuto et le point Staccato désignent une note dont le s" &
        "on est tenu avec une attaque franche et nette." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button_mezzoStaccato.UseVisualStyleBackColor = False
        '
        'Button_FlecheGauche
        '
        Me.Button_FlecheGauche.BackColor = System.Drawing.Color.White
        Me.Button_FlecheGauche.Image = Global.MusiBraille.My.Resources.Resources.A_Fleche_gauche
        Me.Button_FlecheGauche.Location = New System.Drawing.Point(177, 12)
        Me.Button_FlecheGauche.Name = "Button_FlecheGauche"
        Me.Button_FlecheGauche.Size = New System.Drawing.Size(28, 48)
        Me.Button_FlecheGauche.TabIndex = 2
        Me.Button_FlecheGauche.UseVisualStyleBackColor = False
        '
        'Button_FlecheDroite
        '
        Me.Button_FlecheDroite.BackColor = System.Drawing.Color.White
        Me.Button_FlecheDroite.Image = Global.MusiBraille.My.Resources.Resources.A_fleche_droite
        Me.Button_FlecheDroite.Location = New System.Drawing.Point(143, 12)
        Me.Button_FlecheDroite.Name = "Button_FlecheDroite"
        Me.Button_FlecheDroite.Size = New System.Drawing.Size(28, 48)
        Me.Button_FlecheDroite.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Button_FlecheDroite, "L'accent indique une note dont le son diminue jusqu'à l'extinction du son.")
        Me.Button_FlecheDroite.UseVisualStyleBackColor = False
        '
        'Button_agogic
        '
        Me.Button_agogic.BackColor = System.Drawing.Color.White
        Me.Button_agogic.Image = Global.MusiBraille.My.Resources.Resources.A_agogic_accent
        Me.Button_agogic.Location = New System.Drawing.Point(74, 12)
        Me.Button_agogic.Name = "Button_agogic"
        Me.Button_agogic.Size = New System.Drawing.Size(28, 48)
        Me.Button_agogic.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.Button_agogic, "Acent agogique")
        Me.Button_agogic.UseVisualStyleBackColor = False
        '
        'Button_fleche_haute
        '
        Me.Button_fleche_haute.BackColor = System.Drawing.Color.White
        Me.Button_fleche_haute.Image = Global.MusiBraille.My.Resources.Resources.A_fleche_haute
        Me.Button_fleche_haute.Location = New System.Drawing.Point(210, 12)
        Me.Button_fleche_haute.Name = "Button_fleche_haute"
        Me.Button_fleche_haute.Size = New System.Drawing.Size(28, 48)
        Me.Button_fleche_haute.TabIndex = 12
        Me.Button_fleche_haute.UseVisualStyleBackColor = False
        '
        'Accents
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(246, 122)
        Me.Controls.Add(Me.Button_fleche_haute)
        Me.Controls.Add(Me.Button_virgule)
        Me.Controls.Add(Me.Button_fermata_tente)
        Me.Controls.Add(Me.Button_fermata_carre)
        Me.Controls.Add(Me.Button_fermatamesure)
        Me.Controls.Add(Me.Button_fermata2notes)
        Me.Controls.Add(Me.Button_fermata)
        Me.Controls.Add(Me.Button_Staccato)
        Me.Controls.Add(Me.Button_poire)
        Me.Controls.Add(Me.Button_mezzoStaccato)
        Me.Controls.Add(Me.Button_FlecheGauche)
        Me.Controls.Add(Me.Button_FlecheDroite)
        Me.Controls.Add(Me.Button_agogic)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Accents"
        Me.Text = "Accents"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button_agogic As Button
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Button_FlecheDroite As Button
    Friend WithEvents Button_FlecheGauche As Button
    Friend WithEvents Button_mezzoStaccato As Button
    Friend WithEvents Button_poire As Button
    Friend WithEvents Button_Staccato As Button
    Friend WithEvents Button_fermata As Button
    Friend WithEvents Button_fermata2notes As Button
    Friend WithEvents Button_fermatamesure As Button
    Friend WithEvents Button_fermata_carre As Button
    Friend WithEvents Button_fermata_tente As Button
    Friend WithEvents Button_virgule As Button
    Friend WithEvents Button_fleche_haute As Button
End Class
