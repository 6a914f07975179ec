<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program as its Main does and checks the window it opens.
''' </summary>
Public Class Form1Tests

    Private Shared Function Png(ByVal image As Image) As Byte()
        Using stream As New IO.MemoryStream()
            image.Save(stream, Imaging.ImageFormat.Png)
            Return stream.ToArray()
        End Using
    End Function

    <Fact>
    Public Sub StartOpensForm1WithItsSkinAsTheMainForm()
        Dim mainForm As Form = Nothing
        Dim skin As Byte() = Nothing
        Dim closeWhenIdle As EventHandler =
            Sub(sender, e)
                If mainForm Is Nothing AndAlso Application.OpenForms.Count > 0 Then
                    mainForm = Application.OpenForms(0)
                    skin = Png(mainForm.BackgroundImage)
                    mainForm.Close()
                End If
            End Sub
        AddHandler Application.Idle, closeWhenIdle
        Try
            GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
        Finally
            RemoveHandler Application.Idle, closeWhenIdle
        End Try
        Assert.IsType(Of Form1)(mainForm)
        Assert.Equal(Png(PlayerResources.Theme_Normal_Close), skin)
    End Sub

End Class
