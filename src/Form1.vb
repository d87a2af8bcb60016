Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports System.Threading
Imports System.Media
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports Microsoft.WindowsAPICodePack.Dialogs
Imports Microsoft.WindowsAPICodePack.Shell
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports System.Windows.Forms.Integration

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose, never from the finalizer. The
            ' components field stays Nothing when the designer added none, hence the check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This sits in Finally so the base form still frees its window handle and child
            ' controls when disposing the designer components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This field has no WithEvents, so no Handles clause can bind to its events. Any handler must
    ''' be attached with AddHandler.
    ''' </summary>
    Friend Player1 As GarveTra.Player
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents SongFileType As System.Windows.Forms.Label
    Friend WithEvents SongLocaction As System.Windows.Forms.Label
    Friend WithEvents SongDuration As System.Windows.Forms.Label
    Friend WithEvents SongName As System.Windows.Forms.Label
    Friend WithEvents SongThumb As System.Windows.Forms.PictureBox
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ReflectionLabel1 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents ReflectionImage1 As DevComponents.DotNetBar.Controls.ReflectionImage
    Friend WithEvents StartUpPic As System.Windows.Forms.PictureBox
    Friend WithEvents PanelMP3File As System.Windows.Forms.Panel
    Friend WithEvents LabelSongArtistMP3 As System.Windows.Forms.Label
    Friend WithEvents LabelSongNameMP3 As System.Windows.Forms.Label
    Friend WithEvents PictureSongAlbumMP3 As System.Windows.Forms.PictureBox
    Friend WithEvents Animator1 As AnimatorNS.Animator
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents OpenPanel As System.Windows.Forms.Panel
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Animator2 As AnimatorNS.Animator

    ''' <summary>
    ''' Thumbnail toolbar buttons appear only on Windows 7 and later, and the taskbar allows at most
    ''' seven per window.
    ''' </summary>
    Public Btn1 As ThumbnailToolBarButton
    Public Btn2 As ThumbnailToolBarButton
    Public Btn3 As ThumbnailToolBarButton

    Private dwmMargins As Dwm.MARGINS

    Private _marginOk As Boolean

    Private _aeroEnabled As Boolean

    Public Playing As Boolean
    Public IsFullscreen As Boolean
    ''' <summary>
    ''' Declared without a type, these fields are Object, which compiles only under Option Strict
    ''' Off. Every use of them is late bound.
    ''' </summary>
    Public capt
    Public a
    Public b
    Public ConvertLocation As String

    ''' <summary>
    ''' Returns an HRESULT: zero on success, negative on failure, such as when desktop composition
    ''' is off. The margins go by reference because the native function takes a pointer to the
    ''' structure. Margins of -1 on every side spread the glass over the whole client area.
    ''' </summary>
    <DllImport("dwmapi.dll")> Public Shared Function DwmExtendFrameIntoClientArea(ByVal hWnd As IntPtr, ByRef pMarinset As MARGINS) _
         As Int32
    End Function

End Class
