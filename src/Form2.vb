''' <summary>
''' Runs one window that holds three timer-driven tools and a set of panels that the user switches
''' between. A stopwatch counts in Label4 and Label5. A countdown runs Label2 down from a number
''' copied out of TextBox1. A clock shows the hour in one of seven named zones, worked out from the
''' local hour and the two combo box choices. Every count lives only as label text and is converted
''' to a number on each tick, so the labels are the shared state and must keep holding numbers. The
''' oval shapes show all seven panels, other labels show subsets of them, and a few labels and a
''' link show or hide Form3, Form4 and Form1.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' Makes all seven panels visible, Panel7 included, which Form2_Load hides. OvalShape2 to
    ''' OvalShape6 do exactly the same, so any oval restores the full layout after the labels below
    ''' have hidden panels.
    ''' </summary>
    Private Sub OvalShape1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OvalShape1.Click
        Panel1.Visible = True
        Panel2.Visible = True
        Panel3.Visible = True
        Panel4.Visible = True
        Panel5.Visible = True
        Panel6.Visible = True
        Panel7.Visible = True

    End Sub

    ''' <summary>
    ''' Sets the cursor on the form rather than on the shape. MouseLeave therefore has to put the
    ''' default back, and each oval has its own pair of handlers doing this.
    ''' </summary>
    Private Sub OvalShape1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OvalShape1.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub OvalShape1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OvalShape1.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Shows the "not allowed" cursor while the pointer is over StatusStrip1. Like the oval
    ''' handlers, it changes the form-wide cursor, and the MouseLeave handler below restores the
    ''' default.
    ''' </summary>
    Private Sub StatusStrip1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusStrip1.MouseEnter
        Me.Cursor = Cursors.No

    End Sub

    Private Sub StatusStrip1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusStrip1.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Label4 is the seconds count to the right of the colon. Its text converts to a number, so
    ''' "00" + 1 gives 1. The rollover to 0 happens in the same tick, so 60 is never shown, and it
    ''' adds the minute.
    ''' </summary>
    Private Sub StopClockSec_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopClockSec.Tick
        Label4.Text = Label4.Text + 1
        ' Worked example: at 2:59 this tick makes Label4 60. The same tick resets it to 0 and
        ' calls StopClockMin_Tick, which lifts Label5 to 3, so the display goes from 2:59 straight
        ' to 3:0. The text is an unpadded number, not "00".
        If Label4.Text = 60 Then
            Label4.Text = 0
            ' Hands on the same sender and e, which StopClockMin_Tick never reads, so calling it
            ' directly from here is enough to advance the minutes.
            StopClockMin_Tick(sender, e)
        End If

    End Sub
    ''' <summary>
    ''' Minutes come from the seconds rollover, so stopping, starting and resetting keep them in
    ''' step with the seconds. They have no upper limit.
    ''' </summary>
    Private Sub StopClockMin_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Like the seconds, this adds 1 to the displayed text converted to a number, so whatever
        ' Label5 shows is the running total. Button3 is the code here that sets it back to 0.
        Label5.Text = Label5.Text + 1

    End Sub

    ''' <summary>
    ''' Enabling a running timer does not restart it. After Button2 stops both timers, this starts a
    ''' full new interval for each, and the seconds continue from their shown value.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        StopClockMin.Enabled = True
        StopClockSec.Enabled = True
    End Sub

    ''' <summary>
    ''' Pauses by disabling both timers while both labels keep their values. Button1 then resumes
    ''' from the shown time, and Button3 is needed to clear it.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        StopClockMin.Enabled = False
        StopClockSec.Enabled = False
    End Sub

    ''' <summary>
    ''' Clears only the labels and leaves the timers as they are, so a running stopwatch goes on
    ''' counting from 0 on its next tick. Assigning the Integer 0 makes each text "0".
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Label4.Text = 0
        Label5.Text = 0
    End Sub

    Private Sub Form2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Enter
        Me.Visible = True
    End Sub

    Private Sub Form2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress

    End Sub

    ''' <summary>
    ''' Label2's text is converted to a number on every tick; Button4 lets only numbers into it. A
    ''' start value of 0 or less stops after one tick, below 0.
    ''' </summary>
    Private Sub TimerSec_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerSec.Tick
        Label2.Text = Label2.Text - 1

        ' Compares the converted number, not the text. Worked example: starting from 3, the ticks
        ' show 2, 1 and then 0, and the timer turns itself off on the tick that shows 0. Button5
        ' must be pressed again for any further counting.
        If Label2.Text <= 0 Then
            TimerSec.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Only a number is copied, because TimerSec converts Label2's text on every tick. Other text
    ''' leaves Label2 as it was.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' IsNumeric also accepts a fractional value in the current culture's format. The countdown
        ' then still steps by 1 from it, for example 2.5, 1.5, 0.5, -0.5, and stops on the first
        ' value at or below 0.
        If IsNumeric(TextBox1.Text) Then Label2.Text = TextBox1.Text
    End Sub

    ''' <summary>
    ''' Label2 is not reset here, so Start resumes from the shown value. If Button4 was never
    ''' pressed, "00" becomes -1 on the first tick, and the count stops there.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        TimerSec.Enabled = True
    End Sub

    Private Sub TimerFlash_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerFlash.Tick

        If Label2.Visible = True Then
            Label2.Visible = False
        Else
            Label2.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' The blue-on-hover, white-on-leave pair is repeated below for Label10 to Label15, and again
    ''' in the handlers further down that carry Handles clauses.
    ''' </summary>
    Private Sub Label7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label7.BackColor = Color.Blue
    End Sub

    Private Sub Label7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label7.BackColor = Color.White
    End Sub

    Private Sub Label10_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label10.BackColor = Color.Blue
    End Sub

    Private Sub Label10_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label10.BackColor = Color.White
    End Sub

    Private Sub Label11_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label11.BackColor = Color.Blue
    End Sub

    Private Sub Label11_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label11.BackColor = Color.White
    End Sub

    Private Sub Label12_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label12.BackColor = Color.Blue
    End Sub

    Private Sub Label12_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label12.BackColor = Color.White
    End Sub

    Private Sub Label13_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label13.BackColor = Color.Blue
    End Sub

    Private Sub Label13_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label13.BackColor = Color.White
    End Sub

    Private Sub Label14_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label14.BackColor = Color.Blue
    End Sub

    Private Sub Label14_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label14.BackColor = Color.White
    End Sub

    Private Sub Label15_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label15.BackColor = Color.Blue
    End Sub

    Private Sub Label15_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label15.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Hides Panel1 to Panel5 and shows Panel6, while Panel7 keeps whatever visibility it had. The
    ''' handlers further down set all seven panels explicitly.
    ''' </summary>
    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel1.Visible = False
        Panel2.Visible = False
        Panel3.Visible = False
        Panel4.Visible = False
        Panel5.Visible = False
        Panel6.Visible = True

    End Sub

    ''' <summary>
    ''' Panel7 starts hidden whatever the designer set. Among the handlers here, it is shown again
    ''' by the oval shapes' Click handlers, each of which sets it visible.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Panel7.Visible = False
    End Sub

    ''' <summary>
    ''' Hides Form1's default instance and this form without closing either. Both stay in memory
    ''' with their control values intact and can be shown again.
    ''' </summary>
    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form1.Visible = False
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' Among Panel1 to Panel5, shows Panel3 alone. Panel6 and Panel7 are not touched, so they keep
    ''' their current visibility.
    ''' </summary>
    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel3.Visible = True
        Panel2.Visible = False
        Panel4.Visible = False
        Panel1.Visible = False
        Panel5.Visible = False

    End Sub

    ''' <summary>
    ''' Among Panel1 to Panel5, shows Panel2 alone. Panel6 and Panel7 keep their current visibility.
    ''' </summary>
    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel1.Visible = False
        Panel2.Visible = True
        Panel3.Visible = False
        Panel4.Visible = False
        Panel5.Visible = False
    End Sub

    ''' <summary>
    ''' Hides Panel1 to Panel5 and leaves Panel6 and Panel7 as they were.
    ''' </summary>
    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel1.Visible = False
        Panel2.Visible = False
        Panel3.Visible = False
        Panel4.Visible = False
        Panel5.Visible = False
    End Sub

    ''' <summary>
    ''' Among Panel1 to Panel5, shows Panel1 alone. Panel6 and Panel7 keep their current visibility.
    ''' </summary>
    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel1.Visible = True
        Panel2.Visible = False
        Panel3.Visible = False
        Panel4.Visible = False
        Panel5.Visible = False

    End Sub

    ''' <summary>
    ''' Hides Panel5 only, leaving the other six panels unchanged.
    ''' </summary>
    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel5.Visible = False
    End Sub

    ''' <summary>
    ''' Rebuilds the displayed hour on every Clock tick. The local hour is treated as the time in
    ''' the "My Location" zone and shifted by the whole-hour difference to the displayed zone.
    ''' Minutes and seconds are copied straight from local time, because every zone pair handled
    ''' here differs only by whole hours.
    ''' </summary>
    Private Sub Clock_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clock.Tick
        Dim DisplayTimeZone As String
        Dim LocationTimeZone As String

        ' ComboBox1 sits beside "Currently Displaying Time Zone" and ComboBox2 beside "My
        ' Location". If either list has nothing selected, or shows "Choose Time Zone", no branch
        ' matches and the hour from the previous tick stays.
        DisplayTimeZone = ComboBox1.SelectedItem
        LocationTimeZone = ComboBox2.SelectedItem

        ' Minute and Second are Integers written as text without padding, so five past the hour
        ' shows "5", not "05".
        Label28.Text = My.Computer.Clock.LocalTime.Minute
        Label29.Text = My.Computer.Clock.LocalTime.Second

        ' The 49 location and display pairs (seven by seven) are all distinct and each has its own
        ' If block, so at most one branch takes effect on a tick. A pair that matches nothing
        ' leaves the hour untouched.
        If LocationTimeZone = "Atlantic" And DisplayTimeZone = "Atlantic" Then

            Label25.Text = My.Computer.Clock.LocalTime.Hour
            Label28.Text = My.Computer.Clock.LocalTime.Minute
            Label29.Text = My.Computer.Clock.LocalTime.Second
        End If

        ' Each offset equals the location's hours behind Atlantic minus the display's, using
        ' Atlantic 0, Eastern 1, Central 2, Mountain 3, Pacific 4, Alaska 5 and Hawaii 7. For
        ' example, Atlantic to Eastern is 0 - 1 = -1, and Central to Hawaii is 2 - 7 = -5.
        If LocationTimeZone = "Atlantic" And DisplayTimeZone = "Eastern" Then

            ' The Atlantic and Eastern location branches write Label25 directly, before any
            ' wrapping. The label can therefore briefly hold a value outside 0 to 23, such as 0 -
            ' 1 = -1 at local midnight, until the Mod step at the end of the method corrects it.
            Label25.Text = My.Computer.Clock.LocalTime.Hour - 1

        End If

        If LocationTimeZone = "Atlantic" And DisplayTimeZone = "Central" Then

            Label25.Text = My.Computer.Clock.LocalTime.Hour - 2

        End If

        If LocationTimeZone = "Atlantic" And DisplayTimeZone = "Mountain" Then

            Label25.Text = My.Computer.Clock.LocalTime.Hour - 3

        End If

        If LocationTimeZone = "Atlantic" And DisplayTimeZone = "Pacific" Then

            Label25.Text = My.Computer.Clock.LocalTime.Hour - 4

        End If

        If LocationTimeZone = "Atlantic" And DisplayTimeZone = "Alaska" Then

            Label25.Text = My.Computer.Clock.LocalTime.Hour - 5

        End If

        If LocationTimeZone = "Atlantic" And DisplayTimeZone = "Hawaii" Then

            ' Worked example: at local hour 3 this writes -4, which carries through TimeNow and
            ' becomes (-4 + 24) Mod 24 = 20.
            Label25.Text = My.Computer.Clock.LocalTime.Hour - 7

        End If

        If LocationTimeZone = "Eastern" And DisplayTimeZone = "Atlantic" Then

            ' At local hour 23 this writes 24, which the final step turns into 0.
            Label25.Text = My.Computer.Clock.LocalTime.Hour + 1

        End If

        If LocationTimeZone = "Eastern" And DisplayTimeZone = "Eastern" Then

            Label25.Text = My.Computer.Clock.LocalTime.Hour

        End If

        If LocationTimeZone = "Eastern" And DisplayTimeZone = "Central" Then

            Label25.Text = My.Computer.Clock.LocalTime.Hour - 1

        End If

        If LocationTimeZone = "Eastern" And DisplayTimeZone = "Mountain" Then

            Label25.Text = My.Computer.Clock.LocalTime.Hour - 2

        End If

        If LocationTimeZone = "Eastern" And DisplayTimeZone = "Pacific" Then

            Label25.Text = My.Computer.Clock.LocalTime.Hour - 3

        End If

        If LocationTimeZone = "Eastern" And DisplayTimeZone = "Alaska" Then

            Label25.Text = My.Computer.Clock.LocalTime.Hour - 4

        End If

        If LocationTimeZone = "Eastern" And DisplayTimeZone = "Hawaii" Then

            Label25.Text = My.Computer.Clock.LocalTime.Hour - 6

        End If

        ' Every later branch uses the local hour read once here.
        Dim LocalHour As Integer
        LocalHour = My.Computer.Clock.LocalTime.Hour

        If LocationTimeZone = "Central" And DisplayTimeZone = "Atlantic" Then

            ' The Central and Mountain location branches still write Label25 directly. They differ
            ' from the branches above only in using the single LocalHour reading.
            Label25.Text = LocalHour + 2

        End If

        If LocationTimeZone = "Central" And DisplayTimeZone = "Eastern" Then

            Label25.Text = LocalHour + 1


        End If

        If LocationTimeZone = "Central" And DisplayTimeZone = "Central" Then

            Label25.Text = LocalHour

        End If

        If LocationTimeZone = "Central" And DisplayTimeZone = "Mountain" Then

            Label25.Text = LocalHour - 1

        End If

        If LocationTimeZone = "Central" And DisplayTimeZone = "Pacific" Then

            Label25.Text = LocalHour - 2
        End If

        If LocationTimeZone = "Central" And DisplayTimeZone = "Alaska" Then

            Label25.Text = LocalHour - 3
        End If

        If LocationTimeZone = "Central" And DisplayTimeZone = "Hawaii" Then

            Label25.Text = LocalHour - 5
        End If

        If LocationTimeZone = "Mountain" And DisplayTimeZone = "Atlantic" Then

            Label25.Text = LocalHour + 3

        End If


        If LocationTimeZone = "Mountain" And DisplayTimeZone = "Eastern" Then

            Label25.Text = LocalHour + 2

        End If


        If LocationTimeZone = "Mountain" And DisplayTimeZone = "Central" Then

            Label25.Text = LocalHour + 1

        End If

        If LocationTimeZone = "Mountain" And DisplayTimeZone = "Mountain" Then

            Label25.Text = LocalHour

        End If

        If LocationTimeZone = "Mountain" And DisplayTimeZone = "Pacific" Then

            Label25.Text = LocalHour - 1

        End If


        If LocationTimeZone = "Mountain" And DisplayTimeZone = "Alaska" Then

            Label25.Text = LocalHour - 2

        End If


        If LocationTimeZone = "Mountain" And DisplayTimeZone = "Hawaii" Then

            Label25.Text = LocalHour - 4


        End If

        ' Starts from Label25's current text. If a Pacific, Alaska or Hawaii location matches
        ' below, this value is overwritten. Otherwise it carries the raw hour written above, or,
        ' when no branch matched, the hour from the previous tick. A text that cannot convert to
        ' Integer would throw here.
        Dim TimeNow As Integer = Label25.Text

        If LocationTimeZone = "Pacific" And DisplayTimeZone = "Atlantic" Then

            ' From here on the branches set TimeNow instead of the label, and Label25 receives the
            ' wrapped value once at the end.
            TimeNow = LocalHour + 4

        End If

        If LocationTimeZone = "Pacific" And DisplayTimeZone = "Eastern" Then

            TimeNow = LocalHour + 3

        End If

        If LocationTimeZone = "Pacific" And DisplayTimeZone = "Central" Then

            TimeNow = LocalHour + 2

        End If

        If LocationTimeZone = "Pacific" And DisplayTimeZone = "Mountain" Then

            TimeNow = LocalHour + 1

        End If

        If LocationTimeZone = "Pacific" And DisplayTimeZone = "Pacific" Then

            TimeNow = LocalHour

        End If


        If LocationTimeZone = "Pacific" And DisplayTimeZone = "Alaska" Then

            TimeNow = LocalHour - 1

        End If


        If LocationTimeZone = "Pacific" And DisplayTimeZone = "Hawaii" Then

            TimeNow = LocalHour - 3

        End If


        If LocationTimeZone = "Alaska" And DisplayTimeZone = "Atlantic" Then

            TimeNow = LocalHour + 5

        End If

        If LocationTimeZone = "Alaska" And DisplayTimeZone = "Eastern" Then

            TimeNow = LocalHour + 4

        End If

        If LocationTimeZone = "Alaska" And DisplayTimeZone = "Central" Then

            TimeNow = LocalHour + 3

        End If

        If LocationTimeZone = "Alaska" And DisplayTimeZone = "Mountain" Then

            TimeNow = LocalHour + 2

        End If

        If LocationTimeZone = "Alaska" And DisplayTimeZone = "Pacific" Then

            TimeNow = LocalHour + 1

        End If

        If LocationTimeZone = "Alaska" And DisplayTimeZone = "Alaska" Then

            TimeNow = LocalHour

        End If


        If LocationTimeZone = "Alaska" And DisplayTimeZone = "Hawaii" Then

            TimeNow = LocalHour - 2

        End If

        If LocationTimeZone = "Hawaii" And DisplayTimeZone = "Atlantic" Then

            ' This is the largest positive shift: at local hour 20 it gives 27, which the final
            ' step turns into (27 + 24) Mod 24 = 3.
            TimeNow = LocalHour + 7

        End If


        If LocationTimeZone = "Hawaii" And DisplayTimeZone = "Eastern" Then

            TimeNow = LocalHour + 6

        End If

        If LocationTimeZone = "Hawaii" And DisplayTimeZone = "Central" Then

            TimeNow = LocalHour + 5

        End If

        If LocationTimeZone = "Hawaii" And DisplayTimeZone = "Mountain" Then

            TimeNow = LocalHour + 4

        End If

        If LocationTimeZone = "Hawaii" And DisplayTimeZone = "Pacific" Then

            TimeNow = LocalHour + 3

        End If

        If LocationTimeZone = "Hawaii" And DisplayTimeZone = "Alaska" Then

            TimeNow = LocalHour + 2

        End If


        If LocationTimeZone = "Hawaii" And DisplayTimeZone = "Hawaii" Then

            TimeNow = LocalHour

        End If

        ' Adds 24 before Mod because Visual Basic's Mod keeps the sign of its left operand. On its
        ' own, -4 Mod 24 would stay -4, while (-4 + 24) Mod 24 gives 20. Branch results lie
        ' between -7 and 30, so this puts them in 0 to 23.
        Label25.Text = (TimeNow + 24) Mod 24

    End Sub

    ''' <summary>
    ''' Same effect as Label17_Click, and Label19_Click to Label22_Click below repeat it: Panel6 is
    ''' the only one of the first six left visible, and Panel7 is untouched.
    ''' </summary>
    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel1.Visible = False
        Panel2.Visible = False
        Panel3.Visible = False
        Panel4.Visible = False
        Panel5.Visible = False
        Panel6.Visible = True

    End Sub

    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel1.Visible = False
        Panel2.Visible = False
        Panel3.Visible = False
        Panel4.Visible = False
        Panel5.Visible = False
        Panel6.Visible = True
    End Sub

    Private Sub Label20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel1.Visible = False
        Panel2.Visible = False
        Panel3.Visible = False
        Panel4.Visible = False
        Panel5.Visible = False
        Panel6.Visible = True

    End Sub

    Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel1.Visible = False
        Panel2.Visible = False
        Panel3.Visible = False
        Panel4.Visible = False
        Panel5.Visible = False
        Panel6.Visible = True
    End Sub

    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel1.Visible = False
        Panel2.Visible = False
        Panel3.Visible = False
        Panel4.Visible = False
        Panel5.Visible = False
        Panel6.Visible = True
    End Sub

    ''' <summary>
    ''' Identical to OvalShape1_Click. The six ovals are interchangeable ways back to the layout
    ''' with every panel visible.
    ''' </summary>
    Private Sub OvalShape2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OvalShape2.Click
        Panel1.Visible = True
        Panel2.Visible = True
        Panel3.Visible = True
        Panel4.Visible = True
        Panel5.Visible = True
        Panel6.Visible = True
        Panel7.Visible = True
    End Sub

    Private Sub OvalShape2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OvalShape2.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub OvalShape2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OvalShape2.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub OvalShape3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OvalShape3.Click
        Panel1.Visible = True
        Panel2.Visible = True
        Panel3.Visible = True
        Panel4.Visible = True
        Panel5.Visible = True
        Panel6.Visible = True
        Panel7.Visible = True

    End Sub

    Private Sub OvalShape3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OvalShape3.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub OvalShape3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OvalShape3.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub OvalShape4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OvalShape4.Click
        Panel1.Visible = True
        Panel2.Visible = True
        Panel3.Visible = True
        Panel4.Visible = True
        Panel5.Visible = True
        Panel6.Visible = True
        Panel7.Visible = True
    End Sub

    Private Sub OvalShape4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OvalShape4.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub OvalShape4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OvalShape4.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub OvalShape5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OvalShape5.Click
        Panel1.Visible = True
        Panel2.Visible = True
        Panel3.Visible = True
        Panel4.Visible = True
        Panel5.Visible = True
        Panel6.Visible = True
        Panel7.Visible = True
    End Sub

    Private Sub OvalShape5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OvalShape5.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub OvalShape5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OvalShape5.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub OvalShape6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OvalShape6.Click
        Panel1.Visible = True
        Panel2.Visible = True
        Panel3.Visible = True
        Panel4.Visible = True
        Panel5.Visible = True
        Panel6.Visible = True
        Panel7.Visible = True

    End Sub

    Private Sub OvalShape6_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OvalShape6.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub OvalShape6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OvalShape6.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Hides this form and Form3's default instance without closing them. Referring to Form3
    ''' creates that default instance if it does not exist yet, then keeps it hidden, so Label37 can
    ''' later show it with its state intact.
    ''' </summary>
    Private Sub Label14_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        Me.Visible = False
        Form3.Visible = False
    End Sub

    Private Sub Label14_MouseEnter1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.MouseEnter
        Label14.BackColor = Color.Blue
    End Sub

    Private Sub Label14_MouseLeave1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.MouseLeave
        Label14.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Shows Form3's default instance without blocking this form. While that window stays open,
    ''' repeated clicks bring up the same window rather than new copies.
    ''' </summary>
    Private Sub Label37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label37.Click
        Form3.Show()
    End Sub

    ''' <summary>
    ''' Uses yellow on hover and Transparent on leave, unlike the blue and white pairs the other
    ''' labels use.
    ''' </summary>
    Private Sub Label37_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label37.MouseEnter
        Label37.BackColor = Color.Yellow
    End Sub

    Private Sub Label37_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label37.MouseLeave
        Label37.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' Shows Panel1 to Panel4 and Panel6 and hides Panel5 and Panel7. Because all seven panels are
    ''' set, the result does not depend on which panels were visible before.
    ''' </summary>
    Private Sub Label7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Panel7.Visible = False
        Panel6.Visible = True
        Panel5.Visible = False
        Panel4.Visible = True
        Panel3.Visible = True
        Panel2.Visible = True
        Panel1.Visible = True
    End Sub

    Private Sub Label7_MouseEnter1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseEnter
        Label7.BackColor = Color.Blue
    End Sub

    Private Sub Label7_MouseLeave1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseLeave
        Label7.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Label10, Label12 and Label13 form a ladder: they show the first one, two and three panels
    ''' respectively and hide all the others, Panel7 included.
    ''' </summary>
    Private Sub Label13_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        Panel1.Visible = True
        Panel2.Visible = True
        Panel3.Visible = True
        Panel4.Visible = False
        Panel5.Visible = False
        Panel6.Visible = False
        Panel7.Visible = False
    End Sub

    Private Sub Label13_MouseEnter1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.MouseEnter
        Label13.BackColor = Color.Blue
    End Sub

    Private Sub Label13_MouseLeave1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.MouseLeave
        Label13.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Shows Panel1 and Panel2 only and hides the rest. This is the two-panel step of the ladder
    ''' described at Label13_Click_1.
    ''' </summary>
    Private Sub Label12_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        Panel1.Visible = True
        Panel2.Visible = True
        Panel3.Visible = False
        Panel4.Visible = False
        Panel5.Visible = False
        Panel6.Visible = False
        Panel7.Visible = False
    End Sub

    Private Sub Label12_MouseEnter1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.MouseEnter
        Label12.BackColor = Color.Blue
    End Sub

    Private Sub Label12_MouseLeave1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.MouseLeave
        Label12.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Hides all seven panels. The oval shapes and the Label7, Label10, Label12 and Label13
    ''' handlers show panels again.
    ''' </summary>
    Private Sub Label11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        Panel1.Visible = False
        Panel2.Visible = False
        Panel3.Visible = False
        Panel4.Visible = False
        Panel5.Visible = False
        Panel6.Visible = False
        Panel7.Visible = False
    End Sub

    Private Sub Label11_MouseEnter1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.MouseEnter
        Label11.BackColor = Color.Blue
    End Sub

    Private Sub Label11_MouseLeave1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.MouseLeave
        Label11.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Shows Panel1 alone. This is the first step of the ladder, with all six other panels hidden.
    ''' </summary>
    Private Sub Label10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        Panel1.Visible = True
        Panel2.Visible = False
        Panel3.Visible = False
        Panel4.Visible = False
        Panel5.Visible = False
        Panel6.Visible = False
        Panel7.Visible = False
    End Sub

    Private Sub Label10_MouseEnter1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.MouseEnter
        Label10.BackColor = Color.Blue
    End Sub

    Private Sub Label10_MouseLeave1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.MouseLeave
        Label10.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Hides Panel7 alone and leaves the other six panels as they were.
    ''' </summary>
    Private Sub Label15_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        Panel7.Visible = False

    End Sub

    Private Sub Label15_MouseEnter1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.MouseEnter
        Label15.BackColor = Color.Blue
    End Sub

    Private Sub Label15_MouseLeave1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.MouseLeave
        Label15.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Opens Form4's default instance without hiding this form. While it is open, clicking again
    ''' shows the same window.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Form4.Show()
    End Sub
End Class
