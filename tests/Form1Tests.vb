' Each job of the main window, started as a person starts it: by clicking its button on Form1.
Public Class Form1Tests

    ' The main window as the program makes it: My.Forms' default instance, shown.
    Private Shared Function Main() As Form1
        ' Reading My.Forms.Form1 after an earlier test closed and disposed it gives a new
        ' instance, so each call returns a live, shown window.
        My.Forms.Form1.Show()
        Return My.Forms.Form1
    End Function

    Private Shared Function IsOpen(name As String) As Boolean
        ' A form counts only if one with that Name is in OpenForms and visible; a modeless form
        ' that has been closed is no longer in the collection.
        Return Application.OpenForms.Cast(Of Form)().Any(Function(f) f.Name = name AndAlso f.Visible)
    End Function

    Private Shared Sub Click(form As Form, button As String)
        ' Looks the button up by name among the form's own controls and raises its Click as a
        ' user's click would.
        CType(form.Controls(button), Button).PerformClick()
    End Sub

    Private Shared Sub WaitFor(done As Func(Of Boolean))
        ' Polls for up to 10 seconds, pumping messages so form timers on this thread can tick; a
        ' condition met after 1.2 s returns after about 60 rounds of 20 ms, and one never met
        ' fails the last assert.
        Dim until As Date = Date.Now.AddSeconds(10)
        While Not done() AndAlso Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Assert.True(done())
    End Sub

    ' A modal window blocks the test: a timer hands the first open window titled title to answer.
    Private Shared Sub Answer(title As String, answer As Action(Of Form))
        ' A Windows Forms timer ticks through whatever message loop runs, a modal box's own
        ' included, so it can reach the box while the click that opened it is still blocked; it
        ' checks every 100 ms until such a window appears.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim found As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Text = title)
                                   If found IsNot Nothing Then
                                       ' Stopped before answering so the answer runs once.
                                       timer.Stop()
                                       answer(found)
                                   End If
                               End Sub
        timer.Start()
    End Sub

    <Fact>
    Sub TestApp1SearchFillsTheBarThenHidesTheSearch()
        Main.Button10.PerformClick()
        Dim form As Test1 = My.Forms.Test1
        form.Button1.PerformClick()
        ' The bar is already full when the click returns, so the fill happens inside the click.
        Assert.Equal(100, form.ProgressBar1.Value)
        Dim shown As Boolean
        ' Armed after the click: the box comes only once Button1's click has returned, and
        ' WaitFor's message pumping lets the timer find it.
        Answer("oh no", Sub(box)
                            shown = True
                            box.Close()
                        End Sub)
        WaitFor(Function() Not form.Button1.Visible)
        Assert.True(shown)
        Assert.False(form.ProgressBar1.Visible Or form.TextBox1.Visible)
        form.Close()
    End Sub

    <Fact>
    Sub CloseAsksAndClosesOnlyOnYes()
        Dim form As Form1 = Main()
        ' Armed before each click because the question box is modal and PerformClick does not
        ' return until it is answered; setting DialogResult on a modal box closes it.
        Answer("YO", Sub(box) box.DialogResult = DialogResult.No)
        form.Button9.PerformClick()
        Assert.True(form.Visible)
        Answer("YO", Sub(box) box.DialogResult = DialogResult.Yes)
        form.Button9.PerformClick()
        ' Yes closes the modeless main window, which disposes it; later tests get a fresh one from
        ' Main.
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Sub NotifySetsTheBalloonAndTheIconText()
        Main.Button14.PerformClick()
        Assert.Equal("avghjdfgjhkdsgfhjkdsgjhffdsvjhfdbgkfdgfdsg", Main.NotifyIcon1.BalloonTipText)
        Assert.Equal("i will decay in peace", Main.NotifyIcon1.Text)
    End Sub

    <Theory>
    <InlineData(2, "Color")>
    <InlineData(3, "Font")>
    <InlineData(4, "Browse For Folder")>
    <InlineData(5, "Open")>
    <InlineData(6, "Save As")>
    <InlineData(7, "Print")>
    <InlineData(8, "")>
    Sub EachCommonDialogButtonOpensItsDialog(button As Integer, title As String)
        Dim opened As Form = Nothing
        ' Armed before the click because each dialog is modal; the row's title is the caption the
        ' timer looks for.
        Answer(title, Sub(dialog)
                          opened = dialog
                          dialog.Close()
                      End Sub)
        Click(Main, "Button" & button)
        Assert.NotNull(opened)
        ' Row 8's title is empty, which any untitled form would match, so this checks that the
        ' print preview was the window caught.
        If button = 8 Then Assert.Same(Main.PrintPreviewDialog1, opened)
    End Sub

    <Theory>
    <InlineData(11, "Test2")>
    <InlineData(15, "Test3")>
    <InlineData(18, "Test4")>
    Sub TestAppButtonsOpenTheirForms(button As Integer, name As String)
        Click(Main, "Button" & button)
        Assert.True(IsOpen(name))
        Application.OpenForms(name).Close()
    End Sub

    <Fact>
    Sub DateAndTimeShowsNowAndKeepsItCurrent()
        Main.Button1.PerformClick()
        Dim label As Label = My.Forms.datetime.Label1
        ' Now.ToString drops fractions of a second and CDate parses it back in the same culture,
        ' so the value can fall up to a second before the read; the 2 second margin covers that.
        Assert.InRange(CDate(label.Text), Now.AddSeconds(-2), Now)
        Dim first As String = label.Text
        ' Passes once a tick writes a time in a new second.
        WaitFor(Function() label.Text <> first)
        My.Forms.datetime.Close()
    End Sub

    <Fact>
    Sub AboutShowsTheProductAndVersionAndOkClosesIt()
        Main.Button12.PerformClick()
        Dim about As AboutBox1 = My.Forms.AboutBox1
        Assert.Equal("Cyan Decay", about.LabelProductName.Text)
        Assert.Contains(GetType(Form1).Assembly.GetName().Version.ToString(), about.LabelVersion.Text)
        about.OKButton.PerformClick()
        Assert.False(IsOpen("AboutBox1"))
    End Sub

    <Fact>
    Sub JustClickShowsTheSplashUntilItsTimerTicks()
        Main.Button16.PerformClick()
        Dim splash As SplashScreen1 = My.Forms.SplashScreen1
        Assert.Equal("Cyan Decay", splash.LabelProductName.Text)
        Assert.Contains(GetType(Form1).Assembly.GetName().Version.ToString(), splash.LabelVersion.Text)
        Assert.True(IsOpen("SplashScreen1"))
        ' The splash closes itself on its first tick, which WaitFor's message pumping lets fire.
        WaitFor(Function() Not IsOpen("SplashScreen1"))
    End Sub

    <Theory>
    <InlineData(13, "Dialog1", "OK_Button", DialogResult.OK)>
    <InlineData(13, "Dialog1", "Cancel_Button", DialogResult.Cancel)>
    <InlineData(19, "LoginForm1", "OK", DialogResult.OK)>
    <InlineData(19, "LoginForm1", "Cancel", DialogResult.Cancel)>
    Sub DialogButtonsCloseWithTheirResults(button As Integer, name As String, choice As String, result As DialogResult)
        Click(Main, "Button" & button)
        ' Looked up only after Click returns, so these dialogs are shown modeless; the clicked
        ' button's DialogResult stays readable after the form closes.
        Dim dialog As Form = Application.OpenForms(name)
        Click(dialog, choice)
        Assert.Equal(result, dialog.DialogResult)
        Assert.False(IsOpen(name))
    End Sub

    <Fact>
    Sub LoginMasksThePassword()
        Main.Button19.PerformClick()
        Assert.Equal("*"c, My.Forms.LoginForm1.PasswordTextBox.PasswordChar)
        My.Forms.LoginForm1.Close()
    End Sub

    ' Selects, down the tree from its root drive, each folder on the way to path; returns path's node.
    Private Shared Function SelectFolder(explorer As Explorer1, path As String) As TreeNode
        Dim root As String = IO.Path.GetPathRoot(path)
        ' Drive nodes are keyed by DriveInfo.Name, such as C:\, which is what GetPathRoot returns
        ' for a local path.
        Dim node As TreeNode = explorer.TreeView1.Nodes(root)
        ' Each selection raises AfterSelect, which fills the node's children keyed by full path,
        ' so the next lookup can find them.
        explorer.TreeView1.SelectedNode = node
        Dim folder As String = root
        ' For C:\Temp\abc the parts are Temp and abc, and Combine rebuilds C:\Temp then
        ' C:\Temp\abc, matching the keys GetDirectories gave.
        For Each part As String In path.Substring(root.Length).Split(IO.Path.DirectorySeparatorChar)
            folder = IO.Path.Combine(folder, part)
            node = node.Nodes(folder)
            explorer.TreeView1.SelectedNode = node
        Next
        Return node
    End Function

    <Fact>
    Sub ExplorerListsTheSelectedFoldersFilesAndSubfolders()
        ' A new folder named by a GUID without dashes, so separate runs do not collide.
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(IO.Path.Combine(folder, "sub"))
        IO.File.WriteAllText(IO.Path.Combine(folder, "a.txt"), "a")
        IO.File.WriteAllText(IO.Path.Combine(folder, "b.txt"), "b")
        Try
            Main.Button17.PerformClick()
            Dim explorer As Explorer1 = My.Forms.Explorer1
            Dim node As TreeNode = SelectFolder(explorer, folder)
            Dim names = explorer.ListView1.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).OrderBy(Function(n) n)
            Assert.Equal({"a.txt", "b.txt"}, names)
            Assert.Equal({"sub"}, node.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text))
            ' Selecting it again does not add its subfolders twice.
            explorer.TreeView1.SelectedNode = node.Parent
            ' The parent was selected first, so this is a real change of selection that raises
            ' AfterSelect again; node already has a child, so none is added.
            explorer.TreeView1.SelectedNode = node
            Assert.Equal(1, node.Nodes.Count)
            ' A folder that is gone lists nothing, and the window stays.
            IO.Directory.Delete(folder, True)
            ' Listing the deleted sub folder fails with DirectoryNotFoundException, an
            ' IOException, which Explorer1 catches after clearing the list.
            explorer.TreeView1.SelectedNode = node.Nodes(0)
            Assert.Empty(explorer.ListView1.Items)
            explorer.Close()
        Finally
            ' Removes the folder when an assert failed before the test deleted it.
            If IO.Directory.Exists(folder) Then IO.Directory.Delete(folder, True)
        End Try
    End Sub
End Class
