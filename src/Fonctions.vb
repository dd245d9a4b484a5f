Module Fonctions

    ''' <summary>
    ''' Returns the braille cell of a code as its Unicode braille pattern character.
    ''' The code holds the six dots read row by row, highest bit first:
    ''' 32 = dot 1, 16 = dot 4, 8 = dot 2, 4 = dot 5, 2 = dot 3, 1 = dot 6.
    ''' </summary>
    Function printCode(code As Integer) As String
        ' Bit of each dot in the code, dots 1 to 6; in Unicode dot n is 2 ^ (n - 1).
        Dim bitsDesPoints() As Integer = {32, 8, 2, 16, 4, 1}
        Dim points As Integer = 0
        For i As Integer = 0 To 5
            If (code And bitsDesPoints(i)) <> 0 Then points += 1 << i
        Next
        Return ChrW(&H2800 + points)
    End Function
End Module
