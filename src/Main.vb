Module Main
    Public Sub Main()
        Application.EnableVisualStyles()
        Application.Run(New LoginForm1())
    End Sub

    Public Sub ExitAPP()
        End
    End Sub
End Module
