<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main
    Inherits System.Windows.Forms.Form

    Friend WithEvents TypeNameLabel As System.Windows.Forms.Label
    Friend WithEvents TypeNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemPathLabel As System.Windows.Forms.Label
    Friend WithEvents ItemPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ListFileLabel As System.Windows.Forms.Label
    Friend WithEvents ListFileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddButton As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TypeNameLabel = New System.Windows.Forms.Label
        Me.TypeNameTextBox = New System.Windows.Forms.TextBox
        Me.ItemPathLabel = New System.Windows.Forms.Label
        Me.ItemPathTextBox = New System.Windows.Forms.TextBox
        Me.ListFileLabel = New System.Windows.Forms.Label
        Me.ListFileTextBox = New System.Windows.Forms.TextBox
        Me.AddButton = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'TypeNameLabel
        '
        Me.TypeNameLabel.AutoSize = True
        Me.TypeNameLabel.Location = New System.Drawing.Point(12, 15)
        Me.TypeNameLabel.Text = "类型："
        '
        'TypeNameTextBox
        '
        Me.TypeNameTextBox.Location = New System.Drawing.Point(60, 12)
        Me.TypeNameTextBox.Size = New System.Drawing.Size(300, 21)
        Me.TypeNameTextBox.TabIndex = 0
        '
        'ItemPathLabel
        '
        Me.ItemPathLabel.AutoSize = True
        Me.ItemPathLabel.Location = New System.Drawing.Point(12, 42)
        Me.ItemPathLabel.Text = "路径："
        '
        'ItemPathTextBox
        '
        Me.ItemPathTextBox.Location = New System.Drawing.Point(60, 39)
        Me.ItemPathTextBox.Size = New System.Drawing.Size(300, 21)
        Me.ItemPathTextBox.TabIndex = 1
        '
        'ListFileLabel
        '
        Me.ListFileLabel.AutoSize = True
        Me.ListFileLabel.Location = New System.Drawing.Point(12, 69)
        Me.ListFileLabel.Text = "文件："
        '
        'ListFileTextBox
        '
        Me.ListFileTextBox.Location = New System.Drawing.Point(60, 66)
        Me.ListFileTextBox.Size = New System.Drawing.Size(300, 21)
        Me.ListFileTextBox.TabIndex = 2
        '
        'AddButton
        '
        Me.AddButton.Location = New System.Drawing.Point(285, 93)
        Me.AddButton.TabIndex = 3
        Me.AddButton.Text = "添加"
        '
        'main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(372, 128)
        Me.Controls.Add(Me.TypeNameLabel)
        Me.Controls.Add(Me.TypeNameTextBox)
        Me.Controls.Add(Me.ItemPathLabel)
        Me.Controls.Add(Me.ItemPathTextBox)
        Me.Controls.Add(Me.ListFileLabel)
        Me.Controls.Add(Me.ListFileTextBox)
        Me.Controls.Add(Me.AddButton)
        Me.Text = "华晶桌面图标精灵"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
