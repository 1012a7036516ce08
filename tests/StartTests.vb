'Each Main runs on a fresh thread of its own (My.Application is one per thread); in one class, xunit runs them one after another.
Public Class StartTests

    Private shown As Global.System.Windows.Forms.Form
    Private images As Integer

    Private Sub RunMain(ByVal beforeMain As Global.System.Action)
        Dim failure As Global.System.Exception = Nothing
        Dim closeMainForm As Global.System.EventHandler =
            Sub(sender, e)
                ' Idle fires repeatedly, so the null check makes the capture and Close happen
                ' once, and only once the form is visible.
                If shown Is Nothing AndAlso Global.My.Application.ApplicationContext.MainForm.Visible Then
                    shown = Global.My.Application.ApplicationContext.MainForm
                    images = shown.Controls.OfType(Of Global.System.Windows.Forms.PictureBox)().Count(Function(box) box.Image IsNot Nothing)
                    ' Closing the main form ends the message loop, so Main returns and the thread
                    ' finishes.
                    shown.Close()
                End If
            End Sub
        Dim thread As New Global.System.Threading.Thread(
            Sub()
                Try
                    beforeMain()
                    ' Idle is per thread, so the handler is attached here to fire for Main's
                    ' message loop.
                    AddHandler Global.System.Windows.Forms.Application.Idle, closeMainForm
                    Global.My.MyApplication.Main(New String() {})
                Catch ex As Global.System.Exception
                    ' The exception is carried back so the test thread can fail on it.
                    failure = ex
                Finally
                    RemoveHandler Global.System.Windows.Forms.Application.Idle, closeMainForm
                End Try
            End Sub)
        ' Windows Forms needs a single-threaded apartment.
        thread.SetApartmentState(Global.System.Threading.ApartmentState.STA)
        thread.Start()
        ' Waits up to 60 seconds, so a form that never closes fails the test instead of hanging
        ' it.
        Global.Xunit.Assert.True(thread.Join(60000), "Main did not return")
        Global.Xunit.Assert.Null(failure)
    End Sub

    <Global.Xunit.Fact()>
    Public Sub MainOpensForm1WithItsFiveImagesAndReturnsWhenItCloses()
        RunMain(Sub()
                End Sub)
        Global.Xunit.Assert.IsType(Of Global.Form1)(shown)
        Global.Xunit.Assert.Equal(5, images)
    End Sub

    <Global.Xunit.Fact()>
    Public Sub ClosingTheMainFormSavesMySettings()
        Dim saved As Boolean
        ' The handler is attached before Main runs, so a save during shutdown is seen.
        RunMain(Sub() AddHandler Global.My.Settings.SettingsSaving, Sub(sender, e) saved = True)
        Global.Xunit.Assert.True(saved)
    End Sub
End Class
