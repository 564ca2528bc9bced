Imports Microsoft.Win32

''' <summary>
''' Keeps the licence record (HKCU\Software\FENVEVO) of whoever runs the tests as it was: its values
''' are put aside before and written back after, so each test class starts as a first start.
''' </summary>
Public Class LicenceRecord
    Implements IDisposable
    Private Const KeyPath As String = "Software\FENVEVO"
    Private ReadOnly kept As New Dictionary(Of String, Object)

    Public Sub New()
        Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(KeyPath)
            If key IsNot Nothing Then
                For Each name In key.GetValueNames()
                    kept(name) = key.GetValue(name)
                Next
            End If
        End Using
        Reset()
    End Sub

    Public Sub Reset()
        Registry.CurrentUser.DeleteSubKeyTree(KeyPath, False)
    End Sub

    Public Sub SetValue(ByVal name As String, ByVal value As Object)
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(KeyPath)
            key.SetValue(name, value)
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Reset()
        If kept.Count > 0 Then
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(KeyPath)
                For Each pair In kept
                    key.SetValue(pair.Key, pair.Value)
                Next
            End Using
        End If
    End Sub
End Class
