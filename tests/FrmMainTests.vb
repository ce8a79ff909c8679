''' <summary>
''' Tests frmMain's keyboard, gravity and teleport-pad behaviour with xUnit, each test building its
''' own form and disposing it at the end. Tests drive the form by setting control properties
''' directly or through TestForm's key and click entry points. They then check the character's
''' position, sprite, labels and timers. Tests that depend on timers show the form and call
''' PumpUntil so the ticks happen. The others assert straight after the key press or property
''' change, so those reactions must happen at once. A character resting on the first floor sits one
''' pixel above it, at Top 47.
''' </summary>
Public Class FrmMainTests

    ' frmMain as the program builds it, with the form's own key and click entry points opened to the tests.
    Private Class TestForm
        Inherits frmMain

        ''' <summary>
        ''' OnKeyDown is called directly, so the form's key handling runs without needing focus.
        ''' </summary>
        Sub Press(ByVal key As Keys)
            OnKeyDown(New KeyEventArgs(key))
        End Sub

        ''' <summary>
        ''' Key release is what returns lblDirection to "stopped".
        ''' </summary>
        Sub Release(ByVal key As Keys)
            OnKeyUp(New KeyEventArgs(key))
        End Sub

        ''' <summary>
        ''' InvokeOnClick raises picTeleTop1's Click as though the pad were clicked.
        ''' </summary>
        Sub ClickPad()
            InvokeOnClick(picTeleTop1, EventArgs.Empty)
        End Sub
    End Class

    ' Pumps the form's messages, so its timers tick, until done or five seconds have passed.
    Private Shared Sub PumpUntil(ByVal done As Func(Of Boolean))
        ' The limit stops a timer that never stops from hanging the run. The tests assert
        ' afterwards, so a timeout still fails.
        Dim limit As Date = Now.AddSeconds(5)
        Do Until done() OrElse Now > limit
            ' DoEvents lets queued timer ticks run on this thread, and the 10 ms sleep keeps the
            ' loop from spinning.
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Private Shared Function Colour(ByVal picture As Image) As Color
        ' Image.FromFile returns a new object on each call, so sprites are compared by their
        ' top-left pixel rather than by reference.
        Return CType(picture, Bitmap).GetPixel(0, 0)
    End Function

    <Fact>
    Sub StartShowsTheLevel()
        Using form As New frmMain
            form.Show()
            Assert.True(form.Visible)
            Assert.Equal("Animation Test", form.Text)
            Assert.NotNull(form.picCharacter.Image)
            Assert.NotNull(form.picFloor1.BackgroundImage)
            Assert.NotNull(form.picTeleTop1.Image)
        End Using
    End Sub

    <Theory>
    <InlineData(Keys.Left, -8, 0, "left", "charMOVELEFTA.gif")>
    <InlineData(Keys.Up, 0, -32, "up", "charJUMP.gif")>
    <InlineData(Keys.Right, 8, 0, "right", "charMOVERIGHTA.gif")>
    <InlineData(Keys.Down, 0, 8, "down", "charBACKA.gif")>
    Sub ArrowKeyMovesTheCharacter(ByVal key As Keys, ByVal dx As Integer, ByVal dy As Integer, ByVal direction As String, ByVal sprite As String)
        Using form As New TestForm
            ' Away from the first floor, which would pull a character back onto it.
            form.picCharacter.Location = New Point(300, 200)
            ' Each arrow key should take exactly one step. For example, Right from (300,200)
            ' should give (308,200), and Up should jump 32 pixels to (300,168).
            form.Press(key)
            Assert.Equal(New Point(300 + dx, 200 + dy), form.picCharacter.Location)
            ' The label shows the numeric key code, for example "37" for Keys.Left.
            Assert.Equal(CStr(CInt(key)), form.lblKeyNum.Text)
            Assert.Equal(direction, form.lblDirection.Text)
            Assert.Equal(CStr(form.picCharacter.Height), form.lblCharHeight.Text)
            Assert.Equal(CStr(form.picCharacter.Width), form.lblCharWidth.Text)
            Assert.Equal(Colour(Image.FromFile(sprite)), Colour(form.picCharacter.Image))
            form.Release(key)
            Assert.Equal("stopped", form.lblDirection.Text)
        End Using
    End Sub

    <Fact>
    Sub OtherKeyOnlyShowsItsCode()
        Using form As New TestForm
            Dim start As Point = form.picCharacter.Location
            Dim sprite As Image = form.picCharacter.Image
            form.Press(Keys.A)
            Assert.Equal("65", form.lblKeyNum.Text)
            Assert.Equal(start, form.picCharacter.Location)
            ' Assert.Same requires the very same Image object, not just an equal-looking one.
            Assert.Same(sprite, form.picCharacter.Image)
        End Using
    End Sub

    <Fact>
    Sub PadClickBeamsTheCharacterToTheFarRoom()
        Using form As New TestForm
            form.Show()
            Dim padStart As Point = form.picTeleTop1.Location
            ' A smaller Y is higher on screen, so the lowest Top the pad reaches is its peak.
            Dim highest As Integer = padStart.Y
            ' Off the first floor, so gravity is running when the character is beamed.
            form.picCharacter.Location = New Point(300, 200)
            form.Press(Keys.Right)
            form.ClickPad()
            PumpUntil(Function()
                          highest = Math.Min(highest, form.picTeleTop1.Top)
                          ' The wait ends only after both pad timers have stopped, that is, after
                          ' the pad has risen and come back down.
                          Return Not form.teletopup.Enabled AndAlso Not form.teletopdown.Enabled
                      End Function)
            Assert.False(form.teletopdown.Enabled)
            Assert.Equal(padStart.Y - 48, highest)
            Assert.Equal(padStart, form.picTeleTop1.Location)
            ' The beam target is the fixed point (528,48), whatever position the character started
            ' from. Gravity must also be off after the beam.
            Assert.Equal(New Point(528, 48), form.picCharacter.Location)
            Assert.True(form.picCharacter.Visible)
            Assert.False(form.gravity.Enabled)
            Assert.False(form.lblHidder1.Visible)
            Assert.Equal(8, form.lblHidder1.Height)
        End Using
    End Sub

    <Fact>
    Sub GravityLandsTheCharacterOnTheFirstFloor()
        Using form As New TestForm
            form.Show()
            ' Showing the form lets the gravity timer tick, and the timer turns itself off once
            ' the character has landed.
            PumpUntil(Function() Not form.gravity.Enabled)
            Assert.False(form.gravity.Enabled)
            ' With the floor's top at 48 relative to the character's height, the resting Top is 48
            ' minus 1, which is 47.
            Assert.Equal(form.picFloor1.Top - form.picCharacter.Height - 1, form.picCharacter.Top)
            Assert.Equal(47, form.picCharacter.Top)
            Assert.Equal("False", form.lblCond1.Text)
            Assert.Equal("True", form.lblCond2.Text)
            Assert.Equal("47", form.lblCharY.Text)
            ' A jump falls back onto the floor.
            form.Press(Keys.Up)
            PumpUntil(Function() Not form.gravity.Enabled)
            Assert.Equal(47, form.picCharacter.Top)
            ' Walking off the floor's right end falls.
            form.picCharacter.Left = form.picFloor1.Right - 8
            form.Press(Keys.Right)
            PumpUntil(Function() form.picCharacter.Top > 100)
            Assert.True(form.picCharacter.Top > 100)
        End Using
    End Sub

    <Fact>
    Sub ExactRestingHeightSnapsOnePixelUp()
        Using form As New frmMain
            ' The form is not shown, so the snap to 47 must happen on the property change itself.
            ' The condition labels then read the opposite of the landed state checked above.
            form.picCharacter.Top = form.picFloor1.Top - form.picCharacter.Height
            Assert.Equal(47, form.picCharacter.Top)
            Assert.False(form.gravity.Enabled)
            Assert.Equal("True", form.lblCond1.Text)
            Assert.Equal("False", form.lblCond2.Text)
        End Using
    End Sub

    <Fact>
    Sub CharacterBesideTheFloorIsNotPulledBack()
        Using form As New frmMain
            ' The two x values put the character's right edge at the floor's left edge and its
            ' left edge at the floor's right edge. In both, Top stays at 50 and gravity stays on.
            For Each x As Integer In {form.picFloor1.Left - form.picCharacter.Width, form.picFloor1.Right}
                form.picCharacter.Location = New Point(x, 50)
                Assert.Equal(50, form.picCharacter.Top)
                Assert.True(form.gravity.Enabled)
            Next
        End Using
    End Sub

End Class
