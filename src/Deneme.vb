Public Class Deneme

    Private Sub Deneme_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The greeting is modal, so the update check below starts only after the user presses OK.
        MessageBox.Show("Uygulamamıza Hoşgeldiniz Deneme Sürümü 0.1", "Twitch Obvavan", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        'guncel versiyon kontrol
        On Error Resume Next
        ' The check URL comes from the VersionUrl key in the app config, and the whole response
        ' body is read as plain text.
        Dim onlineWebRequest As Net.HttpWebRequest = Net.WebRequest.Create(System.Configuration.ConfigurationManager.AppSettings("VersionUrl"))
        Dim response As Net.HttpWebResponse = onlineWebRequest.GetResponse()
        Dim reader As New IO.StreamReader(response.GetResponseStream)
        Dim version As String = reader.ReadToEnd
        reader.Close()
        response.Close()

        ' ProductVersion comes from the assembly's version attributes, not from the label text set
        ' in Versions_Click.
        Dim getversion As String = Application.ProductVersion 'Versiyonu denetleyecek.

        If version.Contains(getversion) Then 'eğer kullandığı program güncel ise bu işlemi yapar.
            'güncel

        Else 'eğer program eski versiyonda ise bu işlemler uygulanır.
            ' The download link opens through the system shell.
            Process.Start("https://downloads.example/fps-boost/update.exe") 'güncelleme verilmesi halinde indirilecek olan dosya tekrar alınır.
            Me.Visible = False 'dosyayı gizler program ile işinz yoksa
            MessageBox.Show("new version released please update", "update came", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            ' This runs only after the message box is dismissed, and it closes every open form.
            Application.Exit()

        End If
    End Sub

    Private Sub Youtube_Click(sender As Object, e As EventArgs) Handles Youtube.Click
        MessageBox.Show("Youtube Kanalım :)", "Youtube")
        ' The URL opens in the default browser after the message is closed.
        System.Diagnostics.Process.Start("https://www.youtube.com/channel/UCexamplechannel000000000")

    End Sub

    Private Sub Twitch_Click(sender As Object, e As EventArgs) Handles Twitch.Click
        MessageBox.Show("Twitch Kanalım :)", "Twitch")
        System.Diagnostics.Process.Start("https://www.twitch.tv/obvavan")

    End Sub

    Private Sub Versions_Click(sender As Object, e As EventArgs) Handles Versions.Click
        ' These are fixed strings and are not compared against the fetched version.
        Versiyon.Text = "0.1"
        GVersiyon.Text = "Güncel Versiyon"

    End Sub

    Private Sub Bilgi_Click(sender As Object, e As EventArgs) Handles Bilgi.Click
        MessageBox.Show("Daha Yeniyim Daha Çok Geliştirmeler Yapıcağım", "Bilgi", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub
End Class
