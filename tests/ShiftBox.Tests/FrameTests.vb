''' <summary>The frame rules: 222, 218, length, instruction, payload, checksum.</summary>
Public Class FrameTests

    <Fact>
    Public Sub TransmittersWriteLengthAndChecksum()
        ' The payload comes from column 3 of Def.ArrGear, rows 0 and 1. The length counts the
        ' instruction, payload and checksum bytes. The checksum makes length through checksum sum
        ' to 0 modulo 256: 4 + 201 + 3 + 100 = 308, 308 mod 256 = 52, and 256 − 52 = 204.
        Def.ArrGear(0, 3) = 3
        Def.ArrGear(1, 3) = 100
        COM.SciTransmit(201, 3, Def.ArrGear, 3)
        Assert.Equal(New Byte() {222, 218, 4, 201, 3, 100, 204}, COM.TrmArr1.Take(7))

        COM.TrmArr1(2) = 3
        COM.TrmArr1(3) = 17
        COM.TrmArr1(4) = 250
        COM.SciTransmit2(COM.TrmArr1)
        Assert.Equal(New Byte() {222, 218, 3, 17, 250, 242}, COM.TrmArr1.Take(6))

        ' SciTransmit3 turns a TrmCntInstr of 2 into one payload byte taken from Def.ArrSend(0),
        ' and a TrmCntInstr of 1 into none. In the second case 2 + 254 = 256, which gives checksum
        ' 0.
        COM.TrmCntInstr = 2
        COM.TrmNumInstr = 18
        Def.ArrSend(0) = 60
        COM.SciTransmit3(COM.TrmArr1)
        Assert.Equal(New Byte() {222, 218, 3, 18, 60, 175}, COM.TrmArr1.Take(6))

        COM.TrmCntInstr = 1
        COM.TrmNumInstr = 254
        COM.SciTransmit3(COM.TrmArr1)
        Assert.Equal(New Byte() {222, 218, 2, 254, 0}, COM.TrmArr1.Take(5))
    End Sub

    <Fact>
    Public Sub ReceiverKeepsGoodFramesInFreeSlotsAndDropsBadOnes()
        ' A 0 in row 0 marks a receive slot as free.
        For slot As Integer = 0 To 2
            COM.RcvArr(0, slot) = 0
        Next
        COM.PrcsInstr = False
        Dim good As Integer() = {222, 218, 4, 201, 3, 100, 204}
        Dim bad As Integer() = {222, 218, 4, 201, 3, 100, 205}

        Array.ForEach(good, AddressOf COM.SciReceiver)
        Assert.Equal({1, 3, 201, 3, 100}, Enumerable.Range(0, 5).Select(Function(row) COM.RcvArr(row, 0)))

        ' The frame with the wrong checksum is dropped, so the next good frame takes slot 1, with
        ' length minus one (1) in row 1.
        Array.ForEach(bad, AddressOf COM.SciReceiver)
        Assert.Equal(0, COM.RcvArr(0, 1))
        Array.ForEach({222, 218, 2, 50, 204}, AddressOf COM.SciReceiver)
        Assert.Equal({1, 1, 50}, Enumerable.Range(0, 3).Select(Function(row) COM.RcvArr(row, 1)))
        Assert.Equal(0, COM.RcvArr(0, 2))
    End Sub

End Class
