''' <summary>
''' Tool palette: every click puts its cells at the caret of Main.RTBox, in place of the
''' selection, and leaves the rest of the text and its formatting as they are.
''' </summary>
Public Class Accents
    Private Sub Accents_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' Clears the check mark on the palette's menu item when the window closes, so the menu
        ' shows the palette as closed.
        Main.Menu_Accents.Checked = False
    End Sub

    Private Sub Button_Staccato_Click(sender As Object, e As EventArgs) Handles Button_Staccato.Click
        ' Assigning SelectedText replaces the current selection, or inserts at the caret when
        ' nothing is selected; the caret then sits just after the inserted text, so repeated
        ' clicks append one after another.
        Main.RTBox.SelectedText = printCode(11)
    End Sub

    Private Sub Button_poire_Click(sender As Object, e As EventArgs) Handles Button_poire.Click
        ' The printCode results are joined left to right, so code 1 lands in the text before code
        ' 11; swapping the operands would reverse their order in the box.
        Main.RTBox.SelectedText = printCode(1) + printCode(11)

    End Sub


    Private Sub Button_mezzoStaccato_Click(sender As Object, e As EventArgs) Handles Button_mezzoStaccato.Click
        Main.RTBox.SelectedText = printCode(4) + printCode(11)
    End Sub

    Private Sub Button_FlecheDroite_Click(sender As Object, e As EventArgs) Handles Button_FlecheDroite.Click
        Main.RTBox.SelectedText = printCode(17) + printCode(11)
    End Sub

    Private Sub Button_FlecheGauche_Click(sender As Object, e As EventArgs) Handles Button_FlecheGauche.Click
        Main.RTBox.SelectedText = printCode(16) + printCode(11)

    End Sub

    Private Sub Button_agogic_Click(sender As Object, e As EventArgs) Handles Button_agogic.Click
        Main.RTBox.SelectedText = printCode(21) + printCode(11)

    End Sub

    Private Sub Button_fermata_Click(sender As Object, e As EventArgs) Handles Button_fermata.Click
        ' The fermata handlers all end with the pair 41 then 42; the variants below only add one
        ' leading code before that pair.
        Main.RTBox.SelectedText = printCode(41) + printCode(42)

    End Sub

    Private Sub Button_fermata2notes_Click(sender As Object, e As EventArgs) Handles Button_fermata2notes.Click
        ' Same as the plain fermata, with code 4 placed in front of the 41, 42 pair.
        Main.RTBox.SelectedText = printCode(4) + printCode(41) + printCode(42)

    End Sub

    Private Sub Button_fermatamesure_Click(sender As Object, e As EventArgs) Handles Button_fermatamesure.Click
        Main.RTBox.SelectedText = printCode(21) + printCode(41) + printCode(42)

    End Sub

    Private Sub Button_fermata_carre_Click(sender As Object, e As EventArgs) Handles Button_fermata_carre.Click
        Main.RTBox.SelectedText = printCode(5) + printCode(41) + printCode(42)

    End Sub

    Private Sub Button_fermata_tente_Click(sender As Object, e As EventArgs) Handles Button_fermata_tente.Click
        Main.RTBox.SelectedText = printCode(20) + printCode(41) + printCode(42)

    End Sub

    Private Sub Button_virgule_Click(sender As Object, e As EventArgs) Handles Button_virgule.Click
        ' The only handler whose second code is 8 rather than 11 or the fermata pair.
        Main.RTBox.SelectedText = printCode(22) + printCode(8)
    End Sub

    Private Sub Button_fleche_haute_Click(sender As Object, e As EventArgs) Handles Button_fleche_haute.Click
        ' Built like the arrow handlers: one leading code followed by code 11.
        Main.RTBox.SelectedText = printCode(5) + printCode(11)

    End Sub
End Class
