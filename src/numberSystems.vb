''' <summary>
''' Converts whole numbers between bases 2, 8, 10, 12 and 16, chosen by index in two combo boxes.
''' Decimal is the pivot: DECtoX writes a decimal value in any base, and XtoDEC reads digits in a
''' base into a decimal string. When neither side is decimal, the value passes through both in turn.
''' </summary>
Module numberSystems
    Public Sub prev_ciselne_soustavy(ByVal vstupCislo As System.Windows.Forms.TextBox, ByRef vystupCislo As System.Windows.Forms.TextBox, ByVal vstupTyp As System.Windows.Forms.ComboBox, ByVal vystupTyp As System.Windows.Forms.ComboBox)
        Dim vypocet As String
        Dim zakladVysledek, zakladVstup As Short

        'BINARY = 2
        'OCTAL = 8
        'DECIMAL = 10
        'DOZEN = 12
        'HEXADECMIAL = 16

        Select Case vystupTyp.SelectedIndex 'Základ výsledku
            ' The same index-to-base map serves both boxes. An unmatched output index leaves the
            ' base at 0, which DECtoX rejects as out of range.
            Case 0 : zakladVysledek = 2
            Case 1 : zakladVysledek = 8
            Case 2 : zakladVysledek = 10
            Case 3 : zakladVysledek = 12
            Case 4 : zakladVysledek = 16
        End Select

        Select Case vstupTyp.SelectedIndex 'Základ vstupu
            Case 0 : zakladVstup = 2
            Case 1 : zakladVstup = 8
            Case 2 : zakladVstup = 10
            Case 3 : zakladVstup = 12
            Case 4 : zakladVstup = 16
        End Select
        ' Hex 1F to binary, for example, first becomes "31" through XtoDEC and then "11111"
        ' through DECtoX.
        Select Case vstupTyp.SelectedIndex
            Case 2 : vystupCislo.Text = DECtoX(vstupCislo.Text, zakladVysledek)
            Case Else
                Select Case vystupTyp.SelectedIndex
                    Case 2 : vystupCislo.Text = XtoDEC(vstupCislo, zakladVstup)
                    Case Else
                        vypocet = XtoDEC(vstupCislo, zakladVstup)
                        vystupCislo.Text = DECtoX(vypocet, zakladVysledek)
                End Select
        End Select


    End Sub
    ''' <summary>
    ''' Remainders come out least significant first, which is why each digit is inserted at the
    ''' front; 255 in base 16 gives 15 and 15, so "FF". The loop runs at least once, so input "0"
    ''' gives "0".
    ''' </summary>
    Public Function DECtoX(ByVal cislo As String, ByVal zaklad As Short) As String
        Dim vysledek As New System.Text.StringBuilder() ' kám ukládá výsledek

        ' cislo is a string, so it is converted to a number here and in the division below.
        ' Non-numeric text throws.
        If cislo < 0 Then ' Od nuly dál
            Throw New ArgumentException("The value to be converted must be positive")
        End If

        If zaklad < 2 Or zaklad > 36 Then ' pokud je zadaný základ mimo rozsah 2-36
            Throw New ArgumentException("Base must be in range 2-36")
        End If

        Do
            Dim cifra As Integer ' Zde je uložen zbytek po dělení
            ' The remainder is below the base, at most 35, so it always indexes inside the
            ' 36-character digit string.
            cifra = cislo Mod zaklad
            cislo = cislo \ zaklad
            vysledek.Insert(0, "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ"(cifra))
        Loop While cislo

        Return vysledek.ToString()
    End Function

    Public Function XtoDEC(ByVal vstupCislo As System.Windows.Forms.TextBox, ByVal zakladVstup As Short) As String
        Dim mocnitel As Integer
        Dim data As String
        Dim mezivysledek As String
        mezivysledek = ""
        ' Weights start at the leftmost digit, so a text of n characters uses powers n-1 down to
        ' 0. For example, "12" in base 8 gives 1*8 + 2 = 10.
        mocnitel = vstupCislo.Text.Length - 1
        For Each znak As Char In vstupCislo.Text
            Select Case znak
                ' Uppercase A to F are mapped to their digit values, which covers bases up to 16.
                ' Every other character is read by Val.
                Case "A"c : data = "10"
                Case "B"c : data = "11"
                Case "C"c : data = "12"
                Case "D"c : data = "13"
                Case "E"c : data = "14"
                Case "F"c : data = "15"
                Case Else : data = znak
            End Select
            ' The running total is kept as a string and read back by Val on each pass. The power
            ' is a Double, so the sum is formed in floating point.
            mezivysledek = Val(mezivysledek) + Val(data) * (zakladVstup ^ mocnitel)
            mocnitel = mocnitel - 1
        Next
        XtoDEC = mezivysledek

    End Function


End Module
