''' <summary>
''' Always-on-top palette; each button puts the cells for its signature at the caret of Main.RTBox,
''' in place of the selection.
''' </summary>
Public Class TimeSignature
    ''' <summary>
    ''' Closing the palette clears the check mark on Main's menu item, so the menu shows that the
    ''' palette is no longer open.
    ''' </summary>
    Private Sub TimeSignature_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Main.Menu_TimeSignature.Checked = False
    End Sub

    Private Sub ButtonTS4_4_Click(sender As Object, e As EventArgs) Handles ButtonTS4_4.Click
        ' Setting SelectedText replaces any selection with the joined cells, or inserts them at
        ' the caret when nothing is selected; 4/4, 3/4 and 6/4 end in the same cell, &HD.
        Main.RTBox.SelectedText = printCode(&H17) + printCode(&H34) + printCode(&HD)
    End Sub

    Private Sub ButtonTSC_Click(sender As Object, e As EventArgs) Handles ButtonTSC.Click
        ' The two-cell signatures (this one and ButtonTSCbarre) share the second cell &H30 and
        ' differ only in the first.
        Main.RTBox.SelectedText = printCode(&H11) + printCode(&H30)
    End Sub

    Private Sub ButtonTS2_2_Click(sender As Object, e As EventArgs) Handles ButtonTS2_2.Click
        Main.RTBox.SelectedText = printCode(&H17) + printCode(&H28) + printCode(&HA)
    End Sub

    Private Sub ButtonTSCbarre_Click(sender As Object, e As EventArgs) Handles ButtonTSCbarre.Click
        Main.RTBox.SelectedText = printCode(&H15) + printCode(&H30)
    End Sub

    Private Sub ButtonTS3_4_Click(sender As Object, e As EventArgs) Handles ButtonTS3_4.Click
        Main.RTBox.SelectedText = printCode(&H17) + printCode(&H30) + printCode(&HD)
    End Sub

    Private Sub ButtonTS6_4_Click(sender As Object, e As EventArgs) Handles ButtonTS6_4.Click
        Main.RTBox.SelectedText = printCode(&H17) + printCode(&H38) + printCode(&HD)
    End Sub

    Private Sub ButtonTS6_8_Click(sender As Object, e As EventArgs) Handles ButtonTS6_8.Click
        ' This shares its middle cell &H38 with 6/4, and its last cell &HB with 9/8.
        Main.RTBox.SelectedText = printCode(&H17) + printCode(&H38) + printCode(&HB)
    End Sub

    Private Sub ButtonTS9_8_Click(sender As Object, e As EventArgs) Handles ButtonTS9_8.Click
        Main.RTBox.SelectedText = printCode(&H17) + printCode(&H18) + printCode(&HB)
    End Sub

    Private Sub ButtonTS12_8_Click(sender As Object, e As EventArgs) Handles ButtonTS12_8.Click

    End Sub
End Class
