Imports System.Windows.Controls

''' <summary>
''' The WPF media element that ElementHost1 hosts. Its loaded and unloaded behaviours are Manual, so
''' nothing plays by itself: Form1 drives it through Source, Play, Pause, Stop, Position and SpeedRatio.
''' </summary>
Public Class Player
    Inherits MediaElement

    Public Sub New()
        LoadedBehavior = MediaState.Manual
        UnloadedBehavior = MediaState.Manual
    End Sub

End Class
