''' <summary>
''' Inserts notation into Main.RTBox: each button writes the text that Fonctions.printCode returns
''' for a fixed number, or for a pair of numbers, into the main window's rich text box. Closing the
''' form clears the check on the Orgue menu item.
''' </summary>
Public Class Orgue
    ''' <summary>
    ''' Keeps Main.Menu_Orgue in step with whether this form is open.
    ''' </summary>
    Private Sub Orgue_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Main.Menu_Orgue.Checked = False
    End Sub

    Private Sub Button_LeftToe_Click(sender As Object, e As EventArgs) Handles Button_LeftToe.Click
        ' Each button puts its sign at the caret, in place of the selection, and leaves the rest of
        ' the text as it is.
        Main.RTBox.SelectedText = Fonctions.printCode(32)
    End Sub

    Private Sub Button_leftHeel_Click(sender As Object, e As EventArgs) Handles Button_leftHeel.Click
        Main.RTBox.SelectedText = Fonctions.printCode(40)
    End Sub

    Private Sub Button_rightToe_Click(sender As Object, e As EventArgs) Handles Button_rightToe.Click
        Main.RTBox.SelectedText = Fonctions.printCode(42)
    End Sub

    Private Sub Button_RightHeel_Click(sender As Object, e As EventArgs) Handles Button_RightHeel.Click
        Main.RTBox.SelectedText = Fonctions.printCode(8)
    End Sub

    Private Sub Button_changePied_Click(sender As Object, e As EventArgs) Handles Button_changePied.Click
        Main.RTBox.SelectedText = Fonctions.printCode(48)
    End Sub

    Private Sub Button_croiseDevant_Click(sender As Object, e As EventArgs) Handles Button_croiseDevant.Click
        Main.RTBox.SelectedText = Fonctions.printCode(16) & Fonctions.printCode(34)
    End Sub

    Private Sub Button_croiseDerriere_Click(sender As Object, e As EventArgs) Handles Button_croiseDerriere.Click
        Main.RTBox.SelectedText = Fonctions.printCode(1) & Fonctions.printCode(34)
    End Sub
End Class
