''' <summary>
''' The jobs of MyDeskTop, each driven through Form1 as the program wires it: events are raised
''' through the controls' own On... methods, so the Handles clauses are part of what is tested.
''' </summary>
Public Class Form1Tests

    Private Class StartProbe
        Inherits MyDeskTop.My.MyApplication
        Public Function CreatedMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    ''' <summary>
    ''' Invokes a non-public instance On... method by reflection, so the event is raised the same
    ''' way a real input would raise it and the form's Handles clauses run. If no such method
    ''' exists, GetMethod returns Nothing and the Invoke call throws.
    ''' </summary>
    Private Shared Sub Raise(target As Object, method As String, e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {e})
    End Sub

    ''' <summary>A shown Form1 whose timer ticks only when a test raises Tick.</summary>
    Private Shared Function ShownForm() As Form1
        ' The form is shown first and its timer switched off afterwards, so no real tick fires
        ' between asserts, whatever Show started; only ticks raised by a test move the icons.
        Dim form As New Form1()
        form.Show()
        form.Timer1.Enabled = False
        Return form
    End Function

    <Fact>
    Public Sub StartShowsForm1BorderlessSeeThroughWithItsIcons()
        ' Goes through the program's own OnCreateMainForm without calling Run, so there is no
        ' message loop and the test controls when the form is shown and closed.
        Dim form As Form = New StartProbe().CreatedMainForm()
        Dim main As Form1 = Assert.IsType(Of Form1)(form)
        main.Show()
        Try
            Assert.Equal(FormBorderStyle.None, main.FormBorderStyle)
            ' Compares ARGB values rather than Colors, because Color equality also compares names
            ' and would fail against an equal unnamed colour.
            Assert.Equal(Color.White.ToArgb(), main.TransparencyKey.ToArgb())
            For Each box In {main.PictureBox_MyComp, main.PictureBox_Photo, main.PictureBox_MediaPlayer1}
                Dim image As Bitmap = Assert.IsType(Of Bitmap)(box.Image)
                ' The top-left pixel of each icon must not be the transparency key's colour.
                Assert.NotEqual(Color.White.ToArgb(), image.GetPixel(0, 0).ToArgb())
            Next
        Finally
            ' Closing in Finally keeps a failed assert from leaving the window open.
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TicksCircleTheRowsAroundTheCentreAndPulseTheirSize()
        Using form = ShownForm()
            Raise(form.Timer1, "OnTick", EventArgs.Empty)
            ' First tick: Angle = 0, so X = 0 and Y = Cos(0) = 1; Xmag is still 5.
            Assert.Equal(New Rectangle(600, 501, 5, 5), form.PictureBox_Photo.Bounds)
            Assert.Equal(New Point(400, 501), form.PictureBox_Word.Location)
            Assert.Equal(New Point(800, 501), form.PictureBox_Access.Location)
            Assert.Equal(New Rectangle(600, 701, 2, 2), form.PictureBox_MyComp1.Bounds)
            Assert.Equal(New Point(500, 301), form.PictureBox_Explorer2.Location)

            Raise(form.Timer1, "OnTick", EventArgs.Empty)
            ' Angle = 0.1 lies on the back half of the circle.
            Assert.Equal(CInt(600 + Math.Sin(0.1) * 400), form.PictureBox_Photo.Left)
            ' The size grows by 5 per tick: 5 after the first tick, 10 after the second.
            Assert.Equal(New Size(10, 10), form.PictureBox_Photo.Size)
            ' Index 0 is the front of the z-order, so Count - 1 means Access has been sent to the
            ' back.
            Assert.Equal(form.Controls.Count - 1, form.Controls.GetChildIndex(form.PictureBox_Access))

            ' At 5 per tick, tick 30 reaches 5 × 30 = 150.
            For tick = 3 To 30
                Raise(form.Timer1, "OnTick", EventArgs.Empty)
            Next
            Assert.Equal(New Size(150, 150), form.PictureBox_Photo.Size)
            ' Ticks 31 and 32 shrink the size by 5 each (150 → 145 → 140); tick 32 has Angle 3.1.
            Raise(form.Timer1, "OnTick", EventArgs.Empty)
            Raise(form.Timer1, "OnTick", EventArgs.Empty)
            ' Past 3.1 the ring comes to the front; Xmag has turned round at 150.
            Assert.Equal(New Size(140, 140), form.PictureBox_Photo.Size)
            ' RecyclePin2 is half of Photo's 140.
            Assert.Equal(New Size(70, 70), form.PictureBox_RecyclePin2.Size)
            ' On the front half Access is brought to index 0, the top of the z-order.
            Assert.Equal(0, form.Controls.GetChildIndex(form.PictureBox_Access))
        End Using
    End Sub

    <Fact>
    Public Sub HoveringAMovingIconPausesAndTheNextHoverResumes()
        Using form = ShownForm()
            ' Hovering one ring icon freezes every ring icon, so Excel keeps its bounds through a
            ' tick.
            Raise(form.PictureBox_Word, "OnMouseHover", EventArgs.Empty)
            Dim paused = form.PictureBox_Excel.Bounds
            Raise(form.Timer1, "OnTick", EventArgs.Empty)
            Assert.Equal(paused, form.PictureBox_Excel.Bounds)

            Raise(form.PictureBox_Access, "OnMouseHover", EventArgs.Empty)
            Raise(form.Timer1, "OnTick", EventArgs.Empty)
            ' The resumed tick gives the same layout as the first tick, so nothing advanced while
            ' paused.
            Assert.Equal(New Rectangle(500, 501, 5, 5), form.PictureBox_Excel.Bounds)
        End Using
    End Sub

    <Fact>
    Public Sub DraggingAStaticIconWithTheLeftButtonMovesItAndItsLabel()
        Using form = ShownForm()
            Dim pairs As Control()() = {
                New Control() {form.PictureBox_MyComp, form.Label_MyComp},
                New Control() {form.PictureBox_RecyclePin, form.Label_RecyclePin},
                New Control() {form.PictureBox_Internet, form.Label_Internet},
                New Control() {form.PictureBox_Maximo, form.Label_Maximo},
                New Control() {form.PictureBox_Outlook, form.Label_Outlook},
                New Control() {form.PictureBox_Calc, form.Label_Calc},
                New Control() {form.PictureBox_Paint, form.Label_Paint}}
            For Each pair In pairs
                Dim box = pair(0).Location, label = pair(1).Location
                ' A move with no button held sets the grab point at (10, 10) without moving
                ' anything.
                Raise(pair(0), "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 10, 10, 0))
                ' A left-button move to (15, 12) shifts the icon and its label by the difference,
                ' (5, 2).
                Raise(pair(0), "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 15, 12, 0))
                Assert.Equal(box + New Size(5, 2), pair(0).Location)
                Assert.Equal(label + New Size(5, 2), pair(1).Location)

                ' A move with no button pressed only records a new grab point, so neither control
                ' moves.
                Raise(pair(0), "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 40, 40, 0))
                Assert.Equal(box + New Size(5, 2), pair(0).Location)
                Assert.Equal(label + New Size(5, 2), pair(1).Location)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub HideShowTogglesTheStaticIconsWhileTheRingKeepsMoving()
        Using form = ShownForm()
            Dim statics As Control() = {form.PictureBox_MyComp, form.PictureBox_RecyclePin, form.PictureBox_Internet,
                form.PictureBox_Maximo, form.PictureBox_Outlook, form.PictureBox_Calc, form.PictureBox_Paint,
                form.Label_MyComp, form.Label_RecyclePin, form.Label_Internet, form.Label_Maximo,
                form.Label_Outlook, form.Label_Calc, form.Label_Paint}
            ' PerformClick raises Click.
            form.Button1.PerformClick()
            Assert.All(statics, Sub(c) Assert.False(c.Visible))
            Raise(form.Timer1, "OnTick", EventArgs.Empty)
            Assert.True(form.PictureBox_Photo.Visible)
            ' A hidden set of icons does not stop the ring: the tick still places Photo at its
            ' first-tick spot.
            Assert.Equal(New Point(600, 501), form.PictureBox_Photo.Location)

            form.Button1.PerformClick()
            Assert.All(statics, Sub(c) Assert.True(c.Visible))
        End Using
    End Sub

    ''' <summary>Runs the program's own start and uses Button1's menu once Form1 is shown.</summary>
    Private Class MenuProbe
        Inherits MyDeskTop.My.MyApplication
        Public Form As Form1
        ''' <summary>
        ''' These fields are written inside UseMenu while Run is going and are read by the test once
        ''' Run returns.
        ''' </summary>
        Public MenuAfterLeft, MenuAfterRight As Boolean
        Public Message As String

        ''' <summary>
        ''' The Shown handler is attached right after MyBase creates MainForm, before Run shows it.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            MyBase.OnCreateMainForm()
            Form = DirectCast(MainForm, Form1)
            AddHandler Form.Shown, AddressOf UseMenu
        End Sub

        Private Sub UseMenu(sender As Object, e As EventArgs)
            ' A left press must leave the menu hidden; only the right press opens it.
            Raise(Form.Button1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            MenuAfterLeft = Form.ContextMenuStrip1.Visible
            Raise(Form.Button1, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
            MenuAfterRight = Form.ContextMenuStrip1.Visible
            ' The About message box is modal: a timer inside its loop reads it and closes it.
            Dim reader As New Timer With {.Interval = 100}
            AddHandler reader.Tick, Sub()
                                        For Each open As Form In Application.OpenForms
                                            If open IsNot Form Then
                                                ' The timer is stopped before reading, so a second
                                                ' tick cannot try to read or close another form.
                                                reader.Stop()
                                                Message = open.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(open)
                                                open.Close()
                                                Exit For
                                            End If
                                        Next
                                    End Sub
            reader.Start()
            ' This call returns only after the timer has closed the message box; Close then ends
            ' the program, so Run can return.
            Form.AboutToolStripMenuItem.PerformClick()
            Form.CloseToolStripMenuItem.PerformClick()
        End Sub
    End Class

    <Fact>
    Public Sub RightPressOpensTheMenuWhoseAboutShowsTheMessageAndCloseEndsTheProgram()
        Dim app As New MenuProbe()
        ' Run returns only once the program ends.
        app.Run(New String() {})
        Assert.False(app.MenuAfterLeft)
        Assert.True(app.MenuAfterRight)
        Assert.StartsWith("Desk Top Animation Ver 1.0", app.Message)
        Assert.True(app.Form.IsDisposed)
    End Sub

    <Fact>
    Public Sub DoubleClickStartsTheProgramsStandIn()
        ' Walks four levels up from the test output folder to the stubs folder.
        Dim stubs = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs"))
        ' GetTempFileName creates the file empty, so ReadAllLines succeeds even before any line is
        ' written.
        Dim log = Path.GetTempFileName()
        ' Putting stubs first on PATH makes its executables the first found, and child processes
        ' inherit both variables set here.
        Environment.SetEnvironmentVariable("PATH", stubs & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Environment.SetEnvironmentVariable("MYDESKTOP_STANDIN_LOG", log)
        Using form = ShownForm()
            Raise(form.PictureBox_Calc, "OnDoubleClick", EventArgs.Empty)
            Raise(form.PictureBox_MyComp, "OnDoubleClick", EventArgs.Empty)
            Raise(form.PictureBox_RecyclePin1, "OnDoubleClick", EventArgs.Empty)
        End Using
        Dim recorded As String() = {}
        Dim waited = Stopwatch.StartNew()
        ' The programs start in separate processes, so the log is polled until it has three lines
        ' or 10 seconds have passed.
        Do While recorded.Length < 3 AndAlso waited.Elapsed.TotalSeconds < 10
            Threading.Thread.Sleep(100)
            recorded = File.ReadAllLines(log)
        Loop
        File.Delete(log)
        ' The lines are sorted ordinally because the processes may write in any order; '/' sorts
        ' before 'C', which places the two explorer lines as shown.
        Assert.Equal({"Calc.exe", "explorer.exe /n, ::{645FF040-5081-101B-9F08-00AA002F954E}", "explorer.exe C:\"},
                     recorded.OrderBy(Function(line) line, StringComparer.Ordinal))
    End Sub
End Class
