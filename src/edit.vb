''' <summary>
''' Edits the text kept in the RichTextBoxContent setting: it loads when the form opens, and Button1
''' saves it and closes the form.
''' </summary>
Public Class edit

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        My.Settings.RichTextBoxContent = RichTextBox1.Text
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBox1.Text = My.Settings.RichTextBoxContent
    End Sub
End Class
