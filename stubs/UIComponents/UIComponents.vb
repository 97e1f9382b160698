' Stand-in for the third-party UIComponents library: the XP-style caption panels that
' frmCokeOven, Form2 and Form3 use, with only the members their designer files and code use.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Globalization

Namespace UIComponents

    <Flags()> Public Enum CornerType
        TopLeft = 1
        TopRight = 2
        AngleCut = 4
        Curve = 8
    End Enum

    Public Enum XPPanelState
        Expanded
        Collapsed
    End Enum

    Public Enum XPPanelStyle
        Custom
        VistaGrayScale
    End Enum

    ''' <summary>Two colours a gradient runs between; a resource gives it as "start; end".</summary>
    <TypeConverter(GetType(GradientColorConverter))>
    Public Class GradientColor
        Public Property Start As Color = Color.White
        Public Property [End] As Color = Color.White
    End Class

    Public Class GradientColorConverter
        Inherits TypeConverter

        Public Overrides Function CanConvertFrom(context As ITypeDescriptorContext, sourceType As Type) As Boolean
            Return sourceType Is GetType(String)
        End Function

        Public Overrides Function ConvertFrom(context As ITypeDescriptorContext, culture As CultureInfo, value As Object) As Object
            Dim parts() As String = CStr(value).Split(";"c)
            Dim colors As New ColorConverter
            Return New GradientColor With {
                .Start = CType(colors.ConvertFromInvariantString(parts(0).Trim()), Color),
                .End = CType(colors.ConvertFromInvariantString(parts(1).Trim()), Color)}
        End Function
    End Class

    Public Class TextColorSet
        Public Property Foreground As Color = Color.White
    End Class

    Public Class PanelImageItems
        Public Property ImageSet As ImageList
    End Class

    ''' <summary>
    ''' A panel with a caption bar drawn in CaptionGradient and its Caption in TextColors.Foreground.
    ''' A click on the caption collapses the panel to its caption or expands it to its full height.
    ''' </summary>
    Public Class XPPanel
        Inherits Panel

        Public Const CaptionHeight As Integer = 33
        Private expandedHeight As Integer
        Private state As XPPanelState = XPPanelState.Expanded
        Private captionText As String = ""

        Public Sub New(ByVal expandedHeight As Integer)
            Me.expandedHeight = expandedHeight
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        Public Property Caption As String
            Get
                Return captionText
            End Get
            Set(ByVal value As String)
                captionText = value
                Invalidate()
            End Set
        End Property

        Public Property AnimationRate As Integer
        Public Property CaptionCornerType As CornerType
        Public ReadOnly Property CaptionGradient As New GradientColor
        Public Property CaptionGradientMode As LinearGradientMode
        Public Property CaptionUnderline As Color
        Public Property HorzAlignment As StringAlignment
        Public Property VertAlignment As StringAlignment
        Public ReadOnly Property ImageItems As New PanelImageItems
        Public Property IsFixedHeight As Boolean
        Public ReadOnly Property PanelGradient As New GradientColor
        Public Property PanelGradientMode As LinearGradientMode
        Public ReadOnly Property TextColors As New TextColorSet
        Public ReadOnly Property TextHighlightColors As New TextColorSet
        Public Property XPPanelStyle As XPPanelStyle

        Public Property PanelState As XPPanelState
            Get
                Return state
            End Get
            Set(ByVal value As XPPanelState)
                state = value
                Height = If(value = XPPanelState.Collapsed, CaptionHeight, expandedHeight)
            End Set
        End Property

        Protected Overrides Sub SetBoundsCore(x As Integer, y As Integer, width As Integer, height As Integer, specified As BoundsSpecified)
            If state = XPPanelState.Collapsed Then
                height = CaptionHeight
            ElseIf (specified And BoundsSpecified.Height) <> 0 Then
                expandedHeight = height
            End If
            MyBase.SetBoundsCore(x, y, width, height, specified)
        End Sub

        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If e.Y < CaptionHeight Then
                PanelState = If(state = XPPanelState.Collapsed, XPPanelState.Expanded, XPPanelState.Collapsed)
            End If
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim bar As New Rectangle(0, 0, Math.Max(Width, 1), CaptionHeight)
            Dim body As New Rectangle(0, CaptionHeight, Math.Max(Width, 1), Math.Max(Height - CaptionHeight, 1))
            Using brush As New LinearGradientBrush(body, PanelGradient.Start, PanelGradient.End, PanelGradientMode)
                e.Graphics.FillRectangle(brush, body)
            End Using
            Using brush As New LinearGradientBrush(bar, CaptionGradient.Start, CaptionGradient.End, CaptionGradientMode)
                e.Graphics.FillRectangle(brush, bar)
            End Using
            Using pen As New Pen(CaptionUnderline)
                e.Graphics.DrawLine(pen, 0, CaptionHeight - 1, Width, CaptionHeight - 1)
            End Using
            Using text As New SolidBrush(TextColors.Foreground), format As New StringFormat With {.Alignment = HorzAlignment, .LineAlignment = VertAlignment}
                e.Graphics.DrawString(captionText, Font, text, New RectangleF(6, 0, Width - 12, CaptionHeight), format)
            End Using
        End Sub
    End Class

    ''' <summary>
    ''' A scrolling panel, painted in PanelGradient, that stacks its XP panels from the top with
    ''' 8 pixels between them, so collapsing or expanding one moves those below it.
    ''' </summary>
    Public Class XPPanelGroup
        Inherits Panel
        Implements ISupportInitialize

        Public Property PanelGradient As New GradientColor

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            Dim top As Integer = 8 + AutoScrollPosition.Y
            For Each panel As XPPanel In Controls.OfType(Of XPPanel)().OrderBy(Function(p) p.Top).ToList()
                panel.Top = top
                top += panel.Height + 8
            Next
            MyBase.OnLayout(e)
        End Sub

        Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
            Using brush As New LinearGradientBrush(ClientRectangle, PanelGradient.Start, PanelGradient.End, LinearGradientMode.Vertical)
                e.Graphics.FillRectangle(brush, ClientRectangle)
            End Using
        End Sub
    End Class

End Namespace
