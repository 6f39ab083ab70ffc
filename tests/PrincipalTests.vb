<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the window as a user does: picks list items, clicks the buttons and answers the message
''' boxes. Run with stubs/ first on PATH, so that cmd.exe is the stand-in that writes its command
''' line to CMD_LOG.
''' </summary>
Public Class PrincipalTests
    Implements IDisposable

    Private ReadOnly Log As String = IO.Path.Combine(IO.Path.GetTempPath(), "cmd-" & Guid.NewGuid().ToString() & ".log")
    Private ReadOnly Window As Principal
    ' The buttons of each message box that came up, one entry a box, for example "Yes No".
    Private ReadOnly Boxes As New List(Of String)
    ''' <summary>
    ''' Answers are taken from the front only: Answerer_Tick clicks the button whose text matches
    ''' the head of the queue, and any answers left over simply stay queued.
    ''' </summary>
    Private ReadOnly Answers As New Queue(Of String)
    ''' <summary>
    ''' The timer fires on the UI thread, so it needs the modal box's own message loop to keep
    ''' pumping while the clicked button's handler is still blocked.
    ''' </summary>
    Private WithEvents Answerer As New Timer With {.Interval = 100}

    Public Sub New()
        ' The variable is set in this process before anything is launched, so child processes
        ' started from the window inherit it and the stub knows where to write.
        Environment.SetEnvironmentVariable("CMD_LOG", Log)
        Window = New Principal()
        Window.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Answerer.Dispose()
        Window.Dispose()
        IO.File.Delete(Log)
    End Sub

    ' Runs while a modal message box is up: clicks the next answer in it, or closes a box that no
    ' answer was given for.
    Private Sub Answerer_Tick(sender As Object, e As EventArgs) Handles Answerer.Tick
        ' ToList takes a snapshot first, because closing or clicking a box changes OpenForms while
        ' the loop runs.
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot Window AndAlso f.Visible).ToList()
            Dim buttons = box.Controls.OfType(Of Button)().OrderBy(Function(b) b.Left).ToList()
            Boxes.Add(String.Join(" ", buttons.Select(Function(b) b.Text)))
            ' For example, with answers "Yes" then "OK", a "Yes No" box gets Yes and the next "OK"
            ' box gets OK. When the head of the queue matches no button, the box is closed and the
            ' answer stays queued.
            Dim answer = buttons.FirstOrDefault(Function(b) Answers.Count > 0 AndAlso b.Text = Answers.Peek())
            If answer Is Nothing Then
                box.Close()
            Else
                Answers.Dequeue()
                answer.PerformClick()
            End If
        Next
    End Sub

    ''' <summary>
    ''' The button's click does not return until every box it raised has been answered or closed, so
    ''' stopping the timer afterwards ends the answering for this call.
    ''' </summary>
    Private Sub Click(button As String, ParamArray answers As String())
        For Each answer In answers
            Me.Answers.Enqueue(answer)
        Next
        Answerer.Start()
        Control(Of Button)(button).PerformClick()
        Answerer.Stop()
    End Sub

    Private Function Control(Of T As Control)(name As String) As T
        Return CType(Window.Controls(name), T)
    End Function

    Private Sub Choose(list As String, item As String)
        ' Setting SelectedItem fires the same selection-change handlers that a user's pick would.
        Control(Of ComboBox)(list).SelectedItem = item
    End Sub

    ' What the stand-in cmd.exe was given. Shell does not wait for it, so this polls for a while.
    Private Function Opened(seconds As Integer) As String
        ' The log is checked every 100 ms until it appears or the deadline passes. The extra 200
        ' ms gives the stub time to finish writing, and an empty string means nothing was run.
        Dim until = DateTime.Now.AddSeconds(seconds)
        Do Until IO.File.Exists(Log) OrElse DateTime.Now > until
            Threading.Thread.Sleep(100)
        Loop
        Threading.Thread.Sleep(200)
        Return If(IO.File.Exists(Log), IO.File.ReadAllText(Log), "")
    End Function

    Private Function VisibleFloorControls() As String
        ' Returns the sorted names of the visible floor lists plus TXT_ANDAR, for example
        ' "ANDAR_P2 TXT_ANDAR", or an empty string when none are shown.
        Return String.Join(" ", Window.Controls.Cast(Of Control)().Where(Function(c) c.Name.StartsWith("ANDAR") OrElse c.Name = "TXT_ANDAR").
                           Where(Function(c) c.Visible).Select(Function(c) c.Name).OrderBy(Function(n) n))
    End Function

    <Fact>
    Public Sub TheStartOpensTheWindowWithItsUnitsAndNoFloorList()
        ' Dropping the constructor's window leaves only the one the entry point creates, which
        ' Single() relies on.
        Window.Dispose()
        Dim seen As String = Nothing
        Dim startup As New Timer With {.Interval = 100}
        AddHandler startup.Tick,
            Sub()
                ' Stopping the timer first makes the tick run once. Closing the form then lets the
                ' entry point's Invoke return.
                startup.Stop()
                Dim form = Application.OpenForms.OfType(Of Principal)().Single()
                Try
                    seen = String.Join("|", form.Text, form.Icon IsNot Nothing, CType(form.Controls("PictureBox1"), PictureBox).Image IsNot Nothing,
                                       String.Join(",", CType(form.Controls("UNIDADES"), ComboBox).Items.Cast(Of String)()),
                                       String.Join(",", form.Controls.Cast(Of Control)().Where(Function(c) c.Visible).Select(Function(c) c.Name).OrderBy(Function(n) n)))
                Finally
                    form.Close()
                End Try
            End Sub
        startup.Start()

        GetType(Principal).Assembly.EntryPoint.Invoke(Nothing, Nothing)

        Assert.Equal("Garvivo Office - Printer Install|True|True|" &
                     "BERRINI,PARAISO,PAULISTA 1,PAULISTA 2,PAULISTA 3,VILA MARIANA,VILA OLIMPIA|" &
                     "Button1,Button2,Label1,PictureBox1,UNIDADES", seen)
    End Sub

    <Fact>
    Public Sub ChoosingAUnitShowsOnlyItsFloorList()
        Choose("UNIDADES", "PAULISTA 2")

        Assert.Equal("ANDAR_P2 TXT_ANDAR", VisibleFloorControls())
    End Sub

    <Fact>
    Public Sub InstallConfirmsThenInformsThenOpensTheFloorsShare()
        Choose("UNIDADES", "PAULISTA 1")
        Choose("ANDAR_P1", "6 ANDAR")

        Click("Button1", "Yes", "OK")

        Assert.Equal({"Yes No", "OK"}, Boxes)
        ' The stub writes its arguments followed by a line feed.
        Assert.Equal("/c start \\10.1.1.1\vipals6a-printer" & vbLf, Opened(10))
    End Sub

    <Fact>
    Public Sub SairWithYesClosesTheWindow()
        Click("Button2", "Yes")

        Assert.Equal({"Yes No"}, Boxes)
        Assert.True(Window.IsDisposed)
    End Sub

    <Fact>
    Public Sub NothingIsOpenedWithoutAUnitOrWithNoAtTheConfirmation()
        ' With no unit chosen, no box comes up at all.
        Click("Button1")
        Assert.Empty(Boxes)

        Choose("UNIDADES", "VILA MARIANA")
        Click("Button1", "No")
        Assert.Equal({"Yes No"}, Boxes)

        Assert.Equal("", Opened(2))
    End Sub

    <Fact>
    Public Sub SairWithNoLeavesTheWindowOpen()
        Click("Button2", "No")

        Assert.Equal({"Yes No"}, Boxes)
        Assert.True(Window.Visible)
    End Sub

    <Fact>
    Public Sub AUnitWithoutFloorsHidesTheFloorListAnEarlierPickShowed()
        ' Picking PARAISO first shows a floor list, so the check proves that choosing BERRINI
        ' hides it again.
        Choose("UNIDADES", "PARAISO")
        Choose("UNIDADES", "BERRINI")

        Assert.Equal("", VisibleFloorControls())
    End Sub
End Class
