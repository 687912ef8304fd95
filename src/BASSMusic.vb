''' <summary>
''' MOD flags for BASS_MusicLoad
''' </summary>
<Flags()> _
Public Enum BASSMusic As Integer
    ''' <summary>
    ''' All defaults
    ''' </summary>
    BASS_DEFAULT = 0
    ''' <summary>
    ''' Normal ramping
    ''' </summary>
    BASS_MUSIC_RAMP = 1
    ''' <summary>
    ''' Sensitive ramping
    ''' </summary>
    BASS_MUSIC_RAMPS = 2
    ''' <summary>
    ''' Loop
    ''' </summary>
    BASS_MUSIC_LOOP = 4

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    'module format settings
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''' <summary>
    ''' Load original module as FT2
    ''' </summary>
    BASS_MUSIC_FT2MOD = 16
    ''' <summary>
    ''' Load original module as PT1
    ''' </summary>
    BASS_MUSIC_PT1MOD = 32
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    BASS_MUSIC_POSRESET = 256
    ''' <summary>
    ''' Surround sound
    ''' </summary>
    BASS_MUSIC_SURROUND = 512
    ''' <summary>
    ''' Surround sound (mode 2)
    ''' </summary>
    BASS_MUSIC_SURROUND2 = 1024
    BASS_MUSIC_STOPBACK = 2048
    BASS_MUSIC_CALCLE = 8192
    ''' <summary>
    ''' No interpolation - should reduce cpu a bit
    ''' </summary>
    BASS_MUSIC_NONINTER = 16384

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    'BASSMOD flags
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''' <summary>
    ''' Don't load sample data
    ''' </summary>
    BASS_MUSIC_NOSAMPLE = 1048576

    ''' <summary>
    ''' Unicode filename
    ''' </summary>
    BASS_UNICODE = &H80000000
End Enum
