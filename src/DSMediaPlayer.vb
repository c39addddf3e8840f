#Region "Enums and Structures"

Public Enum SeekType
    ByFrames
    BySeconds
End Enum

Public Enum ProductName
    DSMediaPlayer
    MyScreenRecorderPro
    MyScreenRecorder
    SecurityMonitorPro
End Enum

''' <summary>
''' An unassigned PlayerState variable holds None, since the first member is zero.
''' </summary>
Public Enum PlayerState
    None
    Playing
    Paused
    Stopped
End Enum

Public Enum FileMediaType
    AudioVideo
    VideoOnly
    AudioOnly
    Image
End Enum

Public Enum ImagePixelFormat
    RGB24
    RGB32
End Enum

''' <summary>
''' Members count from zero, so an unassigned Renderer means Evr, not DefaultRenderer.
''' </summary>
Public Enum Renderer
    Evr
    Vmr9
    DefaultRenderer
End Enum

#End Region
