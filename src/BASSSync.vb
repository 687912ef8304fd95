''' <summary>
''' Syncs
''' </summary>
Public Enum BASSSync As Integer
    ''' <summary>
    ''' Sync at position
    ''' </summary>
    BASS_SYNC_POS = 0
    ''' <summary>
    ''' Sync when an instrument is played
    ''' </summary>
    BASS_SYNC_MUSICINST = 1
    ''' <summary>
    ''' Sync at end of song
    ''' </summary>
    BASS_SYNC_END = 2
    ''' <summary>
    ''' Sync when effect (XX..) is triggered
    ''' </summary>
    BASS_SYNC_MUSICFX = 3
    ''' <summary>
    ''' Single time only
    ''' </summary>
    BASS_SYNC_ONETIME = &H80000000
End Enum
