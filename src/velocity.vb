Module velocity
    ''' <summary>
    ''' K is meters per second in one input unit, so 1 / 3.6 turns km/h into m/s.
    ''' </summary>
    Public Sub prev_velocity(ByVal vstupCislo As System.Windows.Forms.TextBox, ByRef vystupCislo As System.Windows.Forms.TextBox, ByVal vstupTyp As System.Windows.Forms.ComboBox, ByVal vystupTyp As System.Windows.Forms.ComboBox)
        Select Case vstupTyp.SelectedIndex
            Case 0 : RYCHLOSTtoX(vystupTyp, vstupCislo, vystupCislo, 1) 'meter per second
            Case 1 : RYCHLOSTtoX(vystupTyp, vstupCislo, vystupCislo, 1 / 360000) 'centimetre per hour
            Case 2 : RYCHLOSTtoX(vystupTyp, vstupCislo, vystupCislo, 1 / 3600) 'metres per hour
            Case 3 : RYCHLOSTtoX(vystupTyp, vstupCislo, vystupCislo, 1 / 3.6) 'kilometres per hour
            Case 4 : RYCHLOSTtoX(vystupTyp, vstupCislo, vystupCislo, 0.44704) 'miles per hour
            Case 5 : RYCHLOSTtoX(vystupTyp, vstupCislo, vystupCislo, 0.514444) 'knots
            Case 6 : RYCHLOSTtoX(vystupTyp, vstupCislo, vystupCislo, 0.3048) 'feet per second
            Case 7 : RYCHLOSTtoX(vystupTyp, vstupCislo, vystupCislo, 340.27) 'Mach at sea level
            Case 8 : RYCHLOSTtoX(vystupTyp, vstupCislo, vystupCislo, 299792458) 'Celeritas
            Case 9 : RYCHLOSTtoX(vystupTyp, vstupCislo, vystupCislo, 299702547) 'Light speed in air
        End Select
    End Sub
    ''' <summary>
    ''' Each output factor is an input K's reciprocal written out, such as 2.236936292054402 = 1 /
    ''' 0.44704, so editing one side means editing its pair. 10 m/s to km/h gives 10 * 3.6 * 1 = 36.
    ''' </summary>
    Public Sub RYCHLOSTtoX(ByVal vystupTyp As System.Windows.Forms.ComboBox, ByVal vstupCislo As System.Windows.Forms.TextBox, ByRef vystupCislo As System.Windows.Forms.TextBox, ByVal K As Double)
        Select Case vystupTyp.SelectedIndex ' K = koeficient m ktery prevadi na SI
            Case 0 : vystupCislo.Text = vstupCislo.Text * K 'meter per second
            Case 1 : vystupCislo.Text = vstupCislo.Text * 360000 * K 'centimetre per hour
            Case 2 : vystupCislo.Text = vstupCislo.Text * 3600 * K 'metres per hour
            Case 3 : vystupCislo.Text = vstupCislo.Text * 3.6 * K 'kilometres per hour
            Case 4 : vystupCislo.Text = vstupCislo.Text * 2.236936292054402 * K 'miles per hour
            ' Literals longer than about 17 significant digits are rounded to the nearest Double.
            Case 5 : vystupCislo.Text = vstupCislo.Text * 1.9438461717893492780555317974357 * K 'knots
            Case 6 : vystupCislo.Text = vstupCislo.Text * 3.2808398950131233595800524934383 * K 'feet per second
            Case 7 : vystupCislo.Text = vstupCislo.Text * 0.00293884268375113880153995356629 * K 'Mach at sea level
            Case 8 : vystupCislo.Text = vstupCislo.Text * 3.3356409519815204957557671447492E-9 * K 'Celeritas
            Case 9 : vystupCislo.Text = vstupCislo.Text * 3.3366416468926438586456190510786683E-9 * K 'Light speed in air
        End Select
    End Sub

End Module
