Module Module1
#Region "Bit Modules"


    'Set bit (0-7) in byte to 1
    Function SetBit(ByVal InByte As Byte, ByVal Bit As Byte) As Byte
        ' Bit above 7 gives a value over 255, which overflows the Byte result.
        ' Example: SetBit(5, 1) returns 7.
        Return InByte Or Math.Pow(2, Bit)
    End Function

    'Set bit (0-7) in byte to 0
    Function ClearBit(ByVal InByte As Byte, ByVal Bit As Byte) As Byte
        Return InByte And Not Math.Pow(2, Bit)
    End Function

    'Test if bit (0-7) is set to 1 in byte
    Function IsBitSet(ByVal InByte As Byte, ByVal Bit As Byte) As Boolean
        Return (InByte And Math.Pow(2, Bit)) > 0
    End Function


    ''' <summary>
    ''' Flip bit (0-7) in byte
    ''' </summary>
    Function ToggleBit(ByVal InByte As Byte, ByVal Bit As Byte) As Byte
        Return InByte Xor Math.Pow(2, Bit)
    End Function

#End Region


End Module
