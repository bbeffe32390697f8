''' <summary>
''' Tests that running the application shows a form with a bitmap background and raises Shutdown
''' once that form closes.
''' </summary>
Public Class ApplicationTests

    <Fact>
    Public Sub RunShowsMainFormAndRaisesShutdownOnClose()
        Dim shownBackground As Image = Nothing
        Dim shutdownRaised = False
        Dim closeWhenIdle As EventHandler =
            Sub()
                If Application.OpenForms.Count > 0 Then
                    shownBackground = Application.OpenForms(0).BackgroundImage
                    Application.OpenForms(0).Close()
                End If
            End Sub
        Assert.NotNull(My.Settings)
        AddHandler My.Application.Shutdown, Sub() shutdownRaised = True
        AddHandler Application.Idle, closeWhenIdle
        Try
            My.Application.Run(New String() {})
        Finally
            ' Detaching stops the handler from closing forms in later message loops on this
            ' thread.
            RemoveHandler Application.Idle, closeWhenIdle
        End Try
        Assert.True(TypeOf shownBackground Is Bitmap)
        Assert.True(shutdownRaised)
    End Sub
End Class
