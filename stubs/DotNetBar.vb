' Stand-in for DevComponents.DotNetBar, a control suite that no package registry serves. It holds only
' the members that GarveTra calls; each control inherits the Windows Forms control that does the same work.
Imports System.Drawing.Drawing2D

Namespace DevComponents.DotNetBar

    Public Enum eStyle
        Metro
    End Enum

    Public Enum eDockSide
        Document
    End Enum

    Public Enum eDotNetBarStyle
        StyleManagerControlled
        Office2000
    End Enum

    Public Enum eButtonColor
        Office2007WithBackground
    End Enum

    Public Enum eBackgroundImagePosition
        Tile
        Center
    End Enum

    Public Enum eBorderType
        None
        SingleLine
    End Enum

    <Flags()> Public Enum eBorderSide
        None = 0
        Left = 1
        Right = 2
        Top = 4
        Bottom = 8
        All = Left Or Right Or Top Or Bottom
    End Enum

    Public Enum eColorSchemePart
        None
        BarText
    End Enum

    Public Enum eCornerType
        Square
    End Enum

    Public Enum eStyleTextAlignment
        Near
        Center
    End Enum

    Public Enum eStyleBorderType
        None
        Solid
    End Enum

    ''' <summary>A colour of a style, given as such or as a part of the colour scheme.</summary>
    Public Class StyleColor
        Public Property Color As Color = Color.Empty
        ''' <summary>
        ''' ColorSchemePart is only stored and never turned into a colour, so a StyleColor set by
        ''' scheme part alone paints nothing here; the suite takes that colour from its scheme.
        ''' </summary>
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    ''' <summary>What a PanelEx paints: back colour, background image and border line.</summary>
    Public Class PanelStyle
        Public Property Alignment As StringAlignment
        Public ReadOnly Property BackColor1 As New StyleColor
        Public ReadOnly Property BackColor2 As New StyleColor
        Public ReadOnly Property BorderColor As New StyleColor
        Public ReadOnly Property ForeColor As New StyleColor
        Public Property BackgroundImage As Image
        Public Property BackgroundImagePosition As eBackgroundImagePosition
        Public Property Border As eBorderType
        Public Property BorderSide As eBorderSide = eBorderSide.All
        Public Property GradientAngle As Integer
    End Class

    ''' <summary>The background settings of the suite's controls, kept as they are set.</summary>
    Public Class StyleSettings
        Public Property [Class] As String = ""
        Public Property CornerType As eCornerType
        Public Property TextAlignment As eStyleTextAlignment
        Public Property BackColor As Color
        Public Property BackgroundImage As Image
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderTop As eStyleBorderType
        Public Property BorderColor As Color
    End Class

    ''' <summary>A panel that paints its Style.</summary>
    Public Class PanelEx
        Inherits Panel

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or
                     ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public ReadOnly Property Style As New PanelStyle
        Public Property ColorSchemeStyle As eDotNetBarStyle

        ''' <summary>The colour behind the panel's style, painted first.</summary>
        Public Property CanvasColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property

        ''' <summary>
        ''' Paints only BackColor1 as a flat fill, a tiled or centred image, and the border lines;
        ''' BackColor2 and GradientAngle, which the suite blends into a gradient, are ignored.
        ''' </summary>
        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            Dim bounds = ClientRectangle
            If Style.BackColor1.Color <> Color.Empty Then
                Using brush As New SolidBrush(Style.BackColor1.Color)
                    e.Graphics.FillRectangle(brush, bounds)
                End Using
            End If
            Dim image = Style.BackgroundImage
            If image IsNot Nothing Then
                If Style.BackgroundImagePosition = eBackgroundImagePosition.Tile Then
                    Using brush As New TextureBrush(image, WrapMode.Tile)
                        e.Graphics.FillRectangle(brush, bounds)
                    End Using
                Else
                    e.Graphics.DrawImage(image, (bounds.Width - image.Width) \ 2, (bounds.Height - image.Height) \ 2,
                                         image.Width, image.Height)
                End If
            End If
            If Style.Border = eBorderType.SingleLine AndAlso Style.BorderColor.Color <> Color.Empty Then
                Dim right = bounds.Right - 1, bottom = bounds.Bottom - 1
                Using pen As New Pen(Style.BorderColor.Color)
                    If Style.BorderSide.HasFlag(eBorderSide.Left) Then e.Graphics.DrawLine(pen, 0, 0, 0, bottom)
                    If Style.BorderSide.HasFlag(eBorderSide.Top) Then e.Graphics.DrawLine(pen, 0, 0, right, 0)
                    If Style.BorderSide.HasFlag(eBorderSide.Right) Then e.Graphics.DrawLine(pen, right, 0, right, bottom)
                    If Style.BorderSide.HasFlag(eBorderSide.Bottom) Then e.Graphics.DrawLine(pen, 0, bottom, right, bottom)
                End Using
            End If
        End Sub
    End Class

    ''' <summary>An entry of a bar or of a menu.</summary>
    Public Class BaseItem
        Public Property Name As String
        Public Property Text As String
        Public Property ForeColor As Color
        Public ReadOnly Property SubItems As New List(Of BaseItem)
    End Class

    Public Class ButtonItem
        Inherits BaseItem

        Public Property AutoExpandOnClick As Boolean
        Public Property ColorTable As eButtonColor

        Public Event Click As EventHandler

        Friend Sub OnClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class LabelItem
        Inherits BaseItem

        Public Property BackColor As Color
        Public Property Image As Image
        Public Property PaddingBottom As Integer
        Public Property PaddingLeft As Integer
        Public Property PaddingTop As Integer
    End Class

    ''' <summary>Holds the context menus of other controls; it does not show itself.</summary>
    Public Class ContextMenuBar
        Inherits Control
        Implements ISupportInitialize

        Public Sub New()
            Visible = False
        End Sub

        Public Property AntiAlias As Boolean
        Public Property DockSide As eDockSide
        Public Property Stretch As Boolean
        Public Property Style As eDotNetBarStyle
        Public ReadOnly Property Items As New List(Of BaseItem)

        ''' <summary>Gives the control a context menu made of the item's sub-items.</summary>
        Public Sub SetContextMenuEx(control As Control, item As BaseItem)
            Dim menu As New ContextMenuStrip()
            For Each subItem In item.SubItems
                Dim button = TryCast(subItem, ButtonItem)
                If button IsNot Nothing Then
                    menu.Items.Add(New ToolStripMenuItem(button.Text, Nothing, Sub() button.OnClick()) With {.ForeColor = button.ForeColor})
                Else
                    Dim label = CType(subItem, LabelItem)
                    menu.Items.Add(New ToolStripLabel(label.Text, label.Image) With {.ForeColor = label.ForeColor, .BackColor = label.BackColor})
                End If
            Next
            control.ContextMenuStrip = menu
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Keeps the look that the suite's controls are to take.</summary>
    Public Class StyleManager
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>
        ''' ManagerStyle and the Metro colours are only stored; unlike the suite's manager, nothing
        ''' here restyles any control.
        ''' </summary>
        Public Property ManagerStyle As eStyle
        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables

    Public Class MetroColorGeneratorParameters
        Public Sub New(canvasColor As Color, baseColor As Color)
            Me.CanvasColor = canvasColor
            Me.BaseColor = baseColor
        End Sub

        Public ReadOnly Property CanvasColor As Color
        Public ReadOnly Property BaseColor As Color
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    ''' <summary>
    ''' A plain Label: the mirrored reflection of the text that the suite's control draws is not
    ''' painted, and BackgroundStyle is only stored.
    ''' </summary>
    Public Class ReflectionLabel
        Inherits Label

        Public ReadOnly Property BackgroundStyle As New StyleSettings
    End Class

    ''' <summary>
    ''' A plain PictureBox: no reflection of the image is drawn.
    ''' </summary>
    Public Class ReflectionImage
        Inherits PictureBox

        Public ReadOnly Property BackgroundStyle As New StyleSettings
    End Class

    Public Class Slider
        Inherits TrackBar

        Public ReadOnly Property BackgroundStyle As New StyleSettings
        Public Property LabelVisible As Boolean
        Public Property LabelWidth As Integer
        Public Property Style As eDotNetBarStyle
    End Class

    ''' <summary>
    ''' ChunkColor, ChunkColor2 and ChunkGradientAngle are ignored; the bar paints as a standard
    ''' ProgressBar.
    ''' </summary>
    Public Class ProgressBarX
        Inherits ProgressBar

        Public ReadOnly Property BackgroundStyle As New StyleSettings
        Public Property ChunkColor As Color
        Public Property ChunkColor2 As Color
        Public Property ChunkGradientAngle As Integer
        Public Shadows Property Style As eDotNetBarStyle
    End Class

End Namespace
