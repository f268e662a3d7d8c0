' Byte and bit helpers that main and COM call as FUN.X or plain X. Bytes are low first.
Module FUN

    ''' <summary>
    ''' Adds the high byte times 256 to the low byte. For example, 52 and 18 give 52 + 4608 = 4660.
    ''' Neither byte is range-checked, so a high byte above 255 keeps adding into higher bits.
    ''' </summary>
    Public Function Byte2ToInteger(ByVal Byte_L As Integer, ByVal Byte_H As Integer) As Integer
        Return Byte_L + Byte_H * 256
    End Function

    ''' <summary>
    ''' Same as the two-byte case, with a third byte worth 65536. For example, 1, 0, 1 gives 65537.
    ''' </summary>
    Public Function Byte3ToInteger(ByVal Byte_L As Integer, ByVal Byte_H As Integer, ByVal Byte_HH As Integer) As Integer
        Return Byte_L + Byte_H * 256 + Byte_HH * 65536
    End Function

    ''' <summary>
    ''' The mask keeps only bits 0 to 7, so CByte always gets 0 to 255 and cannot overflow, even for
    ''' negative values. For example, 4660 gives 52.
    ''' </summary>
    Public Function IntegerToByteL(ByVal Value As Integer) As Byte
        Return CByte(Value And &HFF)
    End Function

    ''' <summary>
    ''' Shifts right by 8 and then masks, so bits above 15 are dropped. For example, 4660 gives 18
    ''' and 65537 gives 0.
    ''' </summary>
    Public Function IntegerToByteH(ByVal Value As Integer) As Byte
        Return CByte((Value >> 8) And &HFF)
    End Function

    ''' <summary>
    ''' Each StatusBitN tests the mask 2^N and returns True if that bit is set. For example, 5 sets
    ''' bits 0 and 2.
    ''' </summary>
    Public Function StatusBit0(ByVal Value As Integer) As Boolean
        Return (Value And 1) <> 0
    End Function

    Public Function StatusBit1(ByVal Value As Integer) As Boolean
        Return (Value And 2) <> 0
    End Function

    Public Function StatusBit2(ByVal Value As Integer) As Boolean
        Return (Value And 4) <> 0
    End Function

    Public Function StatusBit3(ByVal Value As Integer) As Boolean
        Return (Value And 8) <> 0
    End Function

    Public Function StatusBit4(ByVal Value As Integer) As Boolean
        Return (Value And 16) <> 0
    End Function

    Public Function StatusBit5(ByVal Value As Integer) As Boolean
        Return (Value And 32) <> 0
    End Function

    Public Function StatusBit6(ByVal Value As Integer) As Boolean
        Return (Value And 64) <> 0
    End Function

    Public Function StatusBit7(ByVal Value As Integer) As Boolean
        Return (Value And 128) <> 0
    End Function

    ''' <summary>
    ''' Each TransferBitN sets bit N with Or, or clears it with And Not, and leaves the other bits
    ''' as they were. For example, TransferBit0(6, True) gives 7.
    ''' </summary>
    Public Function TransferBit0(ByVal Value As Integer, ByVal Bit As Boolean) As Integer
        If Bit Then Return Value Or 1
        Return Value And Not 1
    End Function

    Public Function TransferBit1(ByVal Value As Integer, ByVal Bit As Boolean) As Integer
        If Bit Then Return Value Or 2
        Return Value And Not 2
    End Function

    Public Function TransferBit2(ByVal Value As Integer, ByVal Bit As Boolean) As Integer
        If Bit Then Return Value Or 4
        Return Value And Not 4
    End Function

    Public Function TransferBit3(ByVal Value As Integer, ByVal Bit As Boolean) As Integer
        If Bit Then Return Value Or 8
        Return Value And Not 8
    End Function

    Public Function TransferBit4(ByVal Value As Integer, ByVal Bit As Boolean) As Integer
        If Bit Then Return Value Or 16
        Return Value And Not 16
    End Function

    Public Function TransferBit5(ByVal Value As Integer, ByVal Bit As Boolean) As Integer
        If Bit Then Return Value Or 32
        Return Value And Not 32
    End Function

    Public Function TransferBit6(ByVal Value As Integer, ByVal Bit As Boolean) As Integer
        If Bit Then Return Value Or 64
        Return Value And Not 64
    End Function

    ''' <summary>
    ''' Clearing bit 7 of 255 gives 127.
    ''' </summary>
    Public Function TransferBit7(ByVal Value As Integer, ByVal Bit As Boolean) As Integer
        If Bit Then Return Value Or 128
        Return Value And Not 128
    End Function
End Module
