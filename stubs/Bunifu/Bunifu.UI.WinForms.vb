' Stand-in for the Bunifu controls (Bunifu.UI.WinForms), which no registry serves: the types and
' members that src/CTUpdate.Designer.vb and src/CTUpdate.vb use, each doing its work in plain Windows Forms.

Namespace Global.Bunifu.UI.WinForms

    ''' <summary>A label that shows its text at TextAlignment.</summary>
    Public Class BunifuLabel
        Inherits Label

        Public Enum TextFormattingOptions
            [Default]
        End Enum

        Public Property TextFormat As TextFormattingOptions
        Public Property CursorType As Cursor

        Public Property TextAlignment As ContentAlignment
            Get
                Return TextAlign
            End Get
            Set(value As ContentAlignment)
                TextAlign = value
            End Set
        End Property
    End Class

    ''' <summary>Shows hidden controls with the animation that AnimationType names.</summary>
    Public Class BunifuTransition
        Inherits Component

        Public Enum DecorationType
            None
        End Enum

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property AnimationType As BunifuAnimatorNS.AnimationType
        Public Property DefaultAnimation As BunifuAnimatorNS.Animation
        Public Property Cursor As Cursor
        ''' <summary>Milliseconds between two frames.</summary>
        Public Property Interval As Integer = 10
        ''' <summary>Milliseconds that one animation takes at most.</summary>
        Public Property MaxAnimationTime As Integer = 1500
        ''' <summary>Share of the way that one frame goes.</summary>
        Public Property TimeStep As Single = 0.02F

        ''' <summary>Controls are shown with no decoration, the only kind the form asks for.</summary>
        Public Sub SetDecoration(control As Control, decoration As DecorationType)
        End Sub

        ''' <summary>Slides the hidden control in sideways to its place (HorizSlide) and returns once it stands shown.</summary>
        Public Sub ShowSync(control As Control)
            Dim place = control.Left
            Dim frames = Math.Min(CInt(1 / TimeStep), MaxAnimationTime \ Interval)
            control.Left = place - control.Width
            control.Visible = True
            For frame = 1 To frames
                control.Left = place - control.Width * (frames - frame) \ frames
                control.Parent.Invalidate(True)
                Redraw(control.TopLevelControl)
                Threading.Thread.Sleep(Interval)
            Next
        End Sub

        ''' <summary>Paints the window now without a nested message loop, which under Mono would swallow the request to quit.</summary>
        Private Shared Sub Redraw(surface As Control)
            surface.Update()
            For Each child As Control In surface.Controls
                Redraw(child)
            Next
        End Sub
    End Class

End Namespace

Namespace Global.Bunifu.UI.WinForms.BunifuAnimatorNS

    Public Enum AnimationType
        HorizSlide
    End Enum

    ''' <summary>The settings of an animation, as the designer sets them.</summary>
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

End Namespace
