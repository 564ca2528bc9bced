''' <summary>
''' 処理の進行状況を表示するダイアログ。中断ボタンで IsAborting が True になり、DialogResult が Abort になる。
''' </summary>
Public Class N4waitdialog
    ''' <summary>
    ''' Set to True only by the abort button and never cleared here, so running work can poll it
    ''' between steps; a caller that reuses the dialog has to reset it.
    ''' </summary>
    Public IsAborting As Boolean

    Public WriteOnly Property MainMsg As String
        Set(ByVal value As String)
            lblMain.Text = value
        End Set
    End Property

    Public WriteOnly Property SubMsg As String
        Set(ByVal value As String)
            lblSub.Text = value
        End Set
    End Property

    Public WriteOnly Property ProgressMsg As String
        Set(ByVal value As String)
            lblProgress.Text = value
        End Set
    End Property

    ''' <summary>
    ''' ProgressBar throws ArgumentOutOfRangeException when Value falls outside Minimum to Maximum,
    ''' so set the range before the value.
    ''' </summary>
    Public WriteOnly Property ProgressMax As Integer
        Set(ByVal value As Integer)
            ProgressBar1.Maximum = value
        End Set
    End Property

    Public WriteOnly Property ProgressMin As Integer
        Set(ByVal value As Integer)
            ProgressBar1.Minimum = value
        End Set
    End Property

    Public WriteOnly Property ProgressStep As Integer
        Set(ByVal value As Integer)
            ProgressBar1.Step = value
        End Set
    End Property

    Public WriteOnly Property ProgressValue As Integer
        Set(ByVal value As Integer)
            ProgressBar1.Value = value
        End Set
    End Property

    ''' <summary>
    ''' Advances by ProgressStep and stops at the maximum rather than passing it.
    ''' </summary>
    Public Sub PerformStep()
        ProgressBar1.PerformStep()
    End Sub

    Private Sub btnAbort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbort.Click
        IsAborting = True
        ' Setting DialogResult closes a dialog shown with ShowDialog.
        Me.DialogResult = DialogResult.Abort
    End Sub
End Class
