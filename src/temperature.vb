''' <summary>
''' Converts a temperature among Kelvin, Celsius and Fahrenheit. The input combo index picks one
''' routine per source scale, and the output index picks the formula inside it. Same-scale choices
''' copy the text unchanged.
''' </summary>
Module temperature
    Public Sub prev_temperature(ByVal vstupCislo As System.Windows.Forms.TextBox, ByRef vystupCislo As System.Windows.Forms.TextBox, ByVal vstupTyp As System.Windows.Forms.ComboBox, ByVal vystupTyp As System.Windows.Forms.ComboBox)
        Select Case vstupTyp.SelectedIndex
            Case 0 : KELVINtoX(vystupTyp, vstupCislo, vystupCislo) 'KELVIN
            Case 1 : CELSIUStoX(vystupTyp, vstupCislo, vystupCislo) 'CELSIUS
            Case 2 : FAHRtoX(vystupTyp, vstupCislo, vystupCislo) 'FAHR.
        End Select
    End Sub
    Public Sub KELVINtoX(ByVal vystupTyp As System.Windows.Forms.ComboBox, ByVal vstupCislo As System.Windows.Forms.TextBox, ByRef vystupCislo As System.Windows.Forms.TextBox)
        Select Case vystupTyp.SelectedIndex
            Case 0 : vystupCislo.Text = vstupCislo.Text
            ' For example, 300 K gives 26.85 °C.
            Case 1 : vystupCislo.Text = vstupCislo.Text - 273.15
            ' The value is scaled by 9/5 and then 459.67, the Fahrenheit reading of 0 K, is
            ' subtracted. So 273.15 K gives 32.
            Case 2 : vystupCislo.Text = vstupCislo.Text * 9 / 5 - 459.67
        End Select
    End Sub
    Public Sub CELSIUStoX(ByVal vystupTyp As System.Windows.Forms.ComboBox, ByVal vstupCislo As System.Windows.Forms.TextBox, ByRef vystupCislo As System.Windows.Forms.TextBox)
        Select Case vystupTyp.SelectedIndex
            ' + between the text and a Double adds rather than concatenates, because the text is
            ' converted to a number. So 25 gives 298.15.
            Case 0 : vystupCislo.Text = vstupCislo.Text + 273.15
            Case 1 : vystupCislo.Text = vstupCislo.Text
            Case 2 : vystupCislo.Text = vstupCislo.Text * 9 / 5 + 32
        End Select
    End Sub
    Public Sub FAHRtoX(ByVal vystupTyp As System.Windows.Forms.ComboBox, ByVal vstupCislo As System.Windows.Forms.TextBox, ByRef vystupCislo As System.Windows.Forms.TextBox)
        Select Case vystupTyp.SelectedIndex
            ' This reverses the Kelvin formula. 32 °F gives (32 + 459.67) * 5 / 9 = 273.15.
            Case 0 : vystupCislo.Text = (vstupCislo.Text + 459.67) * 5 / 9
            Case 1 : vystupCislo.Text = (vstupCislo.Text - 32) * 5 / 9
            Case 2 : vystupCislo.Text = vstupCislo.Text
        End Select
    End Sub

End Module
