Module divisibility '''' This module contains divisibility code

    ''' <summary>
    ''' A number is prime when it is greater than 1 and no number from 2 up to its square root
    ''' divides it. For example, 13 is prime and 12 is not.
    ''' </summary>
    Function jePrvocislo(ByVal cislo As Long) As Boolean
        Dim d As Long = 2
        If cislo < 2 Then Return False
        While d * d <= cislo
            If cislo Mod d = 0 Then Return False
            d = d + 1
        End While
        Return True
    End Function

    ''' <summary>
    ''' Lists every positive divisor in ascending order; each divisor up to the square root brings
    ''' its pair. For example, 12 gives "1, 2, 3, 4, 6, 12".
    ''' </summary>
    Function delitele(ByVal cislo As Long) As String
        Dim mensi As New List(Of Long)
        Dim vetsi As New List(Of Long)
        Dim d As Long = 1
        While d * d <= cislo
            If cislo Mod d = 0 Then
                mensi.Add(d)
                If d * d <> cislo Then vetsi.Insert(0, cislo \ d)
            End If
            d = d + 1
        End While
        mensi.AddRange(vetsi)
        Return String.Join(", ", mensi)
    End Function

    ''' <summary>
    ''' Lists the primes from odCisla to doCisla, both included. For example, 10 to 30 gives "11, 13,
    ''' 17, 19, 23, 29".
    ''' </summary>
    Function prvocislaRozsah(ByVal odCisla As Long, ByVal doCisla As Long) As String
        Dim prvocisla As New List(Of Long)
        For i As Long = odCisla To doCisla
            If jePrvocislo(i) Then prvocisla.Add(i)
        Next
        Return String.Join(", ", prvocisla)
    End Function

    ''' <summary>
    ''' Divides by each factor as often as it goes, smallest first. What is left above the square
    ''' root is the last prime factor. For example, 360 gives "2 · 2 · 2 · 3 · 3 · 5", and 1 gives "1".
    ''' </summary>
    Function rozklad(ByVal cislo As Long) As String
        Dim cinitele As New List(Of Long)
        Dim d As Long = 2
        While d * d <= cislo
            While cislo Mod d = 0
                cinitele.Add(d)
                cislo = cislo \ d
            End While
            d = d + 1
        End While
        If cislo > 1 Or cinitele.Count = 0 Then cinitele.Add(cislo)
        Return String.Join(" · ", cinitele)
    End Function

End Module
