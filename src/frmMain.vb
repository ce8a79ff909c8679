''' <summary>
''' Runs a small platformer screen: arrow keys swap the character's sprite and nudge it, and most of
''' them start the gravity timer, which drops it 5 pixels per tick. Each move raises
''' LocationChanged, where reaching the floor snaps the character just above it and stops gravity.
''' Clicking the teleport pad runs two timers in turn that share one counter: the pad rises, sinks
''' back, and then the character is placed at a fixed spot.
''' </summary>
Public Class frmMain
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private key As Integer
    Private status As String
    Private Sub frmMain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        lblKeyNum.Text = CStr(e.KeyValue)
        key = e.KeyValue
        ' Kept so the replaced sprite can be disposed after whichever branch ran; other keys leave
        ' the image as it was, so nothing is disposed.
        Dim old As Image = picCharacter.Image
        If key = Keys.Left Then
            status = "left"
            picCharacter.Image = Image.FromFile("charMOVELEFTA.gif")
            picCharacter.Left -= 8
            gravity.Enabled = True
        End If
        If key = Keys.Up Then
            status = "up"
            picCharacter.Image = Image.FromFile("charJUMP.gif")
            picCharacter.Top -= 32
            gravity.Enabled = True
        End If
        If key = Keys.Right Then
            status = "right"
            picCharacter.Image = Image.FromFile("charMOVERIGHTA.gif")
            picCharacter.Left += 8
            gravity.Enabled = True
        End If
        ' Unlike the other arrows, Down does not start gravity.
        If key = Keys.Down Then
            status = "down"
            picCharacter.Image = Image.FromFile("charBACKA.gif")
            picCharacter.Top += 8
        End If
        ' The sprite just replaced was loaded from its file, which stays locked until it is disposed.
        If Not picCharacter.Image Is old Then old.Dispose()

        lblDirection.Text = status
        lblCharHeight.Text = CStr(picCharacter.Height)
        lblCharWidth.Text = CStr(picCharacter.Width)

    End Sub

    ''' <summary>
    ''' Both snaps set Top one pixel above the landing line, which raises this event again; neither
    ''' test matches that position, so the re-entry only refreshes the coordinate labels.
    ''' </summary>
    Private Sub picCharacter_LocChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles picCharacter.LocationChanged
        If picCharacter.Top = (picFloor1.Top - picCharacter.Height) And picCharacter.Left < picFloor1.Left + picFloor1.Width And picCharacter.Left > picFloor1.Left Then
            picCharacter.Top = picFloor1.Top - picCharacter.Height - 1
            gravity.Enabled = False
            lblCond1.Text = CStr(True)
            lblCond2.Text = CStr(False)
        End If
        ' Gravity moves in steps of 5, so the exact match above can be skipped: with the landing
        ' line at 200, a fall from 198 to 203 misses it, and this branch moves Top to 199.
        If picCharacter.Top > picFloor1.Top - picCharacter.Height And picCharacter.Left < picFloor1.Left + picFloor1.Width And picCharacter.Left > picFloor1.Left And picCharacter.Top < picFloor1.Top + 16 Then
            If picCharacter.Top < (picFloor1.Top - picCharacter.Height) + picFloor1.Top + picFloor1.Height Then
                picCharacter.Top = picFloor1.Top - picCharacter.Height - 1
                gravity.Enabled = False
                lblCond1.Text = CStr(False)
                lblCond2.Text = CStr(True)
            End If
        End If
        lblCharX.Text = picCharacter.Location.X.ToString
        lblCharY.Text = picCharacter.Location.Y.ToString
    End Sub

    Private Sub frmMain_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        lblDirection.Text = "stopped"
    End Sub

    Private Sub gravity_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gravity.Tick
        picCharacter.Top += 5
    End Sub

    Private Sub picTeleTop1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTeleTop1.Click
        teletopup.Enabled = True
    End Sub
    ''' <summary>
    ''' Shared by both teleport timers; each one resets it to 0 before handing off.
    ''' </summary>
    Private count As Integer
    Private Sub teletopup_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles teletopup.Tick
        ' Steps of 3 give 3, 6, ... 48, so the pad rises 16 times (48 pixels) before count reaches
        ' 51 and the down timer takes over.
        count += 3
        If count < 50 Then
            picTeleTop1.Top -= 3
        Else
            teletopdown.Enabled = True
            count = 0
            teletopup.Enabled = False
        End If
    End Sub
    Private Sub teletopdown_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles teletopdown.Tick
        count += 3
        If count < 50 Then
            picTeleTop1.Top += 3
            lblHidder1.Visible = True
            lblHidder1.BringToFront()
            ' Keeps the hider label just above the sinking pad while it grows 3 pixels per tick.
            lblHidder1.Top = picTeleTop1.Top - (lblHidder1.Height + 3)
            lblHidder1.Height += 3
        Else
            count = 0
            ' By now the pad is back where it started; the character moves to (528, 48) with
            ' gravity off, and the hider label goes back to 8 pixels high.
            picCharacter.Visible = False
            picCharacter.Left = 528
            picCharacter.Top = 48
            gravity.Enabled = False
            picCharacter.Visible = True
            lblHidder1.Visible = False
            lblHidder1.Height = 8
            teletopdown.Enabled = False
        End If
    End Sub

End Class
