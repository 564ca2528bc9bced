Imports Microsoft.Win32

Namespace ExeLisence

    ''' <summary>
    ''' 試用期間とライセンスの記録。初回起動日とライセンスはレジストリ (HKCU\Software\FENVEVO) に置き、
    ''' ライセンス ("氏名,メール,キー") は N4_Lib.Crypt で暗号化して記録する。
    ''' </summary>
    Public Module Entry
        ''' <summary>
        ''' checkLicense counts whole days since the first start, so days 0 to 14 are still in the
        ''' trial.
        ''' </summary>
        Public Const TrialDays As Short = 14
        Friend Const KeyPath As String = "Software\FENVEVO"
        Private Const Password As String = "GCHN4Start"

        ''' <summary>
        ''' -99: 記録されたライセンスが壊れているか間違っている、0～14: 初回起動からの日数（試用期間内）、
        ''' 98: 試用期間の終了、99: 登録済み。
        ''' </summary>
        Public Function checkLicense() As Short
            ' CreateSubKey opens the key or creates it, so the reads below also work on a first
            ' start.
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(KeyPath)
                If CStr(key.GetValue("Lisence", "")) <> "" Then
                    ' Any non-empty Lisence value decides alone; one that fails to decode gives
                    ' -99 without looking at the trial dates.
                    Return If(getLisence(key) Is Nothing, -99S, 99S)
                End If
                Dim first As String = CStr(key.GetValue("FirstLaunch", ""))
                If first = "" Then
                    ' The first start stores today in the same fixed format the parse below
                    ' expects, and counts as day 0.
                    key.SetValue("FirstLaunch", Today.ToString("yyyy-MM-dd"))
                    Return 0
                End If
                Dim firstDay As Date
                If Not Date.TryParseExact(first, "yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, firstDay) Then
                    ' An unreadable date ends the trial rather than starting a new one.
                    Return 98
                End If
                ' A first start later than today counts as over, so a clock set back does not renew the trial.
                Dim days As Integer = (Today - firstDay).Days
                ' For example, a first start 15 days ago gives 15, which is over TrialDays, so 98.
                If days < 0 Or days > TrialDays Then
                    Return 98
                End If
                Return CShort(days)
            End Using
        End Function

        Public Sub registLisenceKey(ByVal lisence As String)
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(KeyPath)
                ' Replaces any stored licence; checkLicense and getRegistryValue read it back
                ' through getLisence with the same Password.
                key.SetValue("Lisence", New N4_Lib.Crypt().EncryptString(lisence, Password))
            End Using
        End Sub

        ''' <summary>
        ''' このマシンがライセンスを持つかどうかを記録する（移行すると False）。
        ''' </summary>
        Public Sub RegistWhereLisence(ByVal here As Boolean)
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(KeyPath)
                key.SetValue("WhereLisence", If(here, 1, 0))
            End Using
        End Sub

        Public Function CheckWhereLisence() As Boolean
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(KeyPath)
                ' A missing value reads as 0, so a machine that never recorded one reports False.
                Return CInt(key.GetValue("WhereLisence", 0)) = 1
            End Using
        End Function

        ''' <summary>
        ''' {氏名, メール, キー}。記録が無いか読めないときは空欄。
        ''' </summary>
        Public Function getRegistryValue() As String()
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(KeyPath)
                Return If(getLisence(key), New String() {"", "", ""})
            End Using
        End Function

        Private Function getLisence(ByVal key As RegistryKey) As String()
            Try
                ' Any exception from reading or decrypting lands in the Catch and yields Nothing.
                Dim values As String() = New N4_Lib.Crypt().DecryptString(CStr(key.GetValue("Lisence", "")), Password).Split(","c)
                ' Exactly three non-empty fields are required, so a comma inside a name or key
                ' makes the record count as broken.
                If values.Length = 3 AndAlso Array.TrueForAll(values, Function(v) v <> "") Then Return values
            Catch ex As Exception
            End Try
            Return Nothing
        End Function
    End Module
End Namespace
