''' <summary>
''' Saves the text box as plain text to the appdata hosts file, then closes.
''' </summary>
Public Class FormEditFile
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        RichTextBox1.SaveFile(Application.StartupPath & "\appdata\hosts", RichTextBoxStreamType.PlainText)
        Me.Close()
    End Sub
End Class
