''' <summary>
''' Decimal constants for SI prefixes, the Boltzmann constant and two pi, shared program-wide.
''' </summary>
Module Constants
    Public Const PICO As Decimal = 0.000000000001
    Public Const NANO As Decimal = 0.000000001
    Public Const MICRO As Decimal = 0.000001
    Public Const MILLI As Decimal = 0.001
    Public Const KILO As Decimal = 1000
    ''' <summary>
    ''' Built from KILO, so MEGA is 1,000,000 and GIGA 1,000,000,000.
    ''' </summary>
    Public Const MEGA As Decimal = KILO * KILO
    Public Const GIGA As Decimal = MEGA * KILO

    Public Const BOLTZ As Decimal = 0.0000000000000000000000138065 ' Boltzmann Constant
    Public Const TWOPI As Decimal = 2 * System.Math.PI
End Module
