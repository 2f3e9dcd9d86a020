''' <summary>
''' Converts an area between metric, land and imperial units, using square millimetres as the base.
''' prev_area picks the input unit's size in mm² as K, and OBSAHtoX divides by the output unit's
''' size and writes the result into the output text box.
''' </summary>
Module area
    ''' <summary>
    ''' The two index tables share one order, so a unit added to one must go at the same index in
    ''' the other. An unknown index writes nothing.
    ''' </summary>
    Sub prev_area(ByVal vstupCislo As TextBox, ByRef vystupCislo As TextBox, ByVal vstupTyp As ComboBox, ByVal vystupTyp As ComboBox)
        Select Case vstupTyp.SelectedIndex
            Case 0 ' mm^2
                OBSAHtoX(vystupTyp, vstupCislo, vystupCislo, 1.0)
            Case 1 ' cm^2
                OBSAHtoX(vystupTyp, vstupCislo, vystupCislo, 100.0)
            Case 2 ' dm^2
                OBSAHtoX(vystupTyp, vstupCislo, vystupCislo, 10000.0)
            Case 3 ' m^2
                OBSAHtoX(vystupTyp, vstupCislo, vystupCislo, 1000000.0)
            Case 4 ' ar
                OBSAHtoX(vystupTyp, vstupCislo, vystupCislo, 100000000.0)
            Case 5 ' hektar
                OBSAHtoX(vystupTyp, vstupCislo, vystupCislo, 10000000000.0)
            Case 6 ' km^2
                OBSAHtoX(vystupTyp, vstupCislo, vystupCislo, 1000000000000.0)
            Case 7 ' feet^2
                ' 0.3048 m is 304.8 mm, and squaring it gives 92903.04 mm².
                OBSAHtoX(vystupTyp, vstupCislo, vystupCislo, 92903.04)
            Case 8 ' yard^2
                OBSAHtoX(vystupTyp, vstupCislo, vystupCislo, 836127.36)
            Case 9 ' mile^2
                OBSAHtoX(vystupTyp, vstupCislo, vystupCislo, 2589988110336.0)
        End Select
    End Sub
    ''' <summary>
    ''' CDbl throws on text that is not a number. The expression is evaluated left to right, so 2 m²
    ''' to hectares is 2 * 1 / 1e10 * 1e6 = 0.0002.
    ''' </summary>
    Sub OBSAHtoX(ByVal vystupTyp As ComboBox, ByVal vstupCislo As TextBox, ByRef vystupCislo As TextBox, ByVal K As Double)
        Select Case vystupTyp.SelectedIndex
            Case 0 ' mm^2
                vystupCislo.Text = CDbl(vstupCislo.Text) * K
            Case 1 ' cm^2
                vystupCislo.Text = CDbl(vstupCislo.Text) * 1 / 100 * K
            Case 2 ' dm^2
                vystupCislo.Text = CDbl(vstupCislo.Text) * 1 / 10000 * K
            Case 3 ' m^2
                vystupCislo.Text = CDbl(vstupCislo.Text) * 1 / 1000000 * K
            Case 4 ' ar
                vystupCislo.Text = CDbl(vstupCislo.Text) * 1 / 100000000 * K
            Case 5 ' hektar
                vystupCislo.Text = CDbl(vstupCislo.Text) * 1 / 10000000000 * K
            Case 6 ' km^2
                vystupCislo.Text = CDbl(vstupCislo.Text) * 1 / 1000000000000 * K
            Case 7 ' feet^2
                vystupCislo.Text = CDbl(vstupCislo.Text) * 1 / 92903.04 * K
            Case 8 ' yard^2
                vystupCislo.Text = CDbl(vstupCislo.Text) * 1 / 836127.36 * K
            Case 9 ' mile^2
                vystupCislo.Text = CDbl(vstupCislo.Text) * 1 / 2589988110336.0 * K
        End Select
    End Sub
End Module
