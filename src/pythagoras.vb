Module pythagoras '''' This modules contains pythagoras code

    ''' <summary>
    ''' Returns sqrt(a² + b²). For example, legs 3 and 4 give 5.
    ''' </summary>
    Function pythPrepona(ByVal odv1 As Double, ByVal odv2 As Double) As Double '' Function to calculate hypotenuse
        Return System.Math.Sqrt(System.Math.Pow(odv1, 2) + System.Math.Pow(odv2, 2))
    End Function

    ''' <summary>
    ''' Returns sqrt(c² - a²). For example, 5 and 3 give 4. When odv &gt; prep, Math.Sqrt returns
    ''' NaN.
    ''' </summary>
    Function pythOdvesna(ByVal prep As Double, ByVal odv As Double) As Double '' function to calculate ordinates
        Return System.Math.Sqrt(System.Math.Pow(prep, 2) - System.Math.Pow(odv, 2))
    End Function

End Module
