' Stand-in for EnhancedGlassButton (the GlassButton control), which no package registry serves: a Button
' that keeps its glass settings and shows its ToolTipText as its tooltip.
Namespace EnhancedGlassButton

    Public Class GlassButton
        Inherits Button

        Public Enum Direction
            BottomTop
        End Enum

        Public Enum SpecialSymbols
            None
            Info
        End Enum

        Private ReadOnly tip As New ToolTip()
        Private tipText As String

        ''' <summary>
        ''' These settings are only stored; the stub paints a plain Button, not the glass look that
        ''' the real control draws.
        ''' </summary>
        Public Property AlternativeFocusBorderColor As Color
        Public Property AlternativeFormDirection As Direction
        Public Property AnimateGlow As Boolean
        Public Property CornerRadius As Integer
        Public Property GlowColor As Color
        Public Property InnerBorderColor As Color
        Public Property OuterBorderColor As Color
        Public Property ShineColor As Color
        Public Property SpecialSymbol As SpecialSymbols

        Public Property ToolTipText As String
            Get
                Return tipText
            End Get
            Set(value As String)
                tipText = value
                tip.SetToolTip(Me, value)
            End Set
        End Property

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
