''' <summary>
''' Holds the shared gear table, the send buffer and scratch values used by the serial code.
''' SetArrGear writes each ArrGear column's own index into row 0 of that column, for all 22 columns.
''' SciTransmit then sends that index as the first payload byte.
''' </summary>
Module Def
    Public ArrGear(32, 21) As Byte
    Public ArrText() As String
    ''' <summary>
    ''' SciTransmit3 copies its payload from this buffer, starting at index 0.
    ''' </summary>
    Public ArrSend(255) As Byte
    Public StpPntr As Integer = 20
    Public SizeArr As Integer = 32
    Public GearUp As Integer
    Public GearDw As Integer
    Public Txt As String
    Public Txt2 As String
    Public Data As Integer = 0
    Public Data2 As Integer = 0
    Public Data3 As Integer = 0
    Public Byte_L As Integer = 0
    Public Byte_H As Integer = 0
    Public Byte_HH As Integer = 0
    Public Bit As Boolean = False
    Public Cnt As Integer = 0
    Public Message As Integer = 0
    Public Sub SetArrGear()
        ArrGear(0, 0) = 0
        ArrGear(0, 1) = 1
        ArrGear(0, 2) = 2
        ArrGear(0, 3) = 3
        ArrGear(0, 4) = 4
        ArrGear(0, 5) = 5
        ArrGear(0, 6) = 6
        ArrGear(0, 7) = 7
        ArrGear(0, 8) = 8
        ArrGear(0, 9) = 9
        ArrGear(0, 10) = 10
        ArrGear(0, 11) = 11
        ArrGear(0, 12) = 12
        ArrGear(0, 13) = 13
        ArrGear(0, 14) = 14
        ArrGear(0, 15) = 15
        ArrGear(0, 16) = 16
        ArrGear(0, 17) = 17
        ArrGear(0, 18) = 18
        ArrGear(0, 19) = 19
        ArrGear(0, 20) = 20
        ArrGear(0, 21) = 21

    End Sub

End Module
