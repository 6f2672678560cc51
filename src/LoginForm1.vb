Public Class LoginForm1

    ' There are no accounts to check the entry against: OK and Cancel only close the form, with
    ' the DialogResult that the designer gave each button.
    Private Sub OK_Cancel_Click(sender As System.Object, e As System.EventArgs) Handles OK.Click, Cancel.Click
        Me.Close()
    End Sub
End Class
