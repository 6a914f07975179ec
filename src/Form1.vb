''' <summary>
''' A media player form with custom-drawn window controls. Hovering, pressing and releasing the exit
''' and minimize areas swap the form's whole background image to show that state. Dragging TitleBar
''' moves the window using a cursor offset stored on mouse down. Files picked in the open dialog
''' fill PlayList, and selecting an entry sends its path to the embedded player.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' mousey and mousex hold the cursor's offset from the form's top-left corner.
    ''' TitleBar_MouseDown sets them and TitleBar_MouseMove reads them, so a drag relies on that
    ''' order.
    ''' </summary>
    Private mousey As Integer
    Private mousex As Integer

    Private Sub ExitButton_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ExitButton.MouseClick
        Close()
    End Sub

    Private Sub ExitButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ExitButton.MouseDown
        Me.BackgroundImage = My.Resources.Theme_Down_Exit
    End Sub

    Private Sub ExitButton_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitButton.MouseEnter
        Me.BackgroundImage = My.Resources.Theme_Over_Exit
    End Sub

    Private Sub ExitButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitButton.MouseLeave
        Me.BackgroundImage = My.Resources.Theme_Normal_Exit
    End Sub

    Private Sub MinimizeButton_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MinimizeButton.MouseClick
        WindowState = FormWindowState.Minimized
    End Sub

    Private Sub MinimizeButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MinimizeButton.MouseDown
        ' Each state image replaces the entire form background, so only one button's state can
        ' show at a time.
        Me.BackgroundImage = My.Resources.Theme_Down_Close
    End Sub

    Private Sub MinimizeButton_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinimizeButton.MouseEnter
        Me.BackgroundImage = My.Resources.Theme_Over_Close
    End Sub

    Private Sub MinimizeButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinimizeButton.MouseLeave
        Me.BackgroundImage = My.Resources.Theme_Normal_Close
    End Sub

    Private Sub MinimizeButton_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MinimizeButton.MouseUp
        Me.BackgroundImage = My.Resources.Theme_Over_Close
    End Sub

    Private Sub ExitButton_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ExitButton.MouseUp
        ' The pointer is still over the button on release, so the hover image returns. MouseLeave
        ' later restores the normal image.
        Me.BackgroundImage = My.Resources.Theme_Over_Exit
    End Sub

    Private Sub TitleBar_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TitleBar.MouseDown
        ' For example, a form at Left 100 with the cursor at X 130 gives mousex 30. Moving the
        ' cursor to X 200 then sets Left to 170, which keeps the grab point under the pointer.
        mousex = MousePosition.X - Left
        mousey = MousePosition.Y - Top
    End Sub

    Private Sub TitleBar_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TitleBar.MouseMove
        ' Only moves made with the left button held drag the window. Other mouse movement over
        ' TitleBar is ignored.
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            Me.Top = MousePosition.Y - mousey
            Me.Left = MousePosition.X - mousex
        End If
    End Sub

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        PictureBox1.Image = My.Resources.Butt_Down
    End Sub

    Private Sub PictureBox1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseEnter
        PictureBox1.Image = My.Resources.Butt_over
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        PictureBox1.Image = My.Resources.Butt
    End Sub

    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        PictureBox1.Image = My.Resources.Butt_over
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' The dialog's result is not checked here. Files are added only in the FileOk handler,
        ' which runs when the user confirms the dialog.
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        ' Every selected path is appended. Picking a file that is already listed adds it again as
        ' a separate entry.
        For Each filename As String In OpenFileDialog1.FileNames
            PlayList.Items.Add(filename)
        Next
    End Sub

    Private Sub PlayList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayList.SelectedIndexChanged
        ' Changing the selection is the only place the player's source is set.
        AxWindowsMediaPlayer1.URL = CStr(PlayList.SelectedItem)
    End Sub

End Class
