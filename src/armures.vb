''' <summary>
''' Buttons on this form insert strings built from printCode into Main.RTBox at the caret, and
''' closing the form clears the check on Main's Menu_Armures item.
''' </summary>
Public Class armures
    Private Sub armures_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' The check is cleared on every close of this form, whatever closed it.
        Main.Menu_Armures.Checked = False
    End Sub

    Private Sub Button_1diese_Click(sender As Object, e As EventArgs) Handles Button_1diese.Click
        ' Puts the sign at the editor's caret, in place of the selection.
        Main.RTBox.SelectedText = printCode(49)                                    ' Ligne Braille
    End Sub

    Private Sub Button_2dieses_Click(sender As Object, e As EventArgs) Handles Button_2dieses.Click
        ' For counts one to three, the count is shown by repeating the same code, here code 49
        ' twice.
        Main.RTBox.SelectedText = printCode(49) + printCode(49)                    ' Ligne Braille
    End Sub

    Private Sub Button_3dieses_Click(sender As Object, e As EventArgs) Handles Button_3dieses.Click
        Main.RTBox.SelectedText = printCode(49) + printCode(49) + printCode(49)    ' Ligne Braille
    End Sub

    Private Sub Button_4dieses_Click(sender As Object, e As EventArgs) Handles Button_4dieses.Click
        ' The count of four is not four copies of code 49; it is codes 23 and 52 followed by a
        ' single 49, three codes in all.
        Main.RTBox.SelectedText = printCode(23) + printCode(52) + printCode(49)
    End Sub

    Private Sub Button_1bemol_Click(sender As Object, e As EventArgs) Handles Button_1bemol.Click
        Main.RTBox.SelectedText = printCode(41)                                    ' Ligne Braille
    End Sub

    Private Sub Button_2bemols_Click(sender As Object, e As EventArgs) Handles Button_2bemols.Click
        Main.RTBox.SelectedText = printCode(41) + printCode(41)                    ' Ligne Braille
    End Sub

    Private Sub Button_3bemols_Click(sender As Object, e As EventArgs) Handles Button_3bemols.Click
        Main.RTBox.SelectedText = printCode(41) + printCode(41) + printCode(41)    ' Ligne Braille
    End Sub

    Private Sub Button_4bemols_Click(sender As Object, e As EventArgs) Handles Button_4bemols.Click
        ' Built like the 4dieses button, with code 41 in place of code 49 after codes 23 and 52.
        Main.RTBox.SelectedText = printCode(23) + printCode(52) + printCode(41)
    End Sub
End Class
