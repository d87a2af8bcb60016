' Stand-in for AnimatorNS (the Animator component), which no package registry serves. It keeps its settings
' and decorations, and Show and Hide make a control visible or hidden; the animation itself is a renderer and
' is not rebuilt.
Namespace AnimatorNS

    Public Enum AnimationType
        Leaf
        Transparent
    End Enum

    Public Enum DecorationType
        None
    End Enum

    ''' <summary>The coefficients of an animation, kept as they are set.</summary>
    Public Class Animation
        Public Property AnimateOnlyDifferences As Boolean
        Public Property BlindCoeff As PointF
        Public Property LeafCoeff As Single
        Public Property MaxTime As Single
        Public Property MinTime As Single
        Public Property MosaicCoeff As PointF
        Public Property MosaicShift As PointF
        Public Property MosaicSize As Integer
        Public Property Padding As Padding
        Public Property RotateCoeff As Single
        Public Property RotateLimit As Single
        Public Property ScaleCoeff As PointF
        Public Property SlideCoeff As PointF
        Public Property TimeCoeff As Single
        Public Property TransparencyCoeff As Single
    End Class

    Public Class Animator
        Inherits Component

        Private ReadOnly decorations As New Dictionary(Of Control, DecorationType)

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property AnimationType As AnimationType
        Public Property Cursor As Cursor
        Public Property DefaultAnimation As Animation

        Public Sub SetDecoration(control As Control, decoration As DecorationType)
            decorations(control) = decoration
        End Sub

        Public Sub Show(control As Control)
            control.Visible = True
        End Sub

        Public Sub Hide(control As Control)
            control.Visible = False
        End Sub
    End Class

End Namespace
