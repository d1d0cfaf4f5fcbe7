' Stand-in for the XPExplorerBar control library (not served by any registry): the Expando, a
' titled group of controls that a click on its header collapses to the header or expands.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace Global.XPExplorerBar

    Public Class Expando
        Inherits Control
        Implements ISupportInitialize

        Public Const HeaderHeight As Integer = 23
        Private Const Gap As Integer = 12
        Private ReadOnly _items As ControlList(Of Control)
        Private ReadOnly _customHeaderSettings As New ExpandoHeaderSettings()
        Private ReadOnly _customSettings As New ExpandoSettings()
        Private _collapsed As Boolean
        Private _expandedHeight As Integer = 100
        Private hot As Boolean

        Public Event StateChanged(ByVal sender As Object, ByVal e As ExpandoEventArgs)

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.Transparent
            _items = New ControlList(Of Control)(Me, AddressOf ArrangeItems)
            Height = _expandedHeight
        End Sub

        Public ReadOnly Property Items() As ControlList(Of Control)
            Get
                Return _items
            End Get
        End Property

        Public ReadOnly Property CustomHeaderSettings() As ExpandoHeaderSettings
            Get
                Return _customHeaderSettings
            End Get
        End Property

        Public ReadOnly Property CustomSettings() As ExpandoSettings
            Get
                Return _customSettings
            End Get
        End Property

        ' Collapsed shows the header alone; expanded, the Expando is ExpandedHeight tall.
        Public Property Collapsed() As Boolean
            Get
                Return _collapsed
            End Get
            Set(ByVal value As Boolean)
                If value = _collapsed Then Return
                _collapsed = value
                Height = If(value, HeaderHeight, _expandedHeight)
                ArrangeItems()
                If Parent IsNot Nothing Then Parent.PerformLayout()
                Invalidate()
                RaiseEvent StateChanged(Me, New ExpandoEventArgs(Me))
            End Set
        End Property

        Public Property ExpandedHeight() As Integer
            Get
                Return _expandedHeight
            End Get
            Set(ByVal value As Integer)
                _expandedHeight = value
                If Not _collapsed Then Height = value
            End Set
        End Property

        ' AutoLayout stacks the items under the header, each as wide as the Expando allows;
        ' otherwise they keep the places the designer gave them.
        Public Property AutoLayout As Boolean
        ''' <summary>
        ''' Ignored here: collapsing and expanding happen at once, while the real Expando animates
        ''' them when this is set.
        ''' </summary>
        Public Property Animate As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ArrangeItems()
        End Sub

        Private Sub ArrangeItems()
            Dim y As Integer = HeaderHeight + Gap
            For Each item As Control In _items
                item.Visible = Not _collapsed
                If AutoLayout Then
                    item.SetBounds(Gap, y, Math.Max(0, Width - 2 * Gap), item.Height)
                    y += item.Height + Gap \ 2
                End If
            Next
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            If AutoLayout Then ArrangeItems()
        End Sub

        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            If e.Button = MouseButtons.Left AndAlso e.Y < HeaderHeight Then Collapsed = Not _collapsed
            MyBase.OnMouseClick(e)
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            If hot <> (e.Y < HeaderHeight) Then
                hot = Not hot
                Cursor = If(hot, Cursors.Hand, Cursors.Default)
                Invalidate()
            End If
            MyBase.OnMouseMove(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
            hot = False
            Invalidate()
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            Dim h As ExpandoHeaderSettings = _customHeaderSettings
            Dim s As ExpandoSettings = _customSettings
            If Width <= 0 Then Return
            Dim header As New Rectangle(0, 0, Width, HeaderHeight)
            Using b As New LinearGradientBrush(header, h.NormalGradientStartColor, h.NormalGradientEndColor, LinearGradientMode.Horizontal)
                g.FillRectangle(b, header)
            End Using
            Dim titleRect As New Rectangle(6, 0, Width - 28, HeaderHeight)
            TextRenderer.DrawText(g, Text, If(h.TitleFont, Font), titleRect, If(hot, h.NormalTitleHotColor, h.NormalTitleColor), TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
            TextRenderer.DrawText(g, If(_collapsed, "+", "-"), If(h.TitleFont, Font), New Rectangle(Width - 22, 0, 18, HeaderHeight), If(hot, h.NormalTitleHotColor, h.NormalTitleColor), TextFormatFlags.VerticalCenter Or TextFormatFlags.HorizontalCenter)
            If _collapsed OrElse Height <= HeaderHeight Then Return
            Dim body As New Rectangle(0, HeaderHeight, Width, Height - HeaderHeight)
            Using b As New SolidBrush(s.NormalBackColor)
                g.FillRectangle(b, body)
            End Using
            Dim border As Border = s.NormalBorder
            Using b As New SolidBrush(s.NormalBorderColor)
                g.FillRectangle(b, 0, HeaderHeight, border.Left, body.Height)
                g.FillRectangle(b, Width - border.Right, HeaderHeight, border.Right, body.Height)
                g.FillRectangle(b, 0, HeaderHeight, Width, border.Top)
                g.FillRectangle(b, 0, Height - border.Bottom, Width, border.Bottom)
            End Using
        End Sub
    End Class

    ' Expando.CustomHeaderSettings: the header's colours and title.
    Public Class ExpandoHeaderSettings
        Public Property NormalGradientStartColor As Color = Color.White
        Public Property NormalGradientEndColor As Color = Color.FromArgb(199, 211, 247)
        Public Property NormalTitleColor As Color = Color.FromArgb(33, 93, 198)
        Public Property NormalTitleHotColor As Color = Color.FromArgb(66, 142, 255)
        Public Property TitleFont As Font
        ''' <summary>
        ''' NormalBackColor, SpecialBackColor, TitleGradient, TitleRadius and Margin are kept but
        ''' never read when painting here, unlike the real header settings.
        ''' </summary>
        Public Property NormalBackColor As Color
        Public Property SpecialBackColor As Color
        Public Property TitleGradient As Boolean
        Public Property TitleRadius As Integer
        Public Property Margin As Integer
    End Class

    ' Expando.CustomSettings: the body under the header and its border.
    Public Class ExpandoSettings
        Public Property NormalBackColor As Color = Color.FromArgb(214, 223, 247)
        Public Property NormalBorderColor As Color = Color.White
        Public Property NormalBorder As New Border(1, 0, 1, 1)
        ''' <summary>
        ''' Never read in this stub, which paints only the normal border and has no special groups.
        ''' </summary>
        Public Property SpecialBorderColor As Color
    End Class

    ' The width of each side of an Expando's border.
    Public Class Border
        Public Sub New(ByVal left As Integer, ByVal top As Integer, ByVal right As Integer, ByVal bottom As Integer)
            Me.Left = left
            Me.Top = top
            Me.Right = right
            Me.Bottom = bottom
        End Sub

        Public Property Left As Integer
        Public Property Top As Integer
        Public Property Right As Integer
        Public Property Bottom As Integer
    End Class

    Public Class ExpandoEventArgs
        Inherits EventArgs

        Public Sub New(ByVal expando As Expando)
            Me.Expando = expando
        End Sub

        Public ReadOnly Property Expando As Expando
    End Class

End Namespace
