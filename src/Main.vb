Module Main
    Public Sub Main()
        Application.EnableVisualStyles()
        Application.Run(New LoginForm1())
    End Sub

    Public Sub ExitAPP()
        ' Mono runs a shown tray icon's finalizer at the end, where it hangs; take the icon down first.
        For Each F As Form1 In Application.OpenForms.OfType(Of Form1)().ToArray()
            F.NotifyIcon1.Visible = False
        Next
        End
    End Sub
End Module
