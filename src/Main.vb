''' <summary>
''' Main window: the braille text in RTBox, and a menu whose checkable items open and close the
''' tool palettes. Each palette unchecks its own item when it is closed.
''' </summary>
Public Class Main

    Private Sub Menu_Accents_Click(sender As Object, e As EventArgs) Handles Menu_Accents.Click
        BasculerPalette(Menu_Accents, Accents)
    End Sub

    Private Sub Menu_Intervales_Click(sender As Object, e As EventArgs) Handles Menu_Intervales.Click
        BasculerPalette(Menu_Intervales, Intervales)
    End Sub

    Private Sub Menu_Orgue_Click(sender As Object, e As EventArgs) Handles Menu_Orgue.Click
        BasculerPalette(Menu_Orgue, Orgue)
    End Sub

    Private Sub Menu_TimeSignature_Click(sender As Object, e As EventArgs) Handles Menu_TimeSignature.Click
        BasculerPalette(Menu_TimeSignature, TimeSignature)
    End Sub

    Private Sub Menu_Armures_Click(sender As Object, e As EventArgs) Handles Menu_Armures.Click
        BasculerPalette(Menu_Armures, armures)
    End Sub

    Private Sub BasculerPalette(item As ToolStripMenuItem, palette As Form)
        item.Checked = Not item.Checked
        If item.Checked Then
            palette.Show()
        Else
            palette.Close()
        End If
    End Sub
End Class
