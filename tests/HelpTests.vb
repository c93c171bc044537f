''' <summary>
''' Tests the Help dialog: showing it must fill four read-only text boxes with their resource
''' strings and replace the default icon, and clicking OK, the accept button, must hide it.
''' </summary>
Public Class HelpTests

    ''' <summary>
    ''' Searches nested controls too. Single throws unless exactly one control has the name, so a
    ''' renamed or duplicated control fails here.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    <Fact>
    Public Sub OpeningFillsEachTabFromTheResourcesAndSetsTheIcon()
        Dim resources As New ComponentResourceManager(GetType(Help))
        Using form As New Help()
            form.Show()
            For Each name In {"TextBoxAbout", "TextBoxReleaseNotes", "TextBoxKnownIssues", "TextBoxHowItWorks"}
                Dim box = Find(Of TextBox)(form, name)
                Assert.NotEmpty(box.Text)
                Assert.Equal(resources.GetString(name & ".Text"), box.Text)
                Assert.True(box.ReadOnly)
            Next
            ' A new Form carries the default icon.
            Assert.NotSame(New Form().Icon, form.Icon)
        End Using
    End Sub

    <Fact>
    Public Sub OkTheAcceptButtonClosesTheDialog()
        Using form As New Help()
            Dim ok = Find(Of Button)(form, "OK_Button")
            Assert.Same(ok, form.AcceptButton)
            form.Show()
            ok.PerformClick()
            Assert.False(form.Visible)
        End Using
    End Sub
End Class
