''' <summary>
''' Shows the hosts version text with a local timestamp appended, and lets the user close the form,
''' restart the application, or open the hosts file in FormEditFile as a modal dialog.
''' </summary>
Public Class FormNetUpdateVer
    Private Sub FormNetUpdateVer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' LoadFile replaces the box's content and throws if the file is missing, so the form
        ' cannot finish loading without it.
        RichTextBox1.LoadFile(Application.StartupPath & "\appdata\hosts-ver.txt", RichTextBoxStreamType.PlainText)
        ' The stamp is the clock when the form opens, not the file's modification time, written as
        ' day.month.year and 24-hour time.
        RichTextBox1.Text = RichTextBox1.Text & vbCrLf & vbCrLf & "Youtube & Google Servisleri " & My.Computer.Clock.LocalTime.ToString("dd.MM.yyyy") &
            " tarihi ve " & My.Computer.Clock.LocalTime.ToString("HH\:mm\:ss") & " saatinde güncellenmiştir."
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        MsgBox("Uygulama yeniden başlatılıyor ...", MsgBoxStyle.Information, "İşlemi iptal ettiniz")
        ' Restart ends this instance and starts a new one, so the message box has to come first.
        Application.Restart()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Filling the default FormEditFile instance before ShowDialog makes the editor open
        ' already holding the hosts text.
        FormEditFile.RichTextBox1.LoadFile(Application.StartupPath & "\appdata\hosts", RichTextBoxStreamType.PlainText)
        FormEditFile.ShowDialog()
    End Sub
End Class
