''' <summary>
''' Tests the edit form: each test first resets the stored RichTextBoxContent setting to its default
''' and saves it, then shows a new form. One test checks the text box loads the stored text; the
''' other checks that Button1 saves edited text and disposes the form.
''' </summary>
Public Class EditTests

    Private Shared Function ShownEdit() As edit
        ' Mono's Reset keeps what user.config holds, so store the default value instead.
        My.Settings.RichTextBoxContent = CStr(My.Settings.Properties("RichTextBoxContent").DefaultValue)
        My.Settings.Save()
        Dim form As New edit()
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub ShowsTheStoredConfiguration()
        Using form = ShownEdit()
            Assert.StartsWith("new configuration as configuration", form.RichTextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ApplyAndExitSavesTheTextAndCloses()
        Dim form = ShownEdit()
        form.RichTextBox1.Text = "edited configuration"
        form.Button1.PerformClick()
        Assert.True(form.IsDisposed)
        ' Reload replaces the in-memory settings with the saved ones, so the next assertion checks
        ' the persisted value.
        My.Settings.Reload()
        Assert.Equal("edited configuration", My.Settings.RichTextBoxContent)
    End Sub
End Class
