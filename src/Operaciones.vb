Namespace Operations
    ''' <summary>
    ''' The arithmetic behind Form1's four buttons.
    ''' </summary>
    Public Class Operaciones
        ''' <summary>
        ''' Double addition, so 8 and 2 give 10; a sum beyond Double's range becomes Infinity rather
        ''' than an error.
        ''' </summary>
        Public Function suma(numero1 As Double, numero2 As Double) As Double
            Return numero1 + numero2
        End Function

        ''' <summary>
        ''' Order matters: 8 and 2 give 6, but 2 and 8 give -6.
        ''' </summary>
        Public Function resta(numero1 As Double, numero2 As Double) As Double
            Return numero1 - numero2
        End Function

        Public Function multiplicacion(numero1 As Double, numero2 As Double) As Double
            Return numero1 * numero2
        End Function

        ''' <summary>
        ''' Double division, so 8 and 2 give 4; a zero divisor gives Infinity, or NaN when both are
        ''' zero, instead of an exception.
        ''' </summary>
        Public Function division(numero1 As Double, numero2 As Double) As Double
            Return numero1 / numero2
        End Function
    End Class
End Namespace
