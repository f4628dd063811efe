''' <summary>
''' Turns a borderless, white-keyed form into a see-through desktop overlay of launcher icons.
''' Double-clicking a picture box starts a program, opens an Explorer folder or opens a web address,
''' and left-dragging some of them moves each icon together with its label. A timer swings one row
''' of large icons and two rows of small ones from side to side while their size pulses, and it
''' reorders the large ones in depth as the angle advances. Angle, Xmag, factor and StopMove carry
''' this animation state between ticks, and hovering a large icon flips StopMove to pause or resume
''' it. A button hides or shows the draggable icons, and right-clicking it opens a menu with an
''' about box and a close command.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Last mouse position in the coordinates of whichever icon is being dragged. This one field
    ''' serves every drag handler, and each MouseMove without the left button resets it, so a drag
    ''' starts from the grab point.
    ''' </summary>
    Dim mPrevPos As Point
    ''' <summary>
    ''' Phase of the animation in radians, advanced by 0.1 per tick and wrapped back to 0.1 once it
    ''' passes 6.2.
    ''' </summary>
    Private Angle As Double = 0
    ''' <summary>
    ''' Width and height of the large animated icons; the small ones use half of it. Starts at 5 and
    ''' bounces between 0 and 150.
    ''' </summary>
    Dim Xmag As Integer = 5
    ''' <summary>
    ''' Per-tick change of Xmag; its sign flips at each end of the range.
    ''' </summary>
    Dim factor As Integer = 5
    ''' <summary>
    ''' Pause switch: positive runs the animation, negative pauses it, and each hover on a large
    ''' icon negates it.
    ''' </summary>
    Dim StopMove As Integer = 1
    ''' <summary>
    ''' Horizontal anchor of the animated rows in form coordinates; with Yposition it is the base of
    ''' every position computed in the timer.
    ''' </summary>
    Dim Xposition As Integer = 600
    Dim Yposition As Integer = 500
    ''' <summary>
    ''' The sign records whether the draggable icons are shown (positive) or hidden (negative);
    ''' Button1 negates it on every click.
    ''' </summary>
    Dim ShowHide As Integer = 1

    ''' <summary>
    ''' White becomes the transparency key and every background is set to white, so those areas show
    ''' the desktop through the form and only the icon images stay visible. Removing the border,
    ''' title and control buttons leaves no frame around them.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ControlBox = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Text = ""
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.TransparencyKey = Color.White
        PictureBox_MyComp.BackColor = Color.White
        PictureBox_RecyclePin.BackColor = Color.White
        PictureBox_Photo.BackColor = Color.White
        Me.BackColor = Color.White
    End Sub

    Private Sub PictureBox_MyComp_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_MyComp.DoubleClick
        ' Starts Explorer with the C drive root as its argument, in a maximized, focused window;
        ' the MyComp1 and MyComp2 handlers repeat this call.
        Shell("explorer.exe C:\", AppWinStyle.MaximizedFocus)
    End Sub

    Private Sub PictureBox_RecyclePin_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_RecyclePin.DoubleClick
        ' Opens a new Explorer window on the shell folder named by the identifier after the double
        ' colon; the small RecyclePin copies pass the same arguments.
        System.Diagnostics.Process.Start("explorer.exe", "/n, ::{645FF040-5081-101B-9F08-00AA002F954E}")
    End Sub

    Private Sub PictureBox_MyComp_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_MyComp.MouseMove
        ' e.X and e.Y are relative to the picture box, so delta is how far the pointer has moved
        ' inside it since the last event.
        Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            PictureBox_MyComp.Location += delta
            Label_MyComp.Location += delta
            ' Moving the box by delta shifts the pointer's position inside it by minus delta, so
            ' storing e.Location minus delta keeps mPrevPos at the grab point. Example: grab at
            ' (10,10) and move the pointer to (15,12). Delta is (5,2), the box moves by (5,2), and
            ' mPrevPos stays (10,10), which is where the pointer now sits in the moved box.
            mPrevPos = e.Location - delta
        Else
            ' Without the left button the position is only tracked, so the first drag event starts
            ' with a delta near zero instead of jumping from where another icon was last dragged.
            mPrevPos = e.Location
        End If
    End Sub

    Private Sub PictureBox_Internet_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Internet.DoubleClick
        ' Opens a web address by passing it to Explorer; the Explorer1 and Explorer2 handlers use
        ' the same address.
        System.Diagnostics.Process.Start("explorer.exe", "http://intranet.example/home.asp")
    End Sub

    Private Sub PictureBox_Maximo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Maximo.DoubleClick
        System.Diagnostics.Process.Start("explorer.exe", "http://maximo.example:9080/maximo/")
    End Sub

    Private Sub PictureBox_Outlook_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Outlook.DoubleClick
        ' Starts the program by its executable name alone, so the shell must be able to find it
        ' from that name. If it cannot be started, Process.Start throws and nothing here catches
        ' the exception.
        System.Diagnostics.Process.Start("Outlook.exe")
    End Sub

    Private Sub PictureBox_Calc_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Calc.DoubleClick
        System.Diagnostics.Process.Start("Calc.exe")
    End Sub

    Private Sub PictureBox_Paint_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Paint.DoubleClick
        System.Diagnostics.Process.Start("Mspaint.exe")
    End Sub

    Private Sub PictureBox_Excel_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Excel.DoubleClick
        System.Diagnostics.Process.Start("EXCEL.EXE")
    End Sub

    Private Sub PictureBox_Word_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Word.DoubleClick
        System.Diagnostics.Process.Start("WINWORD.EXE")
    End Sub

    Private Sub PictureBox_Power_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Power.DoubleClick
        System.Diagnostics.Process.Start("POWERPNT.EXE")
    End Sub

    Private Sub PictureBox_Access_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Access.DoubleClick
        System.Diagnostics.Process.Start("MSACCESS.EXE")
    End Sub

    Private Sub PictureBox_RecyclePin_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_RecyclePin.MouseMove
        Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            PictureBox_RecyclePin.Location += delta
            Label_RecyclePin.Location += delta

            mPrevPos = e.Location - delta
        Else
            mPrevPos = e.Location
        End If
    End Sub

    ''' <summary>
    ''' Each remaining MouseMove handler repeats the drag pattern for its own icon and label, and
    ''' all of them share mPrevPos.
    ''' </summary>
    Private Sub PictureBox_Internet_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_Internet.MouseMove
        Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            PictureBox_Internet.Location += delta
            Label_Internet.Location += delta

            mPrevPos = e.Location - delta
        Else
            mPrevPos = e.Location
        End If
    End Sub

    Private Sub PictureBox_Maximo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_Maximo.MouseMove
        Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            PictureBox_Maximo.Location += delta
            Label_Maximo.Location += delta

            mPrevPos = e.Location - delta
        Else
            mPrevPos = e.Location
        End If
    End Sub

    Private Sub PictureBox_Outlook_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_Outlook.MouseMove
        Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            PictureBox_Outlook.Location += delta
            Label_Outlook.Location += delta

            mPrevPos = e.Location - delta
        Else
            mPrevPos = e.Location
        End If
    End Sub

    Private Sub PictureBox_Calc_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_Calc.MouseMove
        Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            PictureBox_Calc.Location += delta
            Label_Calc.Location += delta

            mPrevPos = e.Location - delta
        Else
            mPrevPos = e.Location
        End If
    End Sub

    Private Sub PictureBox_Paint_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_Paint.MouseMove
        Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            PictureBox_Paint.Location += delta
            Label_Paint.Location += delta

            mPrevPos = e.Location - delta
        Else
            mPrevPos = e.Location
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Dim I As Long

        ' A negative StopMove pauses the animation. Angle and Xmag are not advanced, so it resumes
        ' where it stopped.
        If StopMove < 0 Then
            Exit Sub
        End If

        ' X swings the rows up to 400 pixels either side of Xposition, while Y only ranges from -1
        ' to 1, so the vertical bob is at most one pixel. Example: Angle 1.6 gives a sine of about
        ' 0.9996, so X is about 399.8, and Photo.Left becomes 600 + 399.8, rounded to 1000 on
        ' assignment.
        Dim X As Double = Math.Sin(Angle) * 400
        Dim Y As Double = Math.Cos(Angle) * 1

        ' Sin(Angle) is positive from 0 to about 3.14, so the icons go behind the others on that half
        ' and in front on the other, which gives the circling its depth. Values between the two
        ' ranges, including 0 on the first tick and drift from summing 0.1, match neither case and
        ' leave the z-order as it was.
        Select Case Angle
            Case 0.1 To 3
                PictureBox_Photo.SendToBack()
                PictureBox_Word.SendToBack()
                PictureBox_Excel.SendToBack()
                PictureBox_Power.SendToBack()
                PictureBox_Access.SendToBack()

            Case 3.1 To 6.2
                PictureBox_Photo.BringToFront()
                PictureBox_Word.BringToFront()
                PictureBox_Excel.BringToFront()
                PictureBox_Power.BringToFront()
                PictureBox_Access.BringToFront()

        End Select

        ' The five large icons sit at offsets of -200, -100, 0, 100 and 200 from Xposition, and
        ' all of them move by the same X, so they travel as one row. Their 100-pixel spacing is
        ' less than the largest Xmag of 150, so they overlap while large.
        PictureBox_Photo.Left = Xposition + X
        PictureBox_Photo.Top = Yposition + Y
        PictureBox_Photo.Size = New System.Drawing.Size(Xmag, Xmag)
        PictureBox_Word.Left = Xposition - 200 + X
        PictureBox_Word.Top = Yposition + Y
        PictureBox_Word.Size = New System.Drawing.Size(Xmag, Xmag)
        PictureBox_Excel.Left = Xposition - 100 + X
        PictureBox_Excel.Top = Yposition + Y
        PictureBox_Excel.Size = New System.Drawing.Size(Xmag, Xmag)
        PictureBox_Power.Left = Xposition + 100 + X
        PictureBox_Power.Top = Yposition + Y
        PictureBox_Power.Size = New System.Drawing.Size(Xmag, Xmag)
        PictureBox_Access.Left = Xposition + 200 + X
        PictureBox_Access.Top = Yposition + Y
        PictureBox_Access.Size = New System.Drawing.Size(Xmag, Xmag)

        ' The small rows halve both Xposition and the offsets before adding X and 300, which
        ' places them 50 pixels apart. With Xposition 600 and X 0, MyComp1 lands at 600 and
        ' Explorer1 at 500. This row sits 200 pixels below the large row. Xmag / 2 is a floating
        ' division that is rounded when the Size is built, so Xmag 75 gives 38.
        PictureBox_MyComp1.Left = Xposition / 2 + X + 300
        PictureBox_MyComp1.Top = Yposition + Y + 200
        PictureBox_MyComp1.Size = New System.Drawing.Size(Xmag / 2, Xmag / 2)
        PictureBox_Explorer1.Left = (Xposition - 200) / 2 + X + 300
        PictureBox_Explorer1.Top = Yposition + Y + 200
        PictureBox_Explorer1.Size = New System.Drawing.Size(Xmag / 2, Xmag / 2)
        PictureBox_Outlook1.Left = (Xposition - 100) / 2 + X + 300
        PictureBox_Outlook1.Top = Yposition + Y + 200
        PictureBox_Outlook1.Size = New System.Drawing.Size(Xmag / 2, Xmag / 2)
        PictureBox_MediaPlayer1.Left = (Xposition + 100) / 2 + X + 300
        PictureBox_MediaPlayer1.Top = Yposition + Y + 200
        PictureBox_MediaPlayer1.Size = New System.Drawing.Size(Xmag / 2, Xmag / 2)
        PictureBox_RecyclePin1.Left = (Xposition + 200) / 2 + X + 300
        PictureBox_RecyclePin1.Top = Yposition + Y + 200
        PictureBox_RecyclePin1.Size = New System.Drawing.Size(Xmag / 2, Xmag / 2)

        ' Second small row: same horizontal formula as the first, but 200 pixels above the large
        ' row instead of below.
        PictureBox_MyComp2.Left = Xposition / 2 + X + 300
        PictureBox_MyComp2.Top = Yposition + Y - 200
        PictureBox_MyComp2.Size = New System.Drawing.Size(Xmag / 2, Xmag / 2)
        PictureBox_Explorer2.Left = (Xposition - 200) / 2 + X + 300
        PictureBox_Explorer2.Top = Yposition + Y - 200
        PictureBox_Explorer2.Size = New System.Drawing.Size(Xmag / 2, Xmag / 2)
        PictureBox_Outlook2.Left = (Xposition - 100) / 2 + X + 300
        PictureBox_Outlook2.Top = Yposition + Y - 200
        PictureBox_Outlook2.Size = New System.Drawing.Size(Xmag / 2, Xmag / 2)
        PictureBox_MediaPlayer2.Left = (Xposition + 100) / 2 + X + 300
        PictureBox_MediaPlayer2.Top = Yposition + Y - 200
        PictureBox_MediaPlayer2.Size = New System.Drawing.Size(Xmag / 2, Xmag / 2)
        PictureBox_RecyclePin2.Left = (Xposition + 200) / 2 + X + 300
        PictureBox_RecyclePin2.Top = Yposition + Y - 200
        PictureBox_RecyclePin2.Size = New System.Drawing.Size(Xmag / 2, Xmag / 2)

        For I = 1 To 1000

        Next I

        ' After passing 6.2, just short of a full turn, Angle restarts at 0.1 rather than 0, so
        ' one swing cycle takes about 63 ticks.
        If Angle > 6.2 Then
            Angle = 0.1
        Else
            Angle = Angle + 0.1
        End If

        ' The Select Case reverses factor only at exactly 150 or 0, so the start value of 5 and
        ' the step of 5 must keep landing on those numbers. From 5, Xmag climbs through 10, 15 and
        ' so on to 150, turns, and descends to 0, where the icons are drawn with zero size for one
        ' tick before growing again.
        Xmag = Xmag + factor
        Select Case Xmag
            Case 150
                factor = -factor
            Case 0
                factor = -factor
        End Select

    End Sub
    Private Sub PictureBox_Photo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_Photo.Click
    End Sub

    Private Sub PictureBox_Photo_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Photo.MouseHover
        ' Sets the icon's location to the pointer's screen position minus 50 on each axis, then
        ' negates StopMove, so one hover pauses the animation and the next resumes it. The four
        ' hover handlers below do the same for their own icons.
        Me.PictureBox_Photo.Location = MousePosition + New Point(-50, -50)
        For I = 1 To 50000
        Next
        StopMove = -StopMove
    End Sub

    Private Sub PictureBox_Access_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Access.MouseHover
        Me.PictureBox_Access.Location = MousePosition + New Point(-50, -50)
        For I = 1 To 50000
        Next
        StopMove = -StopMove
    End Sub


    Private Sub PictureBox_Power_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Power.MouseHover
        Me.PictureBox_Power.Location = MousePosition + New Point(-50, -50)
        For I = 1 To 50000
        Next
        StopMove = -StopMove
    End Sub

    Private Sub PictureBox_Word_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Word.MouseHover
        Me.PictureBox_Word.Location = MousePosition + New Point(-50, -50)
        For I = 1 To 50000
        Next
        StopMove = -StopMove
    End Sub

    Private Sub PictureBox_Excel_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Excel.MouseHover
        Me.PictureBox_Excel.Location = MousePosition + New Point(-50, -50)
        For I = 1 To 50000
        Next
        StopMove = -StopMove
    End Sub

    ''' <summary>
    ''' Small-row double-click handlers repeat the launch calls of the matching large or draggable
    ''' icons; the media player is the only target that no other icon starts.
    ''' </summary>
    Private Sub PictureBox_RecyclePin1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_RecyclePin1.DoubleClick
        System.Diagnostics.Process.Start("explorer.exe", "/n, ::{645FF040-5081-101B-9F08-00AA002F954E}")
    End Sub

    Private Sub PictureBox_RecyclePin2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_RecyclePin2.DoubleClick
        System.Diagnostics.Process.Start("explorer.exe", "/n, ::{645FF040-5081-101B-9F08-00AA002F954E}")
    End Sub

    Private Sub PictureBox_MyComp1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_MyComp1.DoubleClick
        Shell("explorer.exe C:\", AppWinStyle.MaximizedFocus)
    End Sub

    Private Sub PictureBox_MyComp2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_MyComp2.DoubleClick
        Shell("explorer.exe C:\", AppWinStyle.MaximizedFocus)
    End Sub


    Private Sub PictureBox_Outlook1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Outlook1.DoubleClick
        System.Diagnostics.Process.Start("Outlook.exe")
    End Sub

    Private Sub PictureBox_Outlook2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Outlook2.DoubleClick
        System.Diagnostics.Process.Start("Outlook.exe")
    End Sub

    Private Sub PictureBox_Explorer1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Explorer1.DoubleClick
        System.Diagnostics.Process.Start("explorer.exe", "http://intranet.example/home.asp")
    End Sub

    Private Sub PictureBox_Explorer2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Explorer2.DoubleClick
        System.Diagnostics.Process.Start("explorer.exe", "http://intranet.example/home.asp")
    End Sub

    Private Sub PictureBox_MediaPlayer1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_MediaPlayer1.DoubleClick
        System.Diagnostics.Process.Start("wmplayer.exe")
    End Sub

    Private Sub PictureBox_MediaPlayer2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_MediaPlayer2.DoubleClick
        System.Diagnostics.Process.Start("wmplayer.exe")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only the draggable icons and their labels are toggled; the timer-driven rows keep
        ' animating whatever ShowHide is. Both branches negate ShowHide, so clicks alternate
        ' between hiding and showing.
        If ShowHide > 0 Then
            PictureBox_MyComp.Visible = False
            PictureBox_Calc.Visible = False
            PictureBox_Internet.Visible = False
            PictureBox_Maximo.Visible = False
            PictureBox_Outlook.Visible = False
            PictureBox_Paint.Visible = False
            PictureBox_RecyclePin.Visible = False
            Label_Calc.Visible = False
            Label_Internet.Visible = False
            Label_Maximo.Visible = False
            Label_MyComp.Visible = False
            Label_Outlook.Visible = False
            Label_Paint.Visible = False
            Label_RecyclePin.Visible = False
            ShowHide = -ShowHide
        Else
            PictureBox_MyComp.Visible = True
            PictureBox_Calc.Visible = True
            PictureBox_Internet.Visible = True
            PictureBox_Maximo.Visible = True
            PictureBox_Outlook.Visible = True
            PictureBox_Paint.Visible = True
            PictureBox_RecyclePin.Visible = True
            Label_Calc.Visible = True
            Label_Internet.Visible = True
            Label_Maximo.Visible = True
            Label_MyComp.Visible = True
            Label_Outlook.Visible = True
            Label_Paint.Visible = True
            Label_RecyclePin.Visible = True
            ShowHide = -ShowHide
        End If


    End Sub

    Private Sub Button1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseDown
        ' e.Location is relative to Button1, and passing Button1 to Show places the menu at the
        ' click point. A left click is left to the Click handler.
        If e.Button = Windows.Forms.MouseButtons.Right Then ContextMenuStrip1.Show(Button1, e.Location)

    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Shows a fixed information text, with one item per line joined by line feeds.
        MsgBox("Desk Top Animation Ver 1.0 " & vbLf & _
               "Programmed by:" & vbLf & _
               "Sample Author 2013" & vbLf & _
               "E-Mail: author@example.com" & vbLf & _
               "Mobile: (+0000)-0000-0000" & vbLf & _
               "Sample City")
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        ' Needed because Load removed the border and control box, which leaves no title-bar button
        ' for closing the form.
        Me.Close()
    End Sub
End Class
