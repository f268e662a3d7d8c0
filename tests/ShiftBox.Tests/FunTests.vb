''' <summary>
''' Checks the byte and bit helpers in FUN. Two- and three-byte values are assembled low byte first,
''' and negative integers split as 16-bit two's complement (−40 gives &amp;HD8 low and &amp;HFF
''' high). Single bits are read, set or cleared without touching the others.
''' </summary>
Public Class FunTests

    <Fact>
    Public Sub BytesAreLowFirst()
        Assert.Equal(&H1234, FUN.Byte2ToInteger(&H34, &H12))
        Assert.Equal(&H123456, FUN.Byte3ToInteger(&H56, &H34, &H12))
        Assert.Equal(CByte(&H34), FUN.IntegerToByteL(&H1234))
        Assert.Equal(CByte(&H12), FUN.IntegerToByteH(&H1234))
        Assert.Equal(CByte(&HD8), FUN.IntegerToByteL(-40))
        Assert.Equal(CByte(&HFF), FUN.IntegerToByteH(-40))
    End Sub

    <Fact>
    Public Sub BitsAreReadAndChangedOneAtATime()
        Assert.True(FUN.StatusBit3(&H8))
        Assert.False(FUN.StatusBit3(&HF7))
        Assert.True(FUN.StatusBit7(&H80))
        Assert.Equal(&H21, FUN.TransferBit5(&H1, True))
        Assert.Equal(&HDF, FUN.TransferBit5(&HFF, False))
        Assert.Equal(&H1, FUN.TransferBit0(&H1, True))
    End Sub

End Class
