''' <summary>
''' State shared by the forms: the bag and banko balls, the current draw and the record that the
''' .RND, .LST and .OLD files hold.
''' </summary>
Module Main
    ''' <summary>
    ''' One combination: 7 Shorts, a 14-byte Random-mode record.
    ''' </summary>
    Public Structure LotoKolonu
        Public Referans As Short
        Public Sayi1 As Short
        Public Sayi2 As Short
        Public Sayi3 As Short
        Public Sayi4 As Short
        Public Sayi5 As Short
        Public Sayi6 As Short
    End Structure

    ''' <summary>
    ''' Element 0 holds the count: Bag(1..Bag(0)) are the bag balls, Banko(1..Banko(0)) the banko
    ''' balls.
    ''' </summary>
    Public Bag(49) As Short
    Public Banko(5) As Short
    ''' <summary>
    ''' The six balls of the current draw, Numara(1..6).
    ''' </summary>
    Public Numara(6) As Short
    Public DosyaNo As Short
    Public Kolon As LotoKolonu
    ''' <summary>
    ''' True: the print dialogs write the .TXT file. False: they print.
    ''' </summary>
    Public KLTDY As Boolean

    ''' <summary>
    ''' The ball for place n of a draw: places 1 to Banko(0) take the banko balls in turn, any other
    ''' place a random ball of the bag, or of 1..49 when the bag is empty.
    ''' </summary>
    Public Function GetRandomSelectedBalls(ByVal n As Short) As Short
        If n <= Banko(0) Then Return Banko(n)
        If Bag(0) > 0 Then Return Bag(Int(Bag(0) * Rnd()) + 1)
        Return Int(49 * Rnd()) + 1
    End Function
End Module
