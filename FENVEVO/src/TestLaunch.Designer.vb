<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TestLaunch
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.btnRegist = New System.Windows.Forms.Button()
        Me.btnOther = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblMessage
        '
        Me.lblMessage.Location = New System.Drawing.Point(12, 12)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(330, 40)
        '
        'btnRegist
        '
        Me.btnRegist.Location = New System.Drawing.Point(90, 58)
        Me.btnRegist.Name = "btnRegist"
        Me.btnRegist.Size = New System.Drawing.Size(120, 28)
        Me.btnRegist.Text = "ライセンス登録"
        '
        'btnOther
        '
        Me.btnOther.Location = New System.Drawing.Point(222, 58)
        Me.btnOther.Name = "btnOther"
        Me.btnOther.Size = New System.Drawing.Size(120, 28)
        '
        'TestLaunch
        '
        Me.ClientSize = New System.Drawing.Size(354, 118) ' room below: Mono cuts a caption height off a form with no control box
        Me.ControlBox = False
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.btnRegist)
        Me.Controls.Add(Me.btnOther)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "TestLaunch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gotcha! Numbers4 試用版"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents btnRegist As System.Windows.Forms.Button
    Friend WithEvents btnOther As System.Windows.Forms.Button
End Class
