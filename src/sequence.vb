' Computes Fibonacci, arithmetic and geometric sequences and writes the results into the text
' boxes passed in. The difference and quotient routines derive the step from two known terms a_R
' and a_S. The sum and listing routines take one known term (index R, value Arr) with that step,
' walk back to a_1, then apply the closed-form sum or emit the terms. Listing routines append
' rather than clear.
Imports System.Math
Module sequence '''' This module contains sequence-related code

    Sub fibonacci(ByVal pocetcisel As Integer, ByVal posloupnost As RichTextBox) '' function to calculate fibonacci numbers
        Dim a As Double = 0
        Dim b As Double = 1
        Dim c As Double = 0
        posloupnost.Clear()
        ' Accepts 1 to 1477 terms, so the last printed term is F(1476); e.g. a count of 5 prints
        ' "0, 1, 1, 2, 3".
        If pocetcisel < 1478 And pocetcisel > 0 Then
            posloupnost.AppendText("0")
            For i As Integer = 1 To (pocetcisel - 1)
                ' b is printed before advancing, so the loop emits F(1) to F(n-1) after the
                ' leading zero.
                posloupnost.AppendText(", " & b)
                c = a + b
                a = b
                b = c
            Next
        Else
            MsgBox(poslFibonacciText, MsgBoxStyle.Critical, poslFibonacciNadpis)
        End If
    End Sub

    Sub aritmeticka_diference(ByVal R As Integer, ByVal S As Integer, ByVal Arr As Double, ByVal Ass As Double, ByRef diference As TextBox) '' function to calculate difference (arithmetic sequence)
        ' d = (a_S - a_R)/(S - R); e.g. a2 = 7 and a5 = 16 give 9/3 = 3. Invalid indices leave the
        ' box untouched.
        If S > R And R <> 0 Then
            diference.Text = CStr((Ass - Arr) / (S - R))
        End If
    End Sub

    Sub aritmeticka_soucet(ByVal n As Double, ByVal d As Double, ByVal R As Double, ByVal Arr As Double, ByVal soucet As TextBox) '' function to calculate arithmetic sequence sum
        Dim loc_Arr As Double = Arr
        Dim Sn As Double
        ' Rewinds a_R to a_1 one step of d per index, downward for R above 1 and upward for
        ' negative R; R = 0 or 1 keeps Arr.
        Select Case R
            Case Is > 1
                Do
                    loc_Arr = loc_Arr - d
                    R = R - 1
                Loop Until R = 1
            Case Is < 0
                Do
                    loc_Arr = loc_Arr + d
                    R = R + 1
                Loop Until R = 1
            Case 1
                loc_Arr = Arr
            Case Else
        End Select
        ' S_n = n*a_1 + n(n-1)d/2; e.g. n = 4, a_1 = 2, d = 3 gives 8 + 18 = 26 (2+5+8+11).
        Sn = n * loc_Arr + 1 / 2 * n * (n - 1) * d
        soucet.Text = CStr(Sn)
    End Sub

    Sub aritmeticka_vypis(ByVal R As Double, ByVal Arr As Double, ByVal d As Double, ByVal n As Double, ByVal vypis As TextBox) '' function to write out results (arithmetic sequence)
        Dim loc_Arr As Double
        Dim ai As Double
        loc_Arr = Arr
        Select Case R
            Case Is > 1
                Do
                    loc_Arr = loc_Arr - d
                    R = R - 1
                Loop Until R = 1
            Case Is < 0
                Do
                    loc_Arr = loc_Arr + d
                    R = R + 1
                Loop Until R = 1
            Case 1
                loc_Arr = Arr
            Case Else
        End Select
        vypis.AppendText("1. " & System.Math.Round(loc_Arr, 2) & vbNewLine)
        For ai = 2 To n
            loc_Arr = loc_Arr + d
            vypis.AppendText(ai & ". " & System.Math.Round(loc_Arr, 2) & vbNewLine)
        Next ai
    End Sub

    Sub geometricka_kvocient(ByVal R As Integer, ByVal S As Integer, ByVal Arr As Double, ByVal Ass As Double, ByRef kvocient As TextBox) '' function to calculate quotient (geometric sequence)
        ' Arr <> 0 avoids dividing by zero; q is the (S-R)th root of a_S/a_R, e.g. a1 = 2, a3 = 18
        ' gives 9^(1/2) = 3.
        If S > R And R <> 0 And Arr <> 0 Then
            kvocient.Text = CStr((Ass / Arr) ^ (1 / (S - R)))
        End If
    End Sub

    Sub geometricka_soucet(ByVal n As Double, ByVal q As Double, ByVal R As Double, ByVal Arr As Double, ByVal soucet As TextBox) '' function to calculate geometric sequence sum
        Dim loc_Arr As Double = Arr
        Dim Sn As Double
        ' Same rewind as the arithmetic case, dividing by q to go back and multiplying to go
        ' forward.
        Select Case R
            Case Is > 1
                Do
                    loc_Arr = loc_Arr / q
                    R = R - 1
                Loop Until R = 1
            Case Is < 0
                Do
                    loc_Arr = loc_Arr * q
                    R = R + 1
                Loop Until R = 1
            Case 1
                loc_Arr = Arr
            Case Else
        End Select
        ' With q = 1 the closed form would divide by zero, so the sum is n equal terms; otherwise
        ' e.g. a1 = 2, q = 3, n = 4 gives 2*(81-1)/2 = 80.
        If q = 1 Then
            Sn = n * loc_Arr
        Else
            Sn = loc_Arr * (q ^ n - 1) / (q - 1)
        End If
        soucet.Text = CStr(Sn)
    End Sub

    Sub geometricka_vypis(ByVal R As Double, ByVal Arr As Double, ByVal q As Double, ByVal n As Double, ByVal vypis As TextBox) '' function to write out results (geometric sequence)
        Dim loc_Arr As Double
        Dim ai As Double
        loc_Arr = Arr
        Select Case R
            Case Is > 1
                Do
                    loc_Arr = loc_Arr / q
                    R = R - 1
                Loop Until R = 1
            Case Is < 0
                Do
                    loc_Arr = loc_Arr * q
                    R = R + 1
                Loop Until R = 1
            Case 1
                loc_Arr = Arr
            Case Else
        End Select
        vypis.AppendText("1. " & System.Math.Round(loc_Arr, 2) & vbNewLine)
        For ai = 2 To n
            loc_Arr = loc_Arr * q
            vypis.AppendText(ai & ". " & System.Math.Round(loc_Arr, 2) & vbNewLine)
        Next ai
    End Sub

    Sub nekonecnageom(ByVal A1 As Double, ByVal q As Double, ByVal soucet As TextBox, ByVal vysledek As TextBox) '' function to calculate infinite geometric sequence
        Dim n As Integer

        If A1 <> 0 Then
            ' Only |q| < 1 converges, e.g. A1 = 4, q = 0.5 gives 4/0.5 = 8; q = 0 leaves just A1,
            ' and |q| >= 1 shows the divergence text.
            If q < 1 And q > -1 And q <> 0 Then
                soucet.Text = CStr(A1 / (1 - q))
            ElseIf q = 0 Then
                soucet.Text = CStr(A1)
            ElseIf q >= 1 Or q <= -1 Then
                soucet.Text = poslRadaNekon
            End If
        Else
            soucet.Text = "0"
        End If

        ' The first 100 terms A1*q^(n-1) are listed whichever sum branch ran.
        For n = 1 To 100  '' write out series
            vysledek.AppendText(n & ". " & A1 * q ^ (n - 1) & vbNewLine)
        Next
    End Sub

End Module
