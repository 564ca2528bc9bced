''' <summary>
''' ライセンス移行の確認。OK か Cancel を返す。
''' </summary>
Public Class RegistTransfer
End Class
