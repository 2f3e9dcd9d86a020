Module pressure
    ''' <summary>
    ''' Index 0 is the base unit with K = 1, and every other index gives how many base units one of
    ''' its units holds.
    ''' </summary>
    Public Sub prev_pressure(ByVal vstupCislo As System.Windows.Forms.TextBox, ByRef vystupCislo As System.Windows.Forms.TextBox, ByVal vstupTyp As System.Windows.Forms.ComboBox, ByVal vystupTyp As System.Windows.Forms.ComboBox)
        Select Case vstupTyp.SelectedIndex
            Case 0 : TLAKtoX(vystupTyp, vstupCislo, vystupCislo, 1) 'Pascal
            Case 1 : TLAKtoX(vystupTyp, vstupCislo, vystupCislo, 101325) 'Sea-level standard atmosphere
            Case 2 : TLAKtoX(vystupTyp, vstupCislo, vystupCislo, 98066.5) 'Kilopond per square centimetre
            Case 3 : TLAKtoX(vystupTyp, vstupCislo, vystupCislo, 100000) 'Bar
            Case 4 : TLAKtoX(vystupTyp, vstupCislo, vystupCislo, 133.3224) 'Millimetre of mercury
            Case 5 : TLAKtoX(vystupTyp, vstupCislo, vystupCislo, 6894.757) 'Pounds per square inch
        End Select
    End Sub

    ''' <summary>
    ''' Each output factor is the reciprocal of the same index's K, so equal indices return the
    ''' input. A value of 1 at index 3 converted to index 4 gives 100000 / 133.3224 ≈ 750.06.
    ''' </summary>
    Public Sub TLAKtoX(ByVal vystupTyp As System.Windows.Forms.ComboBox, ByVal vstupCislo As System.Windows.Forms.TextBox, ByRef vystupCislo As System.Windows.Forms.TextBox, ByVal K As Double)
        Select Case vystupTyp.SelectedIndex ' K = koeficient m ktery prevadi na SI
            Case 0 : vystupCislo.Text = vstupCislo.Text * K 'Pascal
            Case 1 : vystupCislo.Text = vstupCislo.Text * 1 / 101325 * K 'Sea-level standard atmosphere
            Case 2 : vystupCislo.Text = vstupCislo.Text * 1 / 98066.5 * K 'Kilopond per square centimetre
            Case 3 : vystupCislo.Text = vstupCislo.Text * 1 / 100000 * K 'Bar
            Case 4 : vystupCislo.Text = vstupCislo.Text * 1 / 133.3224 * K 'Millimetre of mercury
            Case 5 : vystupCislo.Text = vstupCislo.Text * 1 / 6894.757 * K 'Pounds per square inch
        End Select
    End Sub

End Module
