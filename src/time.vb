''' <summary>
''' Converts a duration between twelve units. The input unit's length in seconds becomes the factor
''' K, and CAStoX turns seconds into the output unit. Each output row divides by the same seconds
''' count as the matching input row, or multiplies for the sub-second units. The two combo boxes
''' must list units in the same order. An unmatched index leaves the output box as it was.
''' </summary>
Module time
    Public Sub prev_time(ByVal vstupCislo As System.Windows.Forms.TextBox, ByRef vystupCislo As System.Windows.Forms.TextBox, ByVal vstupTyp As System.Windows.Forms.ComboBox, ByVal vystupTyp As System.Windows.Forms.ComboBox)
        Select Case vstupTyp.SelectedIndex
            ' Each factor is the number of seconds in one input unit.
            Case 0 : CAStoX(vystupTyp, vstupCislo, vystupCislo, 1) 'SECOND
            Case 1 : CAStoX(vystupTyp, vstupCislo, vystupCislo, 1 / (10 ^ 6)) 'MICROSECOND
            Case 2 : CAStoX(vystupTyp, vstupCislo, vystupCislo, 1 / (10 ^ 3)) 'MILISECOND
            Case 3 : CAStoX(vystupTyp, vstupCislo, vystupCislo, 60) 'MINUTE
            Case 4 : CAStoX(vystupTyp, vstupCislo, vystupCislo, 60 * 60) 'HOUR
            Case 5 : CAStoX(vystupTyp, vstupCislo, vystupCislo, 60 * 60 * 24) 'DAY
            Case 6 : CAStoX(vystupTyp, vstupCislo, vystupCislo, 60 * 60 * 24 * 7) 'WEEK
            ' Month counts 30 days, year 365 and decade 3652, while century and millennium are
            ' built from 365.25-day years.
            Case 7 : CAStoX(vystupTyp, vstupCislo, vystupCislo, 60 * 60 * 24 * 30) 'MONTH
            Case 8 : CAStoX(vystupTyp, vstupCislo, vystupCislo, 60 * 60 * 24 * 365) 'YEAR
            ' These whole-number products are evaluated as Integer. The largest, 60*60*24*3652 =
            ' 315532800, fits that range.
            Case 9 : CAStoX(vystupTyp, vstupCislo, vystupCislo, 60 * 60 * 24 * 3652) 'DECADE
            Case 10 : CAStoX(vystupTyp, vstupCislo, vystupCislo, 60 * 60 * 24 * 365.25 * 100) 'CENTURY
            Case 11 : CAStoX(vystupTyp, vstupCislo, vystupCislo, 60 * 60 * 24 * 365.25 * 1000) 'MILLENIUM

        End Select

    End Sub
    Public Sub CAStoX(ByVal vystupTyp As System.Windows.Forms.ComboBox, ByVal vstupCislo As System.Windows.Forms.TextBox, ByRef vystupCislo As System.Windows.Forms.TextBox, ByVal K As Double)
        Select Case vystupTyp.SelectedIndex
            ' For example, 2 hours to minutes gives 2 / 60 * 3600 = 120.
            Case 0 : vystupCislo.Text = (vstupCislo.Text * K) 'Second
            ' ^ binds tighter than *, so 10^6 is formed first. Multiplying by it matches dividing
            ' by the microsecond factor of 1 / 10^6.
            Case 1 : vystupCislo.Text = (vstupCislo.Text * 10 ^ 6 * K) 'Microsecond
            Case 2 : vystupCislo.Text = (vstupCislo.Text * 10 ^ 3 * K) 'Milisecond
            Case 3 : vystupCislo.Text = (vstupCislo.Text * 1 / 60) * K 'Minute
            Case 4 : vystupCislo.Text = (vstupCislo.Text * 1 / (60 * 60)) * K 'Hour
            Case 5 : vystupCislo.Text = (vstupCislo.Text * 1 / (60 * 60 * 24)) * K 'Day
            Case 6 : vystupCislo.Text = (vstupCislo.Text * 1 / (60 * 60 * 24 * 7)) * K 'Week
            Case 7 : vystupCislo.Text = (vstupCislo.Text * 1 / (60 * 60 * 24 * 30)) * K 'Month
            Case 8 : vystupCislo.Text = (vstupCislo.Text * 1 / (60 * 60 * 24 * 365)) * K 'Year
            Case 9 : vystupCislo.Text = (vstupCislo.Text * 1 / (60 * 60 * 24 * 3652)) * K 'Decade
            Case 10 : vystupCislo.Text = (vstupCislo.Text * 1 / (60 * 60 * 24 * 365.25 * 100)) * K 'Century
            Case 11 : vystupCislo.Text = (vstupCislo.Text * 1 / (60 * 60 * 24 * 365.25 * 1000)) * K 'Millenium

        End Select

    End Sub

End Module
