''' <summary>
''' Prints combined flag values with their names and integer forms, then turns a sync callback into
''' a native function pointer and calls it back.
''' </summary>
Module Program
    Sub Main()
        Dim init = BASSInit.BASS_DEVICE_8BITS Or BASSInit.BASS_DEVICE_MONO
        Console.WriteLine($"init: {init} = {CInt(init)}")
        Dim load = BASSMusic.BASS_MUSIC_RAMP Or BASSMusic.BASS_MUSIC_LOOP Or BASSMusic.BASS_MUSIC_SURROUND
        Console.WriteLine($"load: {load} = {CInt(load)}")
        Dim sync = BASSSync.BASS_SYNC_END Or BASSSync.BASS_SYNC_ONETIME
        ' And Not strips the one-time bit, so the sync type prints by itself next to the full
        ' hexadecimal value.
        Console.WriteLine($"sync: {sync And Not BASSSync.BASS_SYNC_ONETIME}, {BASSSync.BASS_SYNC_ONETIME} = &H{CInt(sync):X8}")

        Dim proc As New SYNCPROC(Sub(handle, channel, data, user) Console.WriteLine(
            $"callback: handle={handle} channel={channel} data={data} user={user}"))
        Dim pointer = Marshal.GetFunctionPointerForDelegate(proc)
        Marshal.GetDelegateForFunctionPointer(Of SYNCPROC)(pointer)(1, 2, 3, 4)
        ' Keeps the delegate alive until after the call through its pointer.
        GC.KeepAlive(proc)
    End Sub
End Module
