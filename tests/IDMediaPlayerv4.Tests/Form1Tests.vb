<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives Form1 as the program creates it, raising each control's events as the mouse would.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Shared left-button arguments with one click at (0, 0), reused for press, release, click and
    ''' drag-move events.
    ''' </summary>
    Private Shared ReadOnly LeftButton As New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)

    Private Shared Sub Raise(ByVal target As Object, ByVal handler As String, ByVal e As EventArgs)
        ' Calls the control's protected On* method by name, so its overrides and any subscribed
        ' handlers run as if the mouse had raised the event.
        target.GetType().GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, New Object() {e})
        ' Pumps pending messages so that repaints or a close triggered by the handler finish
        ' before the caller asserts.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Images are compared by their encoded PNG bytes rather than by reference, so two separately
    ''' loaded images with the same pixels count as equal.
    ''' </summary>
    Private Shared Function Png(ByVal image As Image) As Byte()
        Using stream As New IO.MemoryStream()
            image.Save(stream, Imaging.ImageFormat.Png)
            Return stream.ToArray()
        End Using
    End Function

    ''' <summary>Enters, presses, releases and leaves the button, checking the image shown after each.</summary>
    Private Shared Sub AssertSwaps(ByVal button As Control, ByVal shown As Func(Of Image), ByVal over As Image, ByVal down As Image, ByVal normal As Image)
        ' The order matters: hover image after entering, pressed image while down, hover again on
        ' release because the pointer is still inside, and the normal image only after leaving.
        Raise(button, "OnMouseEnter", EventArgs.Empty)
        Assert.Equal(Png(over), Png(shown()))
        Raise(button, "OnMouseDown", LeftButton)
        Assert.Equal(Png(down), Png(shown()))
        Raise(button, "OnMouseUp", LeftButton)
        Assert.Equal(Png(over), Png(shown()))
        Raise(button, "OnMouseLeave", EventArgs.Empty)
        Assert.Equal(Png(normal), Png(shown()))
    End Sub

    Private Shared Function ShownForm() As Form1
        Dim form As New Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    <Fact>
    Public Sub StartOpensForm1WithItsSkinAsTheMainForm()
        Dim mainForm As Form = Nothing
        Dim skin As Byte() = Nothing
        Dim closeWhenIdle As EventHandler =
            Sub(sender, e)
                ' Idle first fires once the message loop runs; the Nothing check limits this to a
                ' single capture, and closing the main form ends the loop.
                If mainForm Is Nothing AndAlso Application.OpenForms.Count > 0 Then
                    mainForm = Application.OpenForms(0)
                    skin = Png(mainForm.BackgroundImage)
                    mainForm.Close()
                End If
            End Sub
        AddHandler Application.Idle, closeWhenIdle
        Try
            ' Runs the program's entry point with no arguments; it blocks until the captured form
            ' is closed from the Idle handler.
            GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
        Finally
            ' Removing the handler keeps later tests' DoEvents calls from closing their forms.
            RemoveHandler Application.Idle, closeWhenIdle
        End Try
        Assert.IsType(Of Form1)(mainForm)
        Assert.Equal(Png(PlayerResources.Theme_Normal_Close), skin)
    End Sub

    <Fact>
    Public Sub ExitButtonSwapsTheSkinAndClosesTheForm()
        Using form = ShownForm()
            Dim closed = False
            ' FormClosed sets this flag, so the assertion proves the click really closed the form.
            AddHandler form.FormClosed, Sub() closed = True
            AssertSwaps(form.ExitButton, Function() form.BackgroundImage, PlayerResources.Theme_Over_Exit, PlayerResources.Theme_Down_Exit, PlayerResources.Theme_Normal_Exit)
            Raise(form.ExitButton, "OnMouseClick", LeftButton)
            Assert.True(closed)
        End Using
    End Sub

    <Fact>
    Public Sub MinimizeButtonSwapsTheSkinAndMinimizesTheForm()
        Using form = ShownForm()
            ' The minimize button swaps between the Close-named theme images.
            AssertSwaps(form.MinimizeButton, Function() form.BackgroundImage, PlayerResources.Theme_Over_Close, PlayerResources.Theme_Down_Close, PlayerResources.Theme_Normal_Close)
            Raise(form.MinimizeButton, "OnMouseClick", LeftButton)
            ' The window manager reports the new state a moment later.
            Dim deadline = Date.Now.AddSeconds(5)
            ' Polls every 50 ms and gives up after five seconds, letting the final assertion
            ' report the failure.
            While form.WindowState <> FormWindowState.Minimized AndAlso Date.Now < deadline
                Application.DoEvents()
                Threading.Thread.Sleep(50)
            End While
            Assert.Equal(FormWindowState.Minimized, form.WindowState)
        End Using
    End Sub

    <Fact>
    Public Sub TitleBarDragMovesTheFormOnlyWithTheLeftButtonHeld()
        Using form = ShownForm()
            form.Left = 100
            ' The press records the cursor 30 pixels right of the form's left edge (130 - 100).
            Cursor.Position = New Point(130, 20)
            Raise(form.TitleBar, "OnMouseDown", LeftButton)
            Cursor.Position = New Point(200, 20)
            Raise(form.TitleBar, "OnMouseMove", LeftButton)
            ' After moving the cursor to x = 200, the form keeps that 30-pixel offset: 200 - 30 =
            ' 170.
            Assert.Equal(170, form.Left)
            Cursor.Position = New Point(300, 20)
            Raise(form.TitleBar, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 0, 0, 0))
            ' A move with no button held leaves the form at 170 even though the cursor is now at
            ' 300.
            Assert.Equal(170, form.Left)
        End Using
    End Sub

    <Fact>
    Public Sub OpenButtonSwapsItsImageAndConfirmedFilesJoinThePlaylist()
        Using form = ShownForm()
            AssertSwaps(form.PictureBox1, Function() form.PictureBox1.Image, PlayerResources.Butt_over, PlayerResources.Butt_Down, PlayerResources.Butt)
            form.OpenFileDialog1.FileName = "/music/song.mp3"
            Raise(form.OpenFileDialog1, "OnFileOk", New ComponentModel.CancelEventArgs())
            Raise(form.OpenFileDialog1, "OnFileOk", New ComponentModel.CancelEventArgs())
            ' Confirming the same file twice adds it twice, so the playlist does not filter
            ' duplicates.
            Assert.Equal(New Object() {"/music/song.mp3", "/music/song.mp3"}, form.PlayList.Items.Cast(Of Object)())
        End Using
    End Sub

    <Fact>
    Public Sub SelectingAPlaylistEntryHandsItsPathToThePlayer()
        Using form = ShownForm()
            form.PlayList.Items.AddRange(New Object() {"/music/one.mp3", "/music/two.mp3"})
            ' Setting the index raises the selection change, which hands the second entry's text
            ' to the player.
            form.PlayList.SelectedIndex = 1
            Assert.Equal("/music/two.mp3", form.AxWindowsMediaPlayer1.URL)
        End Using
    End Sub

End Class
