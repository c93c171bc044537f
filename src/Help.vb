''' <summary>
''' Closes this window whenever OK_Button raises its Click event, through the Handles clause.
''' </summary>
Public Class Help

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub
End Class
