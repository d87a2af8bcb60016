' A media player window plays local files or web addresses through Player1, using its MediaOpened,
' MediaEnded, MediaFailed and Drop events. Every way of opening media (file dialog, typed address,
' a drop on the form or on the player) goes through PlayMedia. When media opens,
' Player1_MediaOpened fills the audio view and, for local files, calls ReadFileInformation for the
' tags and records ConvertLocation for the ffmpeg converter. The Playing flag is shared by the
' play/pause, stop and end handlers. A timer polls position and buffering, and mouse handlers move
' and resize the window and switch fullscreen.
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
        ' Try/Finally makes the base Dispose run even if disposing the component container throws.
        Try
            ' Components are released only on an explicit Dispose (disposing True), not from
            ' finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Player1 is declared without WithEvents, so Form1_Load attaches its handlers with AddHandler.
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
    ''' The three taskbar thumbnail buttons are created in Form1_Shown and stay Nothing where the
    ''' taskbar platform is unsupported.
    ''' </summary>
    Public Btn1 As ThumbnailToolBarButton
    Public Btn2 As ThumbnailToolBarButton
    Public Btn3 As ThumbnailToolBarButton

    ''' <summary>
    ''' Set to -1 on every side in Form1_Load, which extends the glass frame over the whole client
    ''' area.
    ''' </summary>
    Private dwmMargins As Dwm.MARGINS

    ''' <summary>
    ''' True only when DwmExtendFrameIntoClientArea returned 0, its success result.
    ''' </summary>
    Private _marginOk As Boolean

    ''' <summary>
    ''' Filled by DwmIsCompositionEnabled in Form1_Load; stays False on systems older than major
    ''' version 6.
    ''' </summary>
    Private _aeroEnabled As Boolean

    ''' <summary>
    ''' Set by PlayMedia, flipped by the play/pause button and cleared on stop or media end; the
    ''' play/pause toggle relies on it matching the player.
    ''' </summary>
    Public Playing As Boolean
    Public IsFullscreen As Boolean
    ''' <summary>
    ''' capt and the two offsets have no declared type, so they are Object; capt is True only
    ''' between a mouse press and release on the drag area.
    ''' </summary>
    Public capt
    Public dragOffsetX
    Public dragOffsetY
    ''' <summary>
    ''' Local path of the last opened file; only file sources overwrite it, so playing a web address
    ''' leaves the previous file for the converter.
    ''' </summary>
    Public ConvertLocation As String

    ''' <summary>
    ''' Returns an HRESULT; Form1_Load treats 0 as success.
    ''' </summary>
    <DllImport("dwmapi.dll")> Public Shared Function DwmExtendFrameIntoClientArea(ByVal hWnd As IntPtr, ByRef pMarinset As MARGINS) _
         As Int32
    End Function

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        AddHandler Player1.MediaOpened, AddressOf Player1_MediaOpened
        AddHandler Player1.MediaEnded, AddressOf Player1_MediaEnded
        AddHandler Player1.MediaFailed, AddressOf Player1_MediaFailed
        Player1.AllowDrop = True
        AddHandler Player1.Drop, AddressOf Player1_Drop
        ' The DWM functions exist only on NT version 6 and later, so older systems skip both
        ' calls.
        If Environment.OSVersion.Platform = PlatformID.Win32NT AndAlso Environment.OSVersion.Version.Major >= 6 Then
            DwmIsCompositionEnabled(_aeroEnabled)
            If _aeroEnabled Then
                dwmMargins = New MARGINS With {.cxLeftWidth = -1, .cxRightWidth = -1, .cyTopHeight = -1, .cyBottomHeight = -1}
                _marginOk = DwmExtendFrameIntoClientArea(Handle, dwmMargins) = 0
            End If
        End If
    End Sub

    ''' <summary>Plays a file's path or a web address from its start.</summary>
    Private Sub PlayMedia(ByVal location As String)
        Dim source As Uri = Nothing
        ' An absolute Uri accepts both a drive path such as C:\music\a.mp3 (as a file URI) and an
        ' http address; relative or malformed text shows the error instead.
        If Not Uri.TryCreate(location, UriKind.Absolute, source) Then
            ShowMediaError()
            Return
        End If
        Player1.Source = source
        Player1.Play()
        ' Playing becomes True before the media has opened; a later failure arrives through
        ' Player1_MediaFailed.
        Playing = True
    End Sub

    ''' <summary>
    ''' Shared by PlayMedia and Player1_MediaFailed; Player1_MediaOpened hides ErrorLabel again.
    ''' </summary>
    Private Sub ShowMediaError()
        ErrorLabel.Show()
        SystemSounds.Hand.Play()
    End Sub

    Private Sub GlassButton5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GlassButton5.Click
        ' Toggles the panel holding the file (Button6) and web address (Button7) choices; both
        ' hide it before opening.
        OpenPanel.Visible = Not OpenPanel.Visible
    End Sub

    Private Sub Button6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button6.Click
        OpenPanel.Hide()
        Using dialog As New OpenFileDialog With {.Title = "Open File",
            .Filter = "Media files|*.mp3;*.wav;*.wma;*.m4a;*.aac;*.flac;*.ogg;*.mp4;*.m4v;*.wmv;*.avi;*.mkv;*.mov;*.mpg;*.mpeg;*.3gp|All files|*.*"}
            If dialog.ShowDialog(Me) = DialogResult.OK Then PlayMedia(dialog.FileName)
        End Using
    End Sub

    Private Sub Button7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button7.Click
        OpenPanel.Hide()
        ' InputBox returns an empty string on Cancel, so after trimming both Cancel and blank
        ' input skip playback.
        Dim address = InputBox("Web address of the media:", "Play via URL").Trim()
        If address <> "" Then PlayMedia(address)
    End Sub

    Private Sub Form1_DragEnter(ByVal sender As Object, ByVal e As DragEventArgs) Handles Me.DragEnter
        ' Only file drops get the Copy effect; other data keeps no effect, so DragDrop does not
        ' fire for it.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub Form1_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles Me.DragDrop
        ' From a multi-file drop only the first path is played.
        PlayMedia(CType(e.Data.GetData(DataFormats.FileDrop), String())(0))
    End Sub

    ''' <summary>
    ''' Drops landing on Player1 raise its own Drop event with its own argument types, so the format
    ''' is checked here again before the first file is played.
    ''' </summary>
    Private Sub Player1_Drop(ByVal sender As Object, ByVal e As System.Windows.DragEventArgs)
        If e.Data.GetDataPresent(System.Windows.DataFormats.FileDrop) Then
            PlayMedia(CType(e.Data.GetData(System.Windows.DataFormats.FileDrop), String())(0))
        End If
    End Sub

    Private Sub GlassButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GlassButton1.Click
        ' Pause when Playing is set, otherwise resume, then flip the flag to match.
        If Playing Then Player1.Pause() Else Player1.Play()
        Playing = Not Playing
    End Sub

    Private Sub GlassButton2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GlassButton2.Click
        Player1.Stop()
        Playing = False
    End Sub

    Private Sub GlassButton4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GlassButton4.Click
        ' Seeking back is clamped at zero: at 00:00:04 the target is -6 s, so the position becomes
        ' 00:00:00.
        Dim position = Player1.Position - TimeSpan.FromSeconds(10)
        Player1.Position = If(position < TimeSpan.Zero, TimeSpan.Zero, position)
    End Sub

    Private Sub GlassButton6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GlassButton6.Click
        ' Seeking forward adds 10 s with no clamp here.
        Player1.Position += TimeSpan.FromSeconds(10)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        ' The colons are escaped because custom TimeSpan formats treat them as literals only when
        ' escaped.
        LabelTime.Text = Player1.Position.ToString("hh\:mm\:ss")
        If Player1.NaturalDuration.HasTimeSpan Then
            ' The bar works in milliseconds: a 3:30 track gives Maximum 210000, and Math.Min keeps
            ' Value from passing it when position runs ahead of the reported duration.
            ProgressBarX2.Maximum = CInt(Player1.NaturalDuration.TimeSpan.TotalMilliseconds)
            ProgressBarX2.Value = Math.Min(CInt(Player1.Position.TotalMilliseconds), ProgressBarX2.Maximum)
        End If
        ' The buffering picture and text follow Player1.IsBuffering on every tick.
        BufferImage.Visible = Player1.IsBuffering
        BufferText.Visible = Player1.IsBuffering
    End Sub

    Private Sub Player1_MediaOpened(ByVal sender As Object, ByVal e As EventArgs)
        Animator1.Hide(StartUpPic)
        ErrorLabel.Hide()
        Dim source = Player1.Source
        ' The display name defaults to the last path segment; ReadFileInformation replaces it with
        ' the tag title when one exists.
        LabelSongNameMP3.Text = IO.Path.GetFileName(source.LocalPath)
        LabelSongArtistMP3.Text = ""
        PictureSongAlbumMP3.Image = Nothing
        ' Tags are read and the converter source updated only for local files.
        If source.IsFile Then
            ConvertLocation = source.LocalPath
            ReadFileInformation()
        End If
        ' The panels behind GlassButton7 and GlassButton8 depend on a local file, so those buttons
        ' are disabled for web addresses.
        GlassButton7.Enabled = source.IsFile
        GlassButton8.Enabled = source.IsFile
        ' The audio view covers the player only when the media has no video.
        PanelMP3File.Visible = Not Player1.HasVideo
    End Sub

    ''' <summary>
    ''' Shows the file at ConvertLocation in the audio view, the File Information panel and the converter,
    ''' with its tags read once, when it opens.
    ''' </summary>
    Private Sub ReadFileInformation()
        ' All labels are reset to their bare prefixes before the tags are read, so a file that
        ' TagLib rejects still shows name, type and location with empty tag fields.
        Dim extension = IO.Path.GetExtension(ConvertLocation)
        SongName.Text = IO.Path.GetFileName(ConvertLocation)
        Label4.Text = SongName.Text
        Label3.Text = "Current File Type: " & extension
        SongLocaction.Text = "Location : " & ConvertLocation
        SongFileType.Text = "File Type : " & extension
        SongDuration.Text = "Duration : "
        Label15.Text = "Artist : "
        Label14.Text = "Album : "
        Label16.Text = "Year : "
        Label17.Text = "Track # : "
        SongThumb.Image = Nothing
        Try
            Using file = TagLib.File.Create(ConvertLocation)
                Dim tag = file.Tag
                ' An empty or missing title keeps the file name already shown.
                If Not String.IsNullOrEmpty(tag.Title) Then
                    LabelSongNameMP3.Text = tag.Title
                    SongName.Text = tag.Title
                End If
                LabelSongArtistMP3.Text = tag.JoinedPerformers
                SongDuration.Text &= file.Properties.Duration.ToString("hh\:mm\:ss")
                Label15.Text &= tag.JoinedPerformers
                Label14.Text &= tag.Album
                ' A year or track of 0 means the tag is unset and shows as blank.
                Label16.Text &= If(tag.Year = 0, "", tag.Year.ToString())
                Label17.Text &= If(tag.Track = 0, "", tag.Track.ToString())
                ' Only the first embedded picture is used, and both picture boxes share the same
                ' Image object.
                If tag.Pictures.Length > 0 Then
                    PictureSongAlbumMP3.Image = Image.FromStream(New IO.MemoryStream(tag.Pictures(0).Data.Data))
                    SongThumb.Image = PictureSongAlbumMP3.Image
                End If
            End Using
        Catch ex As TagLib.UnsupportedFormatException
        Catch ex As TagLib.CorruptFileException
        End Try
    End Sub

    Private Sub Player1_MediaEnded(ByVal sender As Object, ByVal e As EventArgs)
        ' Stopping and clearing Playing means the next play/pause press starts playback again.
        Player1.Stop()
        Playing = False
    End Sub

    Private Sub Player1_MediaFailed(ByVal sender As Object, ByVal e As EventArgs)
        ShowMediaError()
    End Sub

    Private Sub Slider1_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Slider1.ValueChanged
        ' The slider value is used directly as the speed multiplier, so 1 is normal speed and 2
        ' doubles it.
        Player1.SpeedRatio = Slider1.Value
    End Sub

    ''' <summary>
    ''' Shows one of LibraryPanel's panels over the player and hides the other two; asking for the panel
    ''' that is already showing hides LibraryPanel.
    ''' </summary>
    Private Sub ShowLibraryPanel(ByVal panelToShow As Control)
        ' Example: with LibraryPanel showing PanelEx3, a request for PanelEx3 hides LibraryPanel,
        ' while a request for PanelEx2 switches the inner panel and keeps it shown.
        If LibraryPanel.Visible AndAlso panelToShow.Visible Then
            Animator2.Hide(LibraryPanel)
            Return
        End If
        ' Exactly one of the three inner panels is left visible.
        For Each libraryPart As Control In {PanelEx2, PanelEx3, PanelEx4}
            libraryPart.Visible = libraryPart Is panelToShow
        Next
        Animator2.Show(LibraryPanel)
    End Sub

    ''' <summary>
    ''' Each library handler serves both a glass button and a menu item.
    ''' </summary>
    Private Sub GlassButton7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GlassButton7.Click, ButtonItem2.Click
        ShowLibraryPanel(PanelEx2)
    End Sub

    Private Sub GlassButton10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GlassButton10.Click, ButtonItem4.Click
        ShowLibraryPanel(PanelEx4)
    End Sub

    Private Sub GlassButton8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GlassButton8.Click, ButtonItem3.Click
        ShowLibraryPanel(PanelEx3)
    End Sub

    Private Sub Label11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label11.Click
        ' The label's text is handed to the shell, which opens it with its default handler.
        Process.Start(Label11.Text)
    End Sub

    ''' <summary>
    ''' Converts the file at ConvertLocation with ffmpeg to the type chosen in ComboBox1, beside the original
    ''' under the same name, on a thread of its own while ConvertLabel shows. A file already there under that name
    ''' is left as it is; a conversion that fails plays the error sound.
    ''' </summary>
    Private Sub GlassButton9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GlassButton9.Click
        ' ChangeExtension accepts the type with or without a dot: for C:\m\a.wav, "mp3" and ".mp3"
        ' both give C:\m\a.mp3.
        Dim extension = ComboBox1.Text.Trim()
        ConvertLabelError.Visible = extension = ""
        If extension = "" Then Return
        ' ffmpeg's -n option refuses to overwrite an existing output file.
        Dim arguments = String.Format("-n -i ""{0}"" ""{1}""", ConvertLocation, IO.Path.ChangeExtension(ConvertLocation, extension))
        ConvertLabel.Show()
        Dim converter As New Thread(
            Sub()
                Try
                    ' Shell execution is off so no console window is created; a missing ffmpeg
                    ' executable raises Win32Exception, which is caught below.
                    Using ffmpeg = Process.Start(New ProcessStartInfo("ffmpeg", arguments) With {.UseShellExecute = False, .CreateNoWindow = True})
                        ffmpeg.WaitForExit()
                        If ffmpeg.ExitCode <> 0 Then SystemSounds.Hand.Play()
                    End Using
                Catch ex As Win32Exception
                    SystemSounds.Hand.Play()
                Finally
                    ' The worker thread must not touch controls, so BeginInvoke queues the Hide on
                    ' the UI thread; Finally hides the label whatever the outcome.
                    BeginInvoke(New MethodInvoker(AddressOf ConvertLabel.Hide))
                End Try
            End Sub) With {.IsBackground = True}
        converter.Start()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        ' Toggles between maximized and normal.
        WindowState = If(WindowState = FormWindowState.Maximized, FormWindowState.Normal, FormWindowState.Maximized)
    End Sub

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click
        WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Panel_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Panel.MouseDown, Pic.MouseDown
        capt = True
        ' Offsets hold the cursor's distance from the form's corner: cursor at (500,300) with the
        ' form at (400,250) gives (100,50), so moving the cursor to (600,320) puts the form at
        ' (500,270).
        dragOffsetX = MousePosition.X - Left
        dragOffsetY = MousePosition.Y - Top
    End Sub

    Private Sub Panel_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Panel.MouseMove, Pic.MouseMove
        If capt Then Location = New Point(MousePosition.X - dragOffsetX, MousePosition.Y - dragOffsetY)
    End Sub

    Private Sub Panel_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Panel.MouseUp, Pic.MouseUp
        capt = False
    End Sub

    ''' <summary>Where the cursor took hold of the grip, in the grip's own coordinates.</summary>
    Private resizeGrip As Point

    Private Sub lblresize_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles lblresize.MouseDown
        ' Only the press position is stored; the resize itself happens while the left button is
        ' held during MouseMove.
        resizeGrip = e.Location
    End Sub

    Private Sub lblresize_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles lblresize.MouseMove
        ' The grip moves with the window's corner, so each move adds only the new drag distance:
        ' pressed at (5,5) and moved to (25,15), the window grows by 20 by 10.
        If e.Button = MouseButtons.Left Then Size = New Size(Width + e.X - resizeGrip.X, Height + e.Y - resizeGrip.Y)
    End Sub

    Private Sub GlassButton3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GlassButton3.Click
        ' IsFullscreen records the current mode, so the same button enters and leaves it.
        SetFullscreen(Not IsFullscreen)
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        ' Button1 is visible only in fullscreen and always returns to the normal window.
        SetFullscreen(False)
    End Sub

    ''' <summary>
    ''' Fullscreen is a borderless maximized window without its title bar, with Full, Full2 and Button1
    ''' showing; leaving it gives back a normal sizable window.
    ''' </summary>
    Private Sub SetFullscreen(ByVal fullscreen As Boolean)
        FormBorderStyle = If(fullscreen, FormBorderStyle.None, FormBorderStyle.Sizable)
        WindowState = If(fullscreen, FormWindowState.Maximized, FormWindowState.Normal)
        ' Panel, the drag area, is hidden in fullscreen; Full, Full2 and Button1 are visible only
        ' then.
        Panel.Visible = Not fullscreen
        Full.Visible = fullscreen
        Full2.Visible = fullscreen
        Button1.Visible = fullscreen
        IsFullscreen = fullscreen
    End Sub

    Private Sub Form1_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        ' Thumbnail buttons are created only where the taskbar features are supported, after the
        ' window is shown and has a handle.
        If Not TaskbarManager.IsPlatformSupported Then Return
        Btn1 = New ThumbnailToolBarButton(Icon, "Back 10 seconds")
        Btn2 = New ThumbnailToolBarButton(Icon, "Play/Pause")
        Btn3 = New ThumbnailToolBarButton(Icon, "Forward 10 seconds")
        ' The thumbnail buttons reuse the seek and play/pause click handlers, so they behave
        ' exactly like the form's buttons.
        AddHandler Btn1.Click, AddressOf GlassButton4_Click
        AddHandler Btn2.Click, AddressOf GlassButton1_Click
        AddHandler Btn3.Click, AddressOf GlassButton6_Click
        TaskbarManager.Instance.ThumbnailToolBars.AddButtons(Handle, Btn1, Btn2, Btn3)
    End Sub

End Class
