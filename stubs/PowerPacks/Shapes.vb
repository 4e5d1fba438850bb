''' <summary>
''' Stand-in for the Microsoft.VisualBasic.PowerPacks library, which no registry serves. It holds only
''' what Form2 and its designer use: a round shape that shows a picture and raises Click, MouseEnter
''' and MouseLeave, and the control that holds, draws and hit-tests the shapes.
''' </summary>
Public MustInherit Class Shape

    Public Property Name As String
    Public Property Location As Point
    Public Property Size As Size
    Public Property BackgroundImage As Image
    Public Property BackgroundImageLayout As ImageLayout

    Public Event Click As EventHandler
    Public Event MouseEnter As EventHandler
    Public Event MouseLeave As EventHandler

    Friend MustOverride Function HitTest(ByVal p As Point) As Boolean

    Friend MustOverride Sub Draw(ByVal g As Graphics)

    Friend Sub RaiseClick()
        RaiseEvent Click(Me, EventArgs.Empty)
    End Sub

    Friend Sub RaiseMouseEnter()
        RaiseEvent MouseEnter(Me, EventArgs.Empty)
    End Sub

    Friend Sub RaiseMouseLeave()
        RaiseEvent MouseLeave(Me, EventArgs.Empty)
    End Sub
End Class

''' <summary>
''' An oval that fills its bounds. Stretch, the layout the designer sets, fills the oval with the
''' picture; any other layout draws the picture at its own size from the top left.
''' </summary>
Public Class OvalShape
    Inherits Shape

    Friend Overrides Function HitTest(ByVal p As Point) As Boolean
        Dim rx As Double = Size.Width / 2
        Dim ry As Double = Size.Height / 2
        Dim dx As Double = (p.X - Location.X - rx) / rx
        Dim dy As Double = (p.Y - Location.Y - ry) / ry
        Return dx * dx + dy * dy <= 1
    End Function

    Friend Overrides Sub Draw(ByVal g As Graphics)
        Dim bounds As New Rectangle(Location, Size)
        Using outline As New GraphicsPath
            outline.AddEllipse(bounds)
            g.SetClip(outline)
            If BackgroundImageLayout = ImageLayout.Stretch Then
                g.DrawImage(BackgroundImage, bounds)
            Else
                g.DrawImage(BackgroundImage, Location)
            End If
            g.ResetClip()
        End Using
        g.DrawEllipse(Pens.Black, bounds)
    End Sub
End Class

''' <summary>
''' The see-through control that holds the shapes. It passes the pointer on to the shape under it.
''' </summary>
Public Class ShapeContainer
    Inherits Control

    Public ReadOnly Property Shapes As New List(Of Shape)
    Private hovered As Shape

    Public Sub New()
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        BackColor = Color.Transparent
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each s As Shape In Shapes
            s.Draw(e.Graphics)
        Next
    End Sub

    Private Function ShapeAt(ByVal p As Point) As Shape
        Return Shapes.FindLast(Function(s) s.HitTest(p))
    End Function

    Private Sub Hover(ByVal s As Shape)
        If s Is hovered Then Return
        If hovered IsNot Nothing Then hovered.RaiseMouseLeave()
        hovered = s
        If s IsNot Nothing Then s.RaiseMouseEnter()
    End Sub

    Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        Hover(ShapeAt(e.Location))
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        MyBase.OnMouseLeave(e)
        Hover(Nothing)
    End Sub

    Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
        MyBase.OnMouseClick(e)
        Dim s As Shape = ShapeAt(e.Location)
        If s IsNot Nothing Then s.RaiseClick()
    End Sub
End Class
