''' <summary>
''' Checks how the flag enums combine: their integer values, their names, and whether their bits
''' overlap. It also checks that a sync callback passed as a native function pointer gets its four
''' arguments in order.
''' </summary>
Public Class FlagsTests
    <Fact>
    Public Sub InitFlagsCombineAndNameTheirParts()
        Dim flags = BASSInit.BASS_DEVICE_8BITS Or BASSInit.BASS_DEVICE_MONO Or BASSInit.BASS_DEVICE_NOSYNC
        Assert.Equal(19, CInt(flags))
        Assert.Equal("BASS_DEVICE_8BITS, BASS_DEVICE_MONO, BASS_DEVICE_NOSYNC", flags.ToString())
    End Sub

    <Fact>
    Public Sub MusicFlagsAreSingleBitsThatNeverOverlap()
        Dim seen = 0
        For Each flag As BASSMusic In [Enum].GetValues(GetType(BASSMusic))
            If flag = BASSMusic.BASS_DEFAULT Then Continue For
            ' Masking to 32 bits as a Long keeps the top-bit flag (&H80000000) positive. bits And
            ' (bits - 1) is then zero only for a single set bit.
            Dim bits = CLng(flag) And &HFFFFFFFFL
            Assert.Equal(0L, bits And (bits - 1))
            ' Each flag must share no bit with the flags already seen.
            Assert.Equal(0, seen And flag)
            seen = seen Or flag
        Next
        Assert.Equal(1536, CInt(BASSMusic.BASS_MUSIC_SURROUND Or BASSMusic.BASS_MUSIC_SURROUND2))
        Assert.Equal(&H80000000, CInt(BASSMusic.BASS_UNICODE))
    End Sub

    <Fact>
    Public Sub SyncTypesArePlainValuesWithOnetimeOnTop()
        ' Sync types are counted values, not bits, so two of them Or'ed together can equal a
        ' third.
        Assert.Equal(BASSSync.BASS_SYNC_MUSICFX, BASSSync.BASS_SYNC_MUSICINST Or BASSSync.BASS_SYNC_END)
        Dim sync = BASSSync.BASS_SYNC_END Or BASSSync.BASS_SYNC_ONETIME
        Assert.Equal(&H80000002, CInt(sync))
    End Sub

    <Fact>
    Public Sub SyncProcCalledThroughItsPointerGetsArgumentsInOrder()
        Dim got As Integer() = Nothing
        Dim proc As New SYNCPROC(Sub(handle, channel, data, user) got = {handle, channel, data, user})
        Dim pointer = Marshal.GetFunctionPointerForDelegate(proc)
        Marshal.GetDelegateForFunctionPointer(Of SYNCPROC)(pointer)(1, 2, 3, 4)
        ' Keeps the delegate from being collected while its native pointer is still in use.
        GC.KeepAlive(proc)
        Assert.Equal({1, 2, 3, 4}, got)
    End Sub
End Class
