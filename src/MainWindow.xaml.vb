' Two mouse-down handlers each pass a fixed web address to Process.Start and discard any exception
' that call raises.
Imports System.Windows.Input

Public Class MainWindow

    Private Sub LORSATO_MouseDown(sender As Object, e As MouseButtonEventArgs)
        ' A failed launch is swallowed, so the click does nothing visible and no error reaches the
        ' user.
        Try
            System.Diagnostics.Process.Start("http://www.vendor-one.example/")
        Catch
            ' ignore
        End Try
    End Sub
    Private Sub WelreZo_MouseDown(sender As Object, e As MouseButtonEventArgs)
        Try
            System.Diagnostics.Process.Start("http://www.vendor-two.example/")
        Catch
            ' ignore
        End Try
    End Sub
End Class
