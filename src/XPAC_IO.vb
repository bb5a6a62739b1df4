Namespace XPAC_IO
    ''' <summary>
    ''' The card's driver library, i8172W.dll, as Form1 calls it. The calls that write and ReadAI
    ''' return the library's error code (0 for success); a failed group read returns 0.
    ''' </summary>
    Public Class i8172W
        Public Declare Function Initial Lib "i8172W.dll" (ByVal slot As Integer) As Integer
        Public Declare Function WriteDOGroup Lib "i8172W.dll" (ByVal slot As Integer, ByVal port As Integer, ByVal group As Integer, ByVal data As UInt32) As Integer
        Public Declare Function ReadDIGroup Lib "i8172W.dll" (ByVal slot As Integer, ByVal port As Integer, ByVal group As Integer) As UInt32
        Public Declare Function WriteAOFloat Lib "i8172W.dll" (ByVal slot As Integer, ByVal port As Integer, ByVal group As Integer, ByVal bitMode As _i8172W.BitMode, ByVal ch As Short, ByVal type As _i8172W.FR2024_Type, ByVal value As Single, ByVal bUpDownMode As Boolean) As Integer
        Public Declare Function ReadAI Lib "i8172W.dll" (ByVal slot As Integer, ByVal port As Integer, ByVal group As Integer, ByVal bitMode As _i8172W.BitMode, ByVal type As _i8172W.FR2017_Type, ByVal ch As Short, ByRef value As Single) As Integer
        Public Declare Function ReadDIGroupInDIO Lib "i8172W.dll" (ByVal slot As Integer, ByVal port As Integer, ByVal group As Integer) As UInt32
        Public Declare Function WriteDOGroupInDIO Lib "i8172W.dll" (ByVal slot As Integer, ByVal port As Integer, ByVal group As Integer, ByVal data As UInt32) As Integer
    End Class

    ''' <summary>The library's enums, as int: resolution of an analog call and the range of each module.</summary>
    Public Class _i8172W
        Public Enum BitMode
            Bit_12 = 12
        End Enum

        ' FR-2024: analog out module.
        Public Enum FR2024_Type
            minus10_10V = 0
        End Enum

        ' FR-2017: analog in module.
        Public Enum FR2017_Type
            minus10_10V = 0
        End Enum
    End Class
End Namespace
