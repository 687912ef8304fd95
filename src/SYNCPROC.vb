''' <summary>
''' User callback function
''' </summary>
''' <param name="handle"></param>
''' <param name="channel"></param>
''' <param name="data"></param>
''' <param name="user"></param>
Public Delegate Sub SYNCPROC(ByVal handle As Integer, ByVal channel As Integer, ByVal data As Integer, ByVal user As Integer)
