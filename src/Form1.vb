''' <summary>
''' A launcher form: each button opens another form, a common dialog, a yes/no exit prompt or a tray
''' balloon, and no handler reads back what the opened window returns. Forms open modelessly through
''' their default instances, while the common dialogs open modally, so this form waits until they
''' close.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        datetime.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' ShowDialog blocks until the dialog closes, and its DialogResult and chosen color are
        ' discarded; the other dialog buttons below follow the same pattern.
        ColorDialog1.ShowDialog()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        FontDialog1.ShowDialog()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        FolderBrowserDialog1.ShowDialog()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        SaveFileDialog1.ShowDialog()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        PrintDialog1.ShowDialog()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

        ' The box offers only Yes and No, so the result is always one of those two.
        Dim result As MsgBoxResult = MsgBox("Are you sure you want to Exit?", MsgBoxStyle.YesNo, "YO")

        ' A No answer leaves the form open and does nothing else.
        If result = MsgBoxResult.Yes Then
            Me.Close()

        End If

    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' Show returns at once, so this form stays usable while Test1 is open, and clicking again
        ' reuses the same default instance rather than opening a second window.
        Test1.Show()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Test2.Show()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        AboutBox1.Show()
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Dialog1.Show()
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        NotifyIcon1.BalloonTipText = "avghjdfgjhkdsgfhjkdsgjhffdsvjhfdbgkfdgfdsg"
        ' Text is the hover tooltip of the tray icon, while BalloonTipText is the body of the
        ' popup.
        NotifyIcon1.Text = "i will decay in peace"
        ' The argument is a timeout in milliseconds, so 5000 asks for about five seconds.
        NotifyIcon1.ShowBalloonTip(5000)
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Test3.Show()
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        SplashScreen1.Show()
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        Explorer1.Show()
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        Test4.Show()
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        LoginForm1.Show()
    End Sub
End Class
