''' <summary>
''' Converts between linear values and decibels on 20·log10 amplitude and 10·log10 power scales, and
''' adds two decibel levels as powers.
''' </summary>
Public Module plotting
    Public Function dB20(ByVal value As Double) As Double
        If value = 0 Then
            Return -200
        Else
            Return 20 * Math.Log10(value)
        End If
    End Function
    Public Function dB10(ByVal value As Double) As Double
        dB10 = 10 * Math.Log10(value)
    End Function

    Public Function aLog10(ByVal value As Double) As Double
        aLog10 = 10 ^ (value / 10)
    End Function

    Public Function aLog20(ByVal value As Double) As Double
        aLog20 = 10 ^ (value / 20)
    End Function

    Public Function sumPowDB(ByVal dB1 As Double, ByVal dB2 As Double) As Double
        ' Example: 3 dB plus 3 dB gives dB10(1.995 + 1.995), about 6.01 dB.
        sumPowDB = dB10(aLog10(dB1) + aLog10(dB2))

    End Function
End Module
