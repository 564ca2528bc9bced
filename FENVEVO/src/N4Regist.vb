Imports System.Windows.Forms

Imports N4_Lib.Crypt
Imports N4_Lib.Web
Imports N4_Data
Imports N4_Data.ExeLisence
Imports N4_Data.Validate

Public Class N4Regist

    ''' <summary>
    ''' A browser control created in code rather than placed on the form; both server checks use it
    ''' to load the response page and read the elements of its document.
    ''' </summary>
    Dim webBrowser1 As New WebBrowser
    Dim n4crypt As New N4_Lib.Crypt
    Dim rk1String As String = N4Main.NetBIOSName
    Dim rk2String As String
    Dim rk3String As String


    Private Sub N4Regist_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Centres the form in the primary screen's working area, for example (1040 - 300) / 2 =
        ' 370; the Double result is rounded when it is assigned to Top or Left.
        Me.Top = (Screen.PrimaryScreen.WorkingArea.Height - Me.Height) / 2
        Me.Left = (Screen.PrimaryScreen.WorkingArea.Width - Me.Width) / 2

        '既存の登録情報があればセット
        If Not N4Main.UserName = "" Then
            ' Prefills the fields from values N4Main already holds, so reopening the dialog shows
            ' the last entries.
            tbxName.Text = N4Main.UserName
        End If
        If Not N4Main.UserLisenceKey = "" Then
            tbxLisenceKey.Text = N4Main.UserLisenceKey
        End If
        If Not N4Main.UserEMail = "" Then
            tbxEmail.Text = N4Main.UserEMail
        End If

    End Sub

    ''' <summary>
    ''' Sends a check request to the licence server and sets DialogResult from the text of the last
    ''' DIV in the reply: Yes for OK, No for None and Abort for LisenceOver.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim Url As String    'フェッチするURL
        Dim haas As String
        Dim c As Integer
        Dim Result As String = ""
        Dim ChkLisenceKey As String

        Dim wss() As String

        '入力情報チェックと暗号化
        '登録,Lisence管理,状態異常、その他　いくつかのエラー（返ってきたパスから判断するのでここでコードは不必要）がある
        'とりあえず、レスポンスをがOKならば問題なしで進める

        Url = My.Settings.LisenceServerUrl	 '対象のURL

        ' Timer1 is the timeout signal: its first tick clears Enabled, and the wait loop below
        ' polls that flag.
        Timer1.Interval = 15000		'タイムアウトの設定
        Timer1.Enabled = True		'タイマーセット

        '最低レベルのチェック項目
        If (Not tbxName.Text = "") And (Not tbxEmail.Text = "") And (Not tbxLisenceKey.Text = "") Then

            haas = n4crypt.EncryptString(tbxName.Text & "," & tbxEmail.Text & "," & tbxLisenceKey.Text, "GCHN4Start")
            'このフォームからは非表示で正しけりゃDialogResultをセットする
            'メインフォームではDialogResultがYesだったらライセンスを取得
        Else
            MessageBox.Show("空欄が有るようです、再度確認してください")
            Exit Sub
        End If

        ' These are stored before the server answers, so they stay in N4Main even when the check
        ' fails.
        N4Main.UserName = tbxName.Text
        N4Main.UserEMail = tbxEmail.Text
        N4Main.UserLisenceKey = tbxLisenceKey.Text

        '対象URLにアクセスしレスポンスを得る
        webBrowser1.Navigate(Url & "?mode=chk&key1=test&key2=" & N4Main.NetBIOSName & "&key3=" & tbxLisenceKey.Text)

		' Polls every 500 ms while DoEvents keeps the UI and the timer running; if 15 s pass
		' before the page completes, a message is shown and the dialog stays open.
		Do While Not webBrowser1.ReadyState = System.Windows.Forms.WebBrowserReadyState.Complete
            N4Analynum.Wait(500)	'ここでタイムラグ
            If Timer1.Enabled = False Then	'タイムアウトの場合
                MsgBox("通信エラーが発生")	    	'通信エラー警報
                Exit Sub
            End If
            System.Windows.Forms.Application.DoEvents()							'無限ループを避ける'ブラウザの動作が終わるまで待つ
        Loop

        ' wss(1) starts as "None", so a reply with no DIV falls to the No case.
        ReDim wss(2)
        wss(1) = "None"
        For c = 0 To webBrowser1.Document.All.Count - 1	                    'Htmlから必要部分の抽出を開始
            If UCase(Trim(webBrowser1.Document.All(c).TagName)) = "DIV" Then	'チェックパターンの場合
                Result = webBrowser1.Document.All(c).InnerHtml		            'パターンが一致した時のその要素番号のタグの内容を読み込む
                ' The limit of 2 splits only at the first colon, so "status:OK" gives wss(1) =
                ' "OK". Each DIV overwrites wss, so the last one decides.
                wss = Split(Result, ":", 2)										'必要部分抽出'完了
            End If
        Next

        '取り出し内容により処理を変える
        '何パターンかある
        Select Case wss(1)
            Case "OK"
                '新規登録OK
                ChkLisenceKey = tbxName.Text & "," & tbxEmail.Text & "," & tbxLisenceKey.Text
                ' Passes the same comma-joined name, email and key string that was built for
                ' encryption above.
                Entry.registLisenceKey(ChkLisenceKey)
                Entry.RegistWhereLisence(True)
                N4Main.UserName = tbxName.Text
                N4Main.UserLisenceKey = tbxLisenceKey.Text
                Me.DialogResult = System.Windows.Forms.DialogResult.Yes

            ' An NG reply leaves DialogResult unchanged before the form closes.
            Case "NG"
                '既存のLisence名称とキーが違う為却下
            Case "None"
                '新規処理が違いフェイルセーフ
                Me.DialogResult = System.Windows.Forms.DialogResult.No
            Case "LisenceOver"
                'ライセンスが超過
                MessageBox.Show("契約ライセンス数を超えています")
                Me.DialogResult = System.Windows.Forms.DialogResult.Abort

        End Select
        Me.Close()
    End Sub

    ''' <summary>
    ''' Asks the server to transfer the licence to this machine's NetBIOS name. It returns True only
    ''' when the last DIV reads OK, and False on NG, on any other reply or after the 5 s timeout.
    ''' </summary>
    Function LisenceTransfer() As Boolean

        Dim Rmsg As Boolean = False
        Dim Url As String    'フェッチするURL
        Dim Result As String = ""
        Dim wss() As String
        Dim c As Integer

        'レスポンス結果で判断する
        Url = My.Settings.LisenceServerUrl	 '対象のURL

        Timer1.Interval = 5000		'タイムアウトの設定
        Timer1.Enabled = True		'タイマーセット

        '対象URLにアクセス
        webBrowser1.Navigate(Url & "?mode=trans&key1=" & N4Main.NetBIOSName & "&key2=" & N4Main.UserLisenceKey)		'ページ取り込み

		Do While Not webBrowser1.ReadyState = System.Windows.Forms.WebBrowserReadyState.Complete
            N4Analynum.Wait(500)	'ここでタイムラグ
            If Timer1.Enabled = False Then	'タイムアウトの場合
                MsgBox("通信エラーが発生")	    	'通信エラー警報
                GoTo LisenceTransferbreak
            End If
            System.Windows.Forms.Application.DoEvents()	'無限ループを避ける'ブラウザの動作が終わるまで待つ
        Loop

        ' No "None" default is set here; if no DIV is found, wss(1) matches no case and Rmsg stays
        ' False.
        ReDim wss(2)
        For c = 0 To webBrowser1.Document.All.Count - 1	'Htmlから必要部分の抽出を開始
            If UCase(Trim(webBrowser1.Document.All(c).TagName)) = "DIV" Then	'チェックパターンの場合
                Result = webBrowser1.Document.All(c).InnerHtml		'パターンが一致した時のその要素番号のタグの内容を読み込む
                wss = Split(Result, ":", 2)		'必要部分抽出'完了
            End If
        Next

        Select Case wss(1)
            Case "OK"
                '対象が変更になったユーザーの為のトランスフォーム
                Entry.RegistWhereLisence(False)
                Rmsg = True
            Case "NG"
                Rmsg = False
        End Select

LisenceTransferbreak:
            Return Rmsg
    End Function

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    ''' <summary>
    ''' One tick is enough: turning the timer off ends any wait loop on its next pass.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
    End Sub
End Class
