<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Setting
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chkDownload = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbSet = New System.Windows.Forms.RadioButton()
        Me.rbStraight = New System.Windows.Forms.RadioButton()
        Me.rbBox = New System.Windows.Forms.RadioButton()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkDownload
        '
        Me.chkDownload.Location = New System.Drawing.Point(12, 12)
        Me.chkDownload.Name = "chkDownload"
        Me.chkDownload.Size = New System.Drawing.Size(300, 20)
        Me.chkDownload.Text = "起動時に最新の抽選結果をダウンロードする"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbSet)
        Me.GroupBox1.Controls.Add(Me.rbStraight)
        Me.GroupBox1.Controls.Add(Me.rbBox)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 50)
        Me.GroupBox1.Text = "転送する購入候補のパターン"
        '
        'rbSet
        '
        Me.rbSet.Location = New System.Drawing.Point(10, 20)
        Me.rbSet.Name = "rbSet"
        Me.rbSet.Size = New System.Drawing.Size(80, 20)
        Me.rbSet.Text = "セット"
        '
        'rbStraight
        '
        Me.rbStraight.Location = New System.Drawing.Point(100, 20)
        Me.rbStraight.Name = "rbStraight"
        Me.rbStraight.Size = New System.Drawing.Size(90, 20)
        Me.rbStraight.Text = "ストレート"
        '
        'rbBox
        '
        Me.rbBox.Location = New System.Drawing.Point(200, 20)
        Me.rbBox.Name = "rbBox"
        Me.rbBox.Size = New System.Drawing.Size(80, 20)
        Me.rbBox.Text = "ボックス"
        '
        'OK_Button
        '
        Me.OK_Button.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OK_Button.Location = New System.Drawing.Point(142, 100)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(80, 26)
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(232, 100)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(80, 26)
        Me.Cancel_Button.Text = "キャンセル"
        '
        'Setting
        '
        Me.AcceptButton = Me.OK_Button
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(324, 138)
        Me.Controls.Add(Me.chkDownload)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Setting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "設定"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents chkDownload As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbSet As System.Windows.Forms.RadioButton
    Friend WithEvents rbStraight As System.Windows.Forms.RadioButton
    Friend WithEvents rbBox As System.Windows.Forms.RadioButton
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
End Class
