''' <summary>
''' Converts a volume between nine units chosen by two combo boxes that share the same index order.
''' The input index picks K, the number of cubic centimetres in one input unit, and OBJEMtoX turns
''' value*K into the output unit. Indices outside 0-8 leave the output unchanged.
''' </summary>
Module volume '''' This module contains code for conversions of volume units

    Public Sub prev_volume(ByVal vstupCislo As TextBox, ByRef vystupCislo As TextBox, ByVal vstupTyp As ComboBox, ByVal vystupTyp As ComboBox)
        ' Base unit is cm3 (cubic centimeter)
        Select Case vstupTyp.SelectedIndex

            Case 0  '' cm3
                OBJEMtoX(vystupTyp, vstupCislo, vystupCislo, 1)

            Case 1 '' dm3
                OBJEMtoX(vystupTyp, vstupCislo, vystupCislo, 1000)

            Case 2 '' hl
                OBJEMtoX(vystupTyp, vstupCislo, vystupCislo, 100000)

            Case 3 '' m3
                OBJEMtoX(vystupTyp, vstupCislo, vystupCislo, 1000000)

            Case 4 '' pint (USA)
                OBJEMtoX(vystupTyp, vstupCislo, vystupCislo, 473.176473)

            Case 5 '' pint (UK)
                OBJEMtoX(vystupTyp, vstupCislo, vystupCislo, 568.26125)

            Case 6 '' gallon (USA)
                OBJEMtoX(vystupTyp, vstupCislo, vystupCislo, 3785.411784)

            Case 7 '' gallon (UK)
                OBJEMtoX(vystupTyp, vstupCislo, vystupCislo, 4546.09)

            Case 8 '' bll
                OBJEMtoX(vystupTyp, vstupCislo, vystupCislo, 158987.294928)

        End Select

    End Sub

    ''' <summary>
    ''' Divides value*K by the output unit's size in cm3, e.g. 2 dm3 to US pints: 2 * 1000 /
    ''' 473.176473 ≈ 4.227. Non-numeric input text makes CDbl throw.
    ''' </summary>
    Public Sub OBJEMtoX(ByVal vystupTyp As ComboBox, ByVal vstupCislo As TextBox, ByRef vystupCislo As TextBox, ByVal K As Double) '' function converts value from cm3 to output unit

        Select Case vystupTyp.SelectedIndex
            Case 0
                vystupCislo.Text = CStr(CDbl(vstupCislo.Text) * K)
            Case 1
                vystupCislo.Text = CStr(CDbl(vstupCislo.Text) * (0.001) * K)
            Case 2
                ' A hectolitre is 100000 cm3, hence the 0.00001 factor.
                vystupCislo.Text = CStr(CDbl(vstupCislo.Text) * (0.00001) * K)
            Case 3
                vystupCislo.Text = CStr(CDbl(vstupCislo.Text) * (0.000001) * K)
            Case 4
                ' Non-metric units divide by the same cm3 sizes that prev_volume uses as K.
                vystupCislo.Text = CStr(CDbl(vstupCislo.Text) * 1 / 473.176473 * K)
            Case 5
                vystupCislo.Text = CStr(CDbl(vstupCislo.Text) * 1 / 568.26125 * K)
            Case 6
                vystupCislo.Text = CStr(CDbl(vstupCislo.Text) * 1 / 3785.411784 * K)
            Case 7
                vystupCislo.Text = CStr(CDbl(vstupCislo.Text) * 1 / 4546.09 * K)
            Case 8
                vystupCislo.Text = CStr(CDbl(vstupCislo.Text) * 1 / 158987.294928 * K)
        End Select

    End Sub

End Module
