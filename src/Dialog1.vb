Public Class Dialog1

    ' Each button's DialogResult, set in the designer, becomes the form's as it is clicked.
    Private Sub OK_Button_Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click, Cancel_Button.Click
        Me.Close()
    End Sub
End Class
