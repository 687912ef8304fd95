''' <summary>
''' BASS_Init flags
''' </summary>
<Flags()> _
Public Enum BASSInit As Integer
    ''' <summary>
    ''' Default
    ''' </summary>
    BASS_DEVICE_DEFAULT = 0
    ''' <summary>
    ''' Limit output to 8 bit
    ''' </summary>
    BASS_DEVICE_8BITS = 1
    ''' <summary>
    ''' Mono (instead of stereo)
    ''' </summary>
    BASS_DEVICE_MONO = 2
    ''' <summary>
    ''' No Sync
    ''' </summary>
    BASS_DEVICE_NOSYNC = 16
End Enum
