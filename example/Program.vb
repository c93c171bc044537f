Module Program
    ' Opens the Help dialog as the calling program would.
    Sub Main()
        Using help As New RemoteControl.Help()
            help.ShowDialog()
        End Using
    End Sub
End Module
