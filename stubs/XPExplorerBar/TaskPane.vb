' Stand-in for the XPExplorerBar control library (not served by any registry): the task pane
' that stacks its Expandos one under the other, on a gradient or a back image.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace Global.XPExplorerBar

    Public Class TaskPane
        Inherits ScrollableControl
        Implements ISupportInitialize

        Private Const Gap As Integer = 12
        Private ReadOnly _expandos As ControlList(Of Expando)
        Private ReadOnly _customSettings As New TaskPaneSettings()

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            _expandos = New ControlList(Of Expando)(Me, AddressOf PerformLayout)
        End Sub

        Public ReadOnly Property Expandos() As ControlList(Of Expando)
            Get
                Return _expandos
            End Get
        End Property

        Public ReadOnly Property CustomSettings() As TaskPaneSettings
            Get
                Return _customSettings
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            PerformLayout()
        End Sub

        ' Each Expando spans the pane's width, less the margins, under the one before it.
        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            Dim y As Integer = Gap + AutoScrollPosition.Y
            For Each ex As Expando In _expandos
                ex.SetBounds(Gap, y, Math.Max(0, ClientSize.Width - 2 * Gap), ex.Height)
                y += ex.Height + Gap
            Next
            MyBase.OnLayout(e)
        End Sub

        Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
            Dim s As TaskPaneSettings = _customSettings
            If s.BackImage IsNot Nothing Then
                e.Graphics.DrawImage(s.BackImage, ClientRectangle)
            ElseIf ClientSize.Width > 0 AndAlso ClientSize.Height > 0 Then
                Using b As New LinearGradientBrush(ClientRectangle, s.GradientStartColor, s.GradientEndColor, s.GradientDirection)
                    e.Graphics.FillRectangle(b, ClientRectangle)
                End Using
            End If
        End Sub
    End Class

    ' TaskPane.CustomSettings: how the pane's background is painted.
    Public Class TaskPaneSettings
        Public Property BackImage As Image
        Public Property GradientStartColor As Color = Color.FromArgb(123, 162, 231)
        Public Property GradientEndColor As Color = Color.FromArgb(99, 117, 214)
        Public Property GradientDirection As LinearGradientMode = LinearGradientMode.Vertical
    End Class

    ' The Expandos of a pane and the Items of an Expando: each control added also becomes a
    ' child of the owner, which then lays itself out again.
    Public Class ControlList(Of T As Control)
        Inherits Collection(Of T)

        Private ReadOnly owner As Control
        Private ReadOnly changed As Action

        Friend Sub New(ByVal owner As Control, ByVal changed As Action)
            Me.owner = owner
            Me.changed = changed
        End Sub

        Public Sub AddRange(ByVal controls() As T)
            For Each c As T In controls
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            MyBase.InsertItem(index, item)
            owner.Controls.Add(item)
            changed()
        End Sub
    End Class

End Namespace
