''' <summary>
''' Clicking the button fills the progress bar and starts the timer; the first tick stops it, shows
''' a critical message box, then hides the progress bar, text box and button.
''' </summary>
Public Class Test1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Increment clamps at Maximum, so adding Maximum fills the bar in one step from any
        ' starting value.
        ProgressBar1.Increment(ProgressBar1.Maximum)
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stop first, or ticks during the modal box open more boxes.
        Timer1.Stop()
        MsgBox("i could not find what you looking for", MsgBoxStyle.Critical, "oh no")
        ' Runs only after the modal box is closed.
        ProgressBar1.Hide()
        TextBox1.Hide()
        Button1.Hide()
    End Sub

    Private Sub Test1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
