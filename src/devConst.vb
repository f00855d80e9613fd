''' <summary>
''' Holds fixed device values: output signal kinds, register numbers, an output limit and part name
''' strings.
''' </summary>
Public Class devConst
    Public Enum eOTYPE
        PECL
        LVDS
        CMOS
    End Enum

    Public Const LASTREG As Byte = 33
    Public Const HIDDENREG As Byte = 32
    Public Const ROLLREG As Byte = 7
    Public Const ULOKCODE As Byte = 73
    Public Const LASTOUTPUT As Byte = 2

    ''' <summary>
    ''' Unlike the constants, this is not Shared, so reading it needs a devConst instance; index 4
    ''' is "(unknown)".
    ''' </summary>
    Public ReadOnly PARTID() As String = {"ELLALOR-1", "ELLALOR-2", "ELLALOR-3", "ELLALOR-4", "(unknown)"}
End Class
