''' <summary>
''' Each test class that touches the databases gets its own copy of the shipped Numbers4.db and
''' N4Kounyu.db, found by the connection strings through |DataDirectory|.
''' </summary>
Public Class TestData
    Implements IDisposable

    Public ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "n4tests-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        IO.Directory.CreateDirectory(Folder)
        For Each name In {"Numbers4.db", "N4Kounyu.db"}
            IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name), IO.Path.Combine(Folder, name))
        Next
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
        Try
            IO.Directory.Delete(Folder, True)
        Catch
        End Try
    End Sub
End Class
