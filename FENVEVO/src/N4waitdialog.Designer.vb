<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class N4waitdialog
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblMain = New System.Windows.Forms.Label()
        Me.lblSub = New System.Windows.Forms.Label()
        Me.lblProgress = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.btnAbort = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblMain
        '
        Me.lblMain.Location = New System.Drawing.Point(12, 12)
        Me.lblMain.Name = "lblMain"
        Me.lblMain.Size = New System.Drawing.Size(320, 18)
        '
        'lblSub
        '
        Me.lblSub.Location = New System.Drawing.Point(12, 34)
        Me.lblSub.Name = "lblSub"
        Me.lblSub.Size = New System.Drawing.Size(320, 18)
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 58)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(320, 20)
        '
        'lblProgress
        '
        Me.lblProgress.Location = New System.Drawing.Point(12, 84)
        Me.lblProgress.Name = "lblProgress"
        Me.lblProgress.Size = New System.Drawing.Size(230, 18)
        '
        'btnAbort
        '
        Me.btnAbort.Location = New System.Drawing.Point(252, 82)
        Me.btnAbort.Name = "btnAbort"
        Me.btnAbort.Size = New System.Drawing.Size(80, 26)
        Me.btnAbort.Text = "中断"
        '
        'N4waitdialog
        '
        Me.ClientSize = New System.Drawing.Size(344, 138) ' room below: Mono cuts a caption height off a form with no control box
        Me.ControlBox = False
        Me.Controls.Add(Me.lblMain)
        Me.Controls.Add(Me.lblSub)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.lblProgress)
        Me.Controls.Add(Me.btnAbort)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "N4waitdialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "予想"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblMain As System.Windows.Forms.Label
    Friend WithEvents lblSub As System.Windows.Forms.Label
    Friend WithEvents lblProgress As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents btnAbort As System.Windows.Forms.Button
End Class
