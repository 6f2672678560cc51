Public Class Explorer1

    ' Each node's Name is the full path of its folder; its Text is the folder's own name.
    Private Sub Explorer1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        For Each drive As System.IO.DriveInfo In My.Computer.FileSystem.Drives
            TreeView1.Nodes.Add(drive.Name, drive.Name)
        Next
    End Sub

    Private Sub TreeView1_AfterSelect(sender As System.Object, e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ListView1.Items.Clear()
        Try
            If e.Node.Nodes.Count = 0 Then
                For Each folder As String In My.Computer.FileSystem.GetDirectories(e.Node.Name)
                    e.Node.Nodes.Add(folder, System.IO.Path.GetFileName(folder))
                Next
                e.Node.Expand()
            End If
            For Each file As String In My.Computer.FileSystem.GetFiles(e.Node.Name)
                ListView1.Items.Add(System.IO.Path.GetFileName(file))
            Next
        Catch ex As UnauthorizedAccessException
            ' A folder that cannot be read lists nothing.
        Catch ex As System.IO.IOException
            ' Nor does one that is gone, or a drive that is not ready.
        End Try
    End Sub
End Class
