' A tool window of buttons, each sending one fixed code through printCode and writing the result
' into the main form's rich text box. Through Main it also shares state with the main form: its
' editor receives the text, and its Menu_Intervales entry records whether this window is open.
Imports System.Windows.Forms

Public Class Intervales

    ''' <summary>
    ''' Closing the window by any route clears that menu check, which keeps the menu entry in step
    ''' with the window.
    ''' </summary>
    Private Sub Intervales_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Main.Menu_Intervales.Checked = False
    End Sub

    ''' <summary>
    ''' The seven buttons pass seven distinct codes, so changing one value alters only that button's
    ''' inserted sign.
    ''' </summary>
    Private Sub ButtonInterSeconde_Click(sender As Object, e As EventArgs) Handles ButtonInterSeconde.Click
        ' Each handler puts its sign at the editor's caret, in place of the selection, and leaves
        ' the rest of the text as it is.
        Main.RTBox.SelectedText = printCode(&H12)
    End Sub

    Private Sub ButtonInterTierce_Click(sender As Object, e As EventArgs) Handles ButtonInterTierce.Click
        Main.RTBox.SelectedText = printCode(&H13)
    End Sub

    Private Sub ButtonInterQuarte_Click(sender As Object, e As EventArgs) Handles ButtonInterQuarte.Click
        Main.RTBox.SelectedText = printCode(&H17)
    End Sub

    Private Sub ButtonInterQuinte_Click(sender As Object, e As EventArgs) Handles ButtonInterQuinte.Click
        Main.RTBox.SelectedText = printCode(&H6)
    End Sub

    Private Sub ButtonInterSixte_Click(sender As Object, e As EventArgs) Handles ButtonInterSixte.Click
        Main.RTBox.SelectedText = printCode(&H7)
    End Sub

    Private Sub ButtonInterSepteme_Click(sender As Object, e As EventArgs) Handles ButtonInterSepteme.Click
        Main.RTBox.SelectedText = printCode(&HC)
    End Sub

    Private Sub ButtonInterOctave_Click(sender As Object, e As EventArgs) Handles ButtonInterOctave.Click
        Main.RTBox.SelectedText = printCode(&H3)
    End Sub

End Class
