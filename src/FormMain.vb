Public Class FormMain
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim appdata As String = Application.StartupPath & "\appdata\"
        Try
            My.Computer.FileSystem.CreateDirectory(appdata)
            My.Computer.Network.DownloadFile(My.Settings.UpdateUrl & "hosts-ver.txt", appdata & "hosts-ver.txt", "", "", False, 10000, True)
            My.Computer.Network.DownloadFile(My.Settings.UpdateUrl & "hosts", appdata & "hosts", "", "", False, 10000, True)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Güncelleme indirilemedi")
            Exit Sub
        End Try
        ' A fresh dialog each run: Mono keeps an earlier show's DialogResult on the same instance.
        Using dialog As New FormNetUpdateVer
            ' DUR restarts the program; this instance must end so the new one gets a main window.
            If dialog.ShowDialog() <> DialogResult.OK Then End
        End Using
        My.Computer.FileSystem.CopyFile(appdata & "hosts", My.Settings.HostsFile, True)
        MsgBox("Hosts dosyası güncellendi.", MsgBoxStyle.Information, "Güncelleme tamamlandı")
    End Sub
End Class
