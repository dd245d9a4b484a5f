Public Class FonctionsTests

    <Fact>
    Public Sub PrintCode_DonneUnPointParBit()
        ' Code bits read row by row: 32 = dot 1, 16 = dot 4, 8 = dot 2, 4 = dot 5, 2 = dot 3, 1 = dot 6.
        Assert.Equal("⠁", Global.MusiBraille.printCode(32))
        Assert.Equal("⠈", Global.MusiBraille.printCode(16))
        Assert.Equal("⠂", Global.MusiBraille.printCode(8))
        Assert.Equal("⠐", Global.MusiBraille.printCode(4))
        Assert.Equal("⠄", Global.MusiBraille.printCode(2))
        Assert.Equal("⠠", Global.MusiBraille.printCode(1))
        Assert.Equal(ChrW(&H2800), Global.MusiBraille.printCode(0))
    End Sub
End Class
