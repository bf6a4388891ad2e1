Module Mod_ComProtocol

    ''' <summary>
    ''' Fills SyncJZAddr with the register of each IndataConfigSync entry, the inverse of
    ''' ReadSyncJZ: 0-1 at 1204, 2-16 at 1503, 17 at 1519, 18-35 at 2033, 36-37 at 2031, 38 at 2053.
    ''' </summary>
    Public Sub InitSyncJZAddr()
        '同步机组地址初始化
        Dim i As Integer
        For i = 0 To 1
            SyncJZAddr(i) = 1204 + i
        Next
        For i = 2 To 16
            SyncJZAddr(i) = 1503 + i - 2
        Next
        SyncJZAddr(17) = 1519
        For i = 18 To 35
            SyncJZAddr(i) = 2033 + i - 18
        Next
        SyncJZAddr(36) = 2031
        SyncJZAddr(37) = 2032
        SyncJZAddr(38) = 2053
    End Sub

End Module
