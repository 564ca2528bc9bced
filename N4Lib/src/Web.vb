Namespace Web
    Public Class N4Analynum
        ''' <summary>
        ''' 指定されたミリ秒だけ待つ。
        ''' </summary>
        Public Shared Sub Wait(ByVal ms As Integer)
            ' Blocks the calling thread, so on the UI thread nothing repaints meanwhile.
            System.Threading.Thread.Sleep(ms)
        End Sub
    End Class
End Namespace
