''' <summary>
''' Drives the Form2 that the program starts, My.Forms.Form2, through its controls' own events.
''' </summary>
Public Class Form2Tests
    Implements IDisposable

    ''' <summary>
    ''' The program's default-instance collection, so the tests act on the same Form2, Form3 and
    ''' Form4 objects that the forms' own code reaches through My.Forms.
    ''' </summary>
    Private ReadOnly app As Clock_3._0_SE.My.MyProject.MyForms = Clock_3._0_SE.My.MyProject.Forms
    Private ReadOnly main As Form2

    ''' <summary>
    ''' Each test runs on a new instance of this class, so Show runs before every test on the Form2
    ''' that the default-instance property builds when it is first read.
    ''' </summary>
    Public Sub New()
        main = app.Form2
        main.Show()
    End Sub

    ''' <summary>
    ''' Setting a My.Forms property to Nothing disposes the form it holds. The next test's
    ''' constructor then reads a newly built Form2, and no form opened here carries over.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        app.Form2 = Nothing
        app.Form3 = Nothing
        app.Form4 = Nothing
    End Sub

    ''' <summary>
    ''' Raises an event of a control or timer through its own protected On... method.
    ''' </summary>
    Private Shared Sub Raise(ByVal target As Object, ByVal name As String, Optional ByVal e As EventArgs = Nothing)
        ' Looks up the non-public instance method named "On" plus the event name, such as OnClick
        ' or OnTick, and calls it with the given arguments, or with EventArgs.Empty when none are
        ' passed. If the type has no such method, GetMethod returns Nothing and the call throws
        ' NullReferenceException.
        target.GetType().GetMethod("On" & name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {If(e, EventArgs.Empty)})
    End Sub

    Private Shared Sub ClickAt(ByVal container As Control, ByVal x As Integer, ByVal y As Integer)
        ' A single left click with zero wheel delta at (x, y) in the container's own coordinates,
        ' which ShapeContainer.OnMouseClick hit-tests against its shapes.
        Raise(container, "MouseClick", New MouseEventArgs(MouseButtons.Left, 1, x, y, 0))
    End Sub

    Private Shared Function Center(ByVal container As Microsoft.VisualBasic.PowerPacks.ShapeContainer) As Point
        ' Only the first shape is used. Integer division puts the point within a pixel of the
        ' centre, which the ellipse test accepts; an oval at (10, 20) sized 30 by 40 gives (25,
        ' 40).
        Dim oval = container.Shapes(0)
        Return New Point(oval.Location.X + oval.Size.Width \ 2, oval.Location.Y + oval.Size.Height \ 2)
    End Function

    Private Function Find(ByVal name As String) As Control
        ' Searches nested children too and takes the first match, so a name that matches no
        ' control throws an index error instead of returning Nothing.
        Return main.Controls.Find(name, True)(0)
    End Function

    <Fact>
    Public Sub Start_ShowsTheWelcomePanelWithTheMenuHidden()
        Assert.True(main.Panel5.Visible)
        Assert.Equal("Welcome to Clock 3.0 SE", main.Label35.Text)
        Assert.False(main.Panel7.Visible)
    End Sub

    <Fact>
    Public Sub Oval_OpensTheMenuOnlyWhenClickedInsideIt_AndCloseMenuHidesIt()
        Dim oval = main.OvalShape6
        ' This point is inside the bounding box but outside the ellipse once the radii are large
        ' enough. For a 40 by 40 oval, dx = dy = (2 - 20) / 20 = -0.9, and 0.81 + 0.81 = 1.62 > 1,
        ' so no shape is hit.
        ClickAt(main.ShapeContainer6, oval.Location.X + 2, oval.Location.Y + 2)
        Assert.False(main.Panel7.Visible)

        Dim inside = Center(main.ShapeContainer6)
        ' The move goes through Hover, which raises MouseEnter on the oval; the leave below raises
        ' MouseLeave only because this move made the oval the hovered shape.
        Raise(main.ShapeContainer6, "MouseMove", New MouseEventArgs(MouseButtons.None, 0, inside.X, inside.Y, 0))
        Assert.Equal(Cursors.Hand, main.Cursor)
        ClickAt(main.ShapeContainer6, inside.X, inside.Y)
        Assert.True(main.Panel7.Visible)
        Raise(main.ShapeContainer6, "MouseLeave")
        Assert.Equal(Cursors.Default, main.Cursor)

        Raise(main.Label15, "Click")
        Assert.False(main.Panel7.Visible)
        Assert.True(main.Panel5.Visible)
    End Sub

    <Fact>
    Public Sub Pointer_HighlightsMenuEntriesAndTheRedX_AndShowsNoOverTheStatusStrip()
        ' Each entry is entered and then left before the next, so a colour left over from one
        ' entry cannot hide a missing reset on the next.
        For Each entry In {main.Label7, main.Label10, main.Label11, main.Label12, main.Label13, main.Label14, main.Label15}
            Raise(entry, "MouseEnter")
            Assert.Equal(Color.Blue, entry.BackColor)
            Raise(entry, "MouseLeave")
            Assert.Equal(Color.White, entry.BackColor)
        Next
        Raise(main.Label37, "MouseEnter")
        Assert.Equal(Color.Yellow, main.Label37.BackColor)
        Raise(main.StatusStrip1, "MouseEnter")
        Assert.Equal(Cursors.No, main.Cursor)
    End Sub

    ''' <summary>
    ''' Each row gives a menu entry, the strip it should show, the panel it should hide, the
    ''' container whose oval reopens the menu, and the strip's first item text.
    ''' </summary>
    <Theory>
    <InlineData("Label7", "StatusStrip5", "Panel5", "ShapeContainer5", "Currently Displaying Clock 3.0 SE")>
    <InlineData("Label13", "StatusStrip4", "Panel4", "ShapeContainer4", "Currently Displaying Callsign Region Map")>
    <InlineData("Label12", "StatusStrip3", "Panel3", "ShapeContainer3", "Currently Displaying Time Zone Map")>
    <InlineData("Label11", "StatusStrip1", "Panel1", "ShapeContainer1", "Currently Displaying StopClock")>
    <InlineData("Label10", "StatusStrip2", "Panel2", "ShapeContainer2", "Currently Displaying Timer")>
    Public Sub MenuEntry_ShowsItsView_WhoseOvalBringsBackTheMenu(ByVal entry As String, ByVal strip As String, ByVal cover As String, ByVal shapes As String, ByVal status As String)
        Raise(Find(entry), "Click")
        Dim shownStrip As StatusStrip = Find(strip)
        Assert.True(shownStrip.Visible)
        Assert.False(Find(cover).Visible)
        Assert.Equal(status, shownStrip.Items(0).Text)
        Assert.NotNull(shownStrip.Parent.BackgroundImage)
        Assert.False(main.Panel7.Visible)

        Dim inside = Center(Find(shapes))
        ClickAt(Find(shapes), inside.X, inside.Y)
        Assert.True(main.Panel7.Visible)
    End Sub

    <Theory>
    <InlineData("Atlantic", "Hawaii", -7)>
    <InlineData("Hawaii", "Atlantic", 7)>
    Public Sub Time_ShowsTheLocalHourMovedByTheTableOffset(ByVal location As String, ByVal display As String, ByVal offset As Integer)
        ' SelectedItem set to a string takes effect only if that string is one of the combo box's
        ' items.
        Raise(main.Label7, "Click")
        main.ComboBox2.SelectedItem = location
        main.ComboBox1.SelectedItem = display
        ' Reading Now on both sides of the tick lets either hour pass when the tick crosses an
        ' hour boundary: 23:59:59 with offset -7 gives 16, and 00:00:00 gives 17.
        Dim before = Now
        Raise(main.Clock, "Tick")
        Dim after = Now
        ' Adding 24 before Mod keeps the result in 0 to 23. Hour 3 with offset -7 gives (3 - 7 +
        ' 24) Mod 24 = 20, where VB's Mod alone would give -4.
        Assert.Contains(CInt(main.Label25.Text), {(before.Hour + offset + 24) Mod 24, (after.Hour + offset + 24) Mod 24})
        Assert.Contains(CInt(main.Label28.Text), {before.Minute, after.Minute})
    End Sub

    <Fact>
    Public Sub Time_KeepsTheHourWhileNoDisplayZoneIsChosen()
        main.ComboBox2.SelectedItem = "Central"
        main.ComboBox1.SelectedItem = "Eastern"
        Raise(main.Clock, "Tick")
        Dim shown = main.Label25.Text
        main.ComboBox1.SelectedItem = "Choose Time Zone"
        Raise(main.Clock, "Tick")
        Assert.Equal(shown, main.Label25.Text)
    End Sub

    <Fact>
    Public Sub StopClock_CountsUpRollsOverAt60IntoTheMinute_StopsAndResets()
        Raise(main.Label11, "Click")
        ' Ticks are raised directly from here on, so the timers' real intervals play no part.
        main.Button1.PerformClick()
        Assert.True(main.StopClockSec.Enabled And main.StopClockMin.Enabled)
        For i = 1 To 59
            Raise(main.StopClockSec, "Tick")
        Next
        Assert.Equal("59", main.Label4.Text)
        Raise(main.StopClockMin, "Tick")
        Assert.Equal("00", main.Label5.Text)
        ' After 59 second ticks and one minute tick, the next second tick is expected to move the
        ' minute to "1" and the seconds back to "0", without padding.
        Raise(main.StopClockSec, "Tick")
        Assert.Equal({"1", "0"}, {main.Label5.Text, main.Label4.Text})

        main.Button2.PerformClick()
        Assert.False(main.StopClockSec.Enabled Or main.StopClockMin.Enabled)
        main.Button3.PerformClick()
        Assert.Equal({"0", "0"}, {main.Label5.Text, main.Label4.Text})
    End Sub

    <Fact>
    Public Sub Timer_CountsDownFromTheSetNumberAndStopsAtZero_AndSetsOnlyANumber()
        Raise(main.Label10, "Click")
        main.TextBox1.Text = "2"
        main.Button4.PerformClick()
        Assert.Equal("2", main.Label2.Text)
        main.Button5.PerformClick()
        Raise(main.TimerSec, "Tick")
        Assert.Equal("1", main.Label2.Text)
        Assert.True(main.TimerSec.Enabled)
        Raise(main.TimerSec, "Tick")
        Assert.Equal("0", main.Label2.Text)
        Assert.False(main.TimerSec.Enabled)

        ' Input that is not a number is expected to leave the label at its last value.
        main.TextBox1.Text = "abc"
        main.Button4.PerformClick()
        Assert.Equal("0", main.Label2.Text)
    End Sub

    <Fact>
    Public Sub StandBy_HidesForm2AndForm3WithoutClosingThem()
        Raise(main.Label37, "Click")
        ' Reading app.Form3 returns the instance the red X showed, as long as that click created
        ' it.
        Dim ask As Form3 = app.Form3
        Raise(main.Label14, "Click")
        Assert.False(main.Visible Or ask.Visible)
        Assert.False(main.IsDisposed Or ask.IsDisposed)
        Assert.True(main.Clock.Enabled)
    End Sub

    <Fact>
    Public Sub RedX_OpensForm3_WhoseNoClosesOnlyItself()
        Raise(main.Label37, "Click")
        Dim ask As Form3 = app.Form3
        Assert.True(ask.Visible)
        ask.Button2.PerformClick()
        Assert.True(ask.IsDisposed)
        Assert.True(main.Visible)
    End Sub

    <Fact>
    Public Sub Form3Yes_ClosesEveryForm()
        ' Opening Form4 first leaves three forms open, so the emptiness check covers more than
        ' Form2 and Form3.
        Raise(main.LinkLabel1, "LinkClicked", New LinkLabelLinkClickedEventArgs(main.LinkLabel1.Links(0)))
        Raise(main.Label37, "Click")
        app.Form3.Button1.PerformClick()
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub Link_OpensForm4()
        Raise(main.LinkLabel1, "LinkClicked", New LinkLabelLinkClickedEventArgs(main.LinkLabel1.Links(0)))
        Assert.True(app.Form4.Visible)
        Assert.Equal("www.sample-programs.example", app.Form4.Label2.Text)
    End Sub
End Class
