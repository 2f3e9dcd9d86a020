''' <summary>
''' Converts an angle between radians, grads and degrees. prev_angle sets K to the input unit's size
''' in radians, and UHELtoX divides by the output unit's size.
''' </summary>
Module angle
    Sub prev_angle(ByVal vstupCislo As TextBox, ByRef vystupCislo As TextBox, ByVal vstupTyp As ComboBox, ByVal vystupTyp As ComboBox)
        Select Case vstupTyp.SelectedIndex
            Case 0 ' radian
                UHELtoX(vystupTyp, vstupCislo, vystupCislo, 1.0)
            Case 1 ' grad
                UHELtoX(vystupTyp, vstupCislo, vystupCislo, 0.015707963)
            Case 2 ' stupen
                UHELtoX(vystupTyp, vstupCislo, vystupCislo, 0.017453293)
        End Select
    End Sub
    ''' <summary>
    ''' K is the input unit in radians, so 180 degrees to radians gives 180 * 0.017453293 =
    ''' 3.14159274. An output index that is not listed leaves the text box unchanged.
    ''' </summary>
    Sub UHELtoX(ByVal vystupTyp As ComboBox, ByVal vstupCislo As TextBox, ByRef vystupCislo As TextBox, ByVal K As Double)
        Select Case vystupTyp.SelectedIndex
            Case 0 ' radian
                vystupCislo.Text = CDbl(vstupCislo.Text) * K
            Case 1 ' grad
                vystupCislo.Text = CDbl(vstupCislo.Text) * 1 / 0.015707963 * K
            Case 2 ' stupen
                vystupCislo.Text = CDbl(vstupCislo.Text) * 1 / 0.017453293 * K
        End Select
    End Sub
End Module
