' Stand-in for Microsoft.WindowsAPICodePack.Taskbar (the Windows API Code Pack), which no package registry
' serves. The taskbar belongs to the Windows shell and is not rebuilt: the manager only keeps the buttons
' that a window adds.
Namespace Microsoft.WindowsAPICodePack.Taskbar

    Public Class ThumbnailToolBarButton
        Public Sub New(icon As Icon, tooltip As String)
            Me.Icon = icon
            Me.Tooltip = tooltip
        End Sub

        Public ReadOnly Property Icon As Icon
        Public ReadOnly Property Tooltip As String

        Public Event Click As EventHandler
    End Class

    Public Class ThumbnailToolBarManager
        Private ReadOnly buttons As New Dictionary(Of IntPtr, List(Of ThumbnailToolBarButton))

        Public Sub AddButtons(windowHandle As IntPtr, ParamArray toolBarButtons As ThumbnailToolBarButton())
            If Not buttons.ContainsKey(windowHandle) Then buttons(windowHandle) = New List(Of ThumbnailToolBarButton)
            buttons(windowHandle).AddRange(toolBarButtons)
        End Sub
    End Class

    Public Class TaskbarManager
        Public Shared ReadOnly Property Instance As New TaskbarManager

        ''' <summary>Thumbnail toolbars came with Windows 7 (Windows NT 6.1).</summary>
        Public Shared ReadOnly Property IsPlatformSupported As Boolean
            Get
                Return Environment.OSVersion.Platform = PlatformID.Win32NT AndAlso
                    Environment.OSVersion.Version >= New Version(6, 1)
            End Get
        End Property

        Public ReadOnly Property ThumbnailToolBars As New ThumbnailToolBarManager
    End Class

End Namespace
