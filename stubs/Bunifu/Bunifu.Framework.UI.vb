' Stand-in for the Bunifu controls (Bunifu.Framework.UI), which no registry serves: the types and
' members that src/CTUpdate.Designer.vb uses, each doing its work in plain Windows Forms.

Namespace Global.Bunifu.Framework.UI

    ''' <summary>Rounds the corners of its target control to ElipseRadius.</summary>
    Public Class BunifuElipse
        Inherits Component
        ''' <summary>
        ''' BunifuElipse, BunifuDragControl and BunifuCircleProgressbar are left as they are here;
        ''' only the flat button differs in a way worth noting.
        ''' </summary>
        Private _target As Control

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ElipseRadius As Integer = 5

        Public Property TargetControl As Control
            Get
                Return _target
            End Get
            Set(value As Control)
                _target = value
                AddHandler value.SizeChanged, AddressOf Round
                Round(value, EventArgs.Empty)
            End Set
        End Property

        Private Sub Round(sender As Object, e As EventArgs)
            Dim d = ElipseRadius * 2, w = _target.Width, h = _target.Height
            Dim outline As New GraphicsPath()
            outline.AddArc(0, 0, d, d, 180, 90)
            outline.AddArc(w - d, 0, d, d, 270, 90)
            outline.AddArc(w - d, h - d, d, d, 0, 90)
            outline.AddArc(0, h - d, d, d, 90, 90)
            outline.CloseFigure()
            _target.Region = New Region(outline)
        End Sub
    End Class

    ''' <summary>Drags the window that holds its target control when the mouse is pressed on the target and moved.</summary>
    Public Class BunifuDragControl
        Inherits Component
        Private _target As Control
        Private _grip As Point

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Fixed As Boolean = True
        Public Property Horizontal As Boolean = True
        Public Property Vertical As Boolean = True

        Public Property TargetControl As Control
            Get
                Return _target
            End Get
            Set(value As Control)
                _target = value
                AddHandler value.MouseDown, Sub(sender, e) _grip = e.Location
                AddHandler value.MouseMove, AddressOf Drag
            End Set
        End Property

        Private Sub Drag(sender As Object, e As MouseEventArgs)
            If e.Button <> MouseButtons.Left Then Return
            Dim window = _target.TopLevelControl
            Dim place = window.Location
            If Horizontal Then place.X += e.X - _grip.X
            If Vertical Then place.Y += e.Y - _grip.Y
            window.Location = place
        End Sub
    End Class

    ''' <summary>A ring with an arc for Value of MaxValue and the percentage in its middle; it turns while animated.</summary>
    Public Class BunifuCircleProgressbar
        Inherits Control
        Private WithEvents Turner As New Timer() With {.Interval = 10}
        Private _value As Integer
        Private _angle As Single

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property MaxValue As Integer = 100
        Public Property LabelVisible As Boolean = True
        Public Property LineThickness As Integer = 1
        Public Property LineProgressThickness As Integer = 7
        Public Property ProgressColor As Color = Color.SeaGreen
        Public Property ProgressBackColor As Color = Color.Gainsboro
        ''' <summary>Degrees turned per second while animated.</summary>
        Public Property animationSpeed As Integer = 100

        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(value As Integer)
                _value = value
                Invalidate()
            End Set
        End Property

        Public Property animated As Boolean
            Get
                Return Turner.Enabled
            End Get
            Set(value As Boolean)
                Turner.Enabled = value
            End Set
        End Property

        Public Property animationIterval As Integer
            Get
                Return Turner.Interval
            End Get
            Set(value As Integer)
                Turner.Interval = value
            End Set
        End Property

        Private Sub Turn(sender As Object, e As EventArgs) Handles Turner.Tick
            _angle = (_angle + animationSpeed * Turner.Interval / 1000.0F) Mod 360
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            Dim inset = LineProgressThickness \ 2 + 1
            Dim ring = Rectangle.Inflate(ClientRectangle, -inset, -inset)
            Using back As New Pen(ProgressBackColor, LineThickness), fore As New Pen(ProgressColor, LineProgressThickness)
                e.Graphics.DrawEllipse(back, ring)
                If _value > 0 Then e.Graphics.DrawArc(fore, ring, _angle - 90, 360.0F * _value / MaxValue)
            End Using
            If LabelVisible Then
                TextRenderer.DrawText(e.Graphics, _value & "%", Font, ClientRectangle, ForeColor,
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            End If
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Turner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>A flat button showing its Text in TextFont and Textcolor at TextAlign on Normalcolor, or on OnHovercolor in OnHoverTextColor under the mouse.</summary>
    Public Class BunifuFlatButton
        Inherits Control
        Private _textAlign As ContentAlignment = ContentAlignment.MiddleLeft
        Private _textFont As Font = SystemFonts.DefaultFont
        Private _hovered As Boolean

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property Normalcolor As Color = Color.SeaGreen
        Public Property OnHovercolor As Color = Color.MediumSeaGreen
        Public Property Textcolor As Color = Color.White
        Public Property OnHoverTextColor As Color = Color.White
        ''' <summary>
        ''' Active, Activecolor, selected, BorderRadius and the Icon properties are only stored and
        ''' never drawn here, unlike Bunifu's flat button, which draws its icon image and rounds its
        ''' corners by BorderRadius.
        ''' </summary>
        Public Property Active As Boolean
        Public Property Activecolor As Color
        Public Property selected As Boolean
        Public Property IsTab As Boolean
        Public Property BorderRadius As Integer
        Public Property DisabledColor As Color
        Public Property Iconcolor As Color
        Public Property Iconimage As Image
        Public Property Iconimage_Selected As Image
        Public Property Iconimage_right As Image
        Public Property Iconimage_right_Selected As Image
        Public Property IconMarginLeft As Integer
        Public Property IconMarginRight As Integer
        Public Property IconVisible As Boolean
        Public Property IconRightVisible As Boolean
        Public Property IconZoom As Double
        Public Property IconRightZoom As Double

        Public Property ButtonText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Public Property TextFont As Font
            Get
                Return _textFont
            End Get
            Set(value As Font)
                _textFont = value
                Invalidate()
            End Set
        End Property

        Public Property TextAlign As ContentAlignment
            Get
                Return _textAlign
            End Get
            Set(value As ContentAlignment)
                _textAlign = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            MyBase.OnMouseEnter(e)
            _hovered = True
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            MyBase.OnMouseLeave(e)
            _hovered = False
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using fill As New SolidBrush(If(_hovered, OnHovercolor, Normalcolor)),
                  ink As New SolidBrush(If(_hovered, OnHoverTextColor, Textcolor)),
                  layout As New StringFormat()
                ' ContentAlignment holds one bit of 12: four to a row, from top left to bottom right.
                Dim bit = CInt(Math.Log(_textAlign, 2))
                layout.Alignment = CType(bit Mod 4, StringAlignment)
                layout.LineAlignment = CType(bit \ 4, StringAlignment)
                e.Graphics.FillRectangle(fill, ClientRectangle)
                e.Graphics.DrawString(Text, _textFont, ink, ClientRectangle, layout)
            End Using
        End Sub
    End Class

End Namespace
