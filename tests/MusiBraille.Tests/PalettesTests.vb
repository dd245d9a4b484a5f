' Forms need one display and share default instances: no test runs beside another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program as it joins itself: Main's default instance, palettes opened by its menu,
''' buttons clicked, the braille text read back from Main.RTBox.
''' </summary>
Public Class PalettesTests

    Private ReadOnly main As Global.MusiBraille.Main = Global.MusiBraille.My.Forms.Main

    ' Opens a palette by its menu item, runs the clicks on a text that already holds "ab" with the
    ' caret between the two letters, closes the palette by its menu item again and returns the text.
    Private Function Saisir(item As ToolStripMenuItem, cliquer As Action) As String
        main.RTBox.Text = "ab"
        main.RTBox.Select(1, 0)
        item.PerformClick()
        Try
            cliquer()
        Finally
            item.PerformClick()
        End Try
        Return main.RTBox.Text
    End Function

    <Fact>
    Public Sub Menu_OuvreEtFermeChaquePalette()
        Dim fenetres = Global.MusiBraille.My.Forms
        Dim items() As ToolStripMenuItem = {main.Menu_Accents, main.Menu_Intervales, main.Menu_Orgue, main.Menu_TimeSignature, main.Menu_Armures}
        Dim palettes() As Func(Of Form) = {Function() fenetres.Accents, Function() fenetres.Intervales, Function() fenetres.Orgue, Function() fenetres.TimeSignature, Function() fenetres.armures}
        For i As Integer = 0 To 4
            items(i).PerformClick()
            Dim palette As Form = palettes(i)()
            Assert.True(items(i).Checked)
            Assert.True(palette.Visible)
            items(i).PerformClick()
            Assert.False(items(i).Checked)
            Assert.True(palette.IsDisposed)
        Next

        ' A palette closed by its own close box unchecks its item; the next click opens a new one.
        main.Menu_Orgue.PerformClick()
        fenetres.Orgue.Close()
        Assert.False(main.Menu_Orgue.Checked)
        main.Menu_Orgue.PerformClick()
        Assert.True(main.Menu_Orgue.Checked)
        Assert.True(fenetres.Orgue.Visible)
        main.Menu_Orgue.PerformClick()
    End Sub

    <Fact>
    Public Sub Accents_InsereSesCellulesAuCurseur()
        Dim texte = Saisir(main.Menu_Accents,
            Sub()
                With Global.MusiBraille.My.Forms.Accents
                    .Button_Staccato.PerformClick()
                    .Button_poire.PerformClick()
                    .Button_fermata.PerformClick()
                    .Button_virgule.PerformClick()
                End With
            End Sub)
        Assert.Equal("a⠦⠠⠦⠣⠇⠜⠂b", texte)
    End Sub

    <Fact>
    Public Sub Intervales_InsereSesCellulesAuCurseur()
        Dim texte = Saisir(main.Menu_Intervales,
            Sub()
                With Global.MusiBraille.My.Forms.Intervales
                    .ButtonInterSeconde.PerformClick()
                    .ButtonInterQuinte.PerformClick()
                    .ButtonInterOctave.PerformClick()
                End With
            End Sub)
        Assert.Equal("a⠌⠔⠤b", texte)
    End Sub

    <Fact>
    Public Sub Orgue_InsereSesCellulesAuCurseur()
        Dim texte = Saisir(main.Menu_Orgue,
            Sub()
                With Global.MusiBraille.My.Forms.Orgue
                    .Button_LeftToe.PerformClick()
                    .Button_rightToe.PerformClick()
                    .Button_croiseDevant.PerformClick()
                End With
            End Sub)
        Assert.Equal("a⠁⠇⠈⠅b", texte)
    End Sub

    <Fact>
    Public Sub SignatureTemps_InsereSesCellulesAuCurseur()
        Dim texte = Saisir(main.Menu_TimeSignature,
            Sub()
                With Global.MusiBraille.My.Forms.TimeSignature
                    .ButtonTS4_4.PerformClick()
                    .ButtonTSC.PerformClick()
                    .ButtonTS2_2.PerformClick()
                End With
            End Sub)
        Assert.Equal("a⠼⠙⠲⠨⠉⠼⠃⠆b", texte)
    End Sub

    <Fact>
    Public Sub Armures_InsereSesCellulesAuCurseur()
        Dim texte = Saisir(main.Menu_Armures,
            Sub()
                ' "a" in bold: the clicks keep the text's formatting.
                main.RTBox.Select(0, 1)
                main.RTBox.SelectionFont = New System.Drawing.Font(main.RTBox.Font, System.Drawing.FontStyle.Bold)
                main.RTBox.Select(1, 0)
                With Global.MusiBraille.My.Forms.armures
                    .Button_1diese.PerformClick()
                    .Button_4bemols.PerformClick()
                End With
            End Sub)
        Assert.Equal("a⠩⠼⠙⠣b", texte)
        main.RTBox.Select(0, 1)
        Assert.True(main.RTBox.SelectionFont.Bold)
    End Sub
End Class
