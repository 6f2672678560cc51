<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Test1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelloToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OhNoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThisWillNeverEndToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HELPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AAAAAAAAAAAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AAAAAAAAAAAAAAAAAAAAAAAAAAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OhItEndedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(325, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MenuToolStripMenuItem
        '
        Me.MenuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HiToolStripMenuItem})
        Me.MenuToolStripMenuItem.Name = "MenuToolStripMenuItem"
        Me.MenuToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.MenuToolStripMenuItem.Text = "Menu"
        '
        'HiToolStripMenuItem
        '
        Me.HiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelloToolStripMenuItem})
        Me.HiToolStripMenuItem.Name = "HiToolStripMenuItem"
        Me.HiToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.HiToolStripMenuItem.Text = "Hi"
        '
        'HelloToolStripMenuItem
        '
        Me.HelloToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OhNoToolStripMenuItem})
        Me.HelloToolStripMenuItem.Name = "HelloToolStripMenuItem"
        Me.HelloToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.HelloToolStripMenuItem.Text = "Hello!"
        '
        'OhNoToolStripMenuItem
        '
        Me.OhNoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ThisWillNeverEndToolStripMenuItem})
        Me.OhNoToolStripMenuItem.Name = "OhNoToolStripMenuItem"
        Me.OhNoToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.OhNoToolStripMenuItem.Text = "Oh no"
        '
        'ThisWillNeverEndToolStripMenuItem
        '
        Me.ThisWillNeverEndToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HELPToolStripMenuItem})
        Me.ThisWillNeverEndToolStripMenuItem.Name = "ThisWillNeverEndToolStripMenuItem"
        Me.ThisWillNeverEndToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ThisWillNeverEndToolStripMenuItem.Text = "This will never end"
        '
        'HELPToolStripMenuItem
        '
        Me.HELPToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AAAAAAAAAAAToolStripMenuItem})
        Me.HELPToolStripMenuItem.Name = "HELPToolStripMenuItem"
        Me.HELPToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.HELPToolStripMenuItem.Text = "HELP"
        '
        'AAAAAAAAAAAToolStripMenuItem
        '
        Me.AAAAAAAAAAAToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AAAAAAAAAAAAAAAAAAAAAAAAAAToolStripMenuItem})
        Me.AAAAAAAAAAAToolStripMenuItem.Name = "AAAAAAAAAAAToolStripMenuItem"
        Me.AAAAAAAAAAAToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.AAAAAAAAAAAToolStripMenuItem.Text = "AAAAAAAAAAA"
        '
        'AAAAAAAAAAAAAAAAAAAAAAAAAAToolStripMenuItem
        '
        Me.AAAAAAAAAAAAAAAAAAAAAAAAAAToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OhItEndedToolStripMenuItem})
        Me.AAAAAAAAAAAAAAAAAAAAAAAAAAToolStripMenuItem.Name = "AAAAAAAAAAAAAAAAAAAAAAAAAAToolStripMenuItem"
        Me.AAAAAAAAAAAAAAAAAAAAAAAAAAToolStripMenuItem.Size = New System.Drawing.Size(282, 22)
        Me.AAAAAAAAAAAAAAAAAAAAAAAAAAToolStripMenuItem.Text = "AAAAAAAAAAAAAAAAAAAAAAAAAA"
        '
        'OhItEndedToolStripMenuItem
        '
        Me.OhItEndedToolStripMenuItem.Name = "OhItEndedToolStripMenuItem"
        Me.OhItEndedToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.OhItEndedToolStripMenuItem.Text = "Oh it ended"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(12, 66)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(232, 38)
        Me.TextBox1.TabIndex = 1
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 43)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(297, 17)
        Me.ProgressBar1.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(250, 66)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(59, 38)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Search"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Test1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(325, 125)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Test1"
        Me.Text = "Test1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelloToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OhNoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThisWillNeverEndToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HELPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AAAAAAAAAAAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AAAAAAAAAAAAAAAAAAAAAAAAAAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OhItEndedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
