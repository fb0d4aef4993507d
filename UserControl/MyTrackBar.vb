''' <summary>
''' Inherits TrackBar and adds no members, so it behaves like its base.
''' </summary>
Public Class MyTrackBar
    Inherits TrackBar
End Class
