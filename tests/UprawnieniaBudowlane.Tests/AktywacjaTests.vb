''' <summary>
''' Drives the activation window first against a local server that refuses every key, then with
''' nothing listening, checking the reply shown each time and that the progress dialog has closed.
''' </summary>
Public Class AktywacjaTests

    <Fact>
    Public Sub Odmowa_serwera_i_blad_polaczenia()
        Dim okno As Form1 = Start()
        okno.AKTYWACJAToolStripMenuItem.PerformClick()
        Dim a = Okna.Aktywacja
        a.TextBox1.Text = "ABCD-1234"
        Dim serwer = LicenceServer.LicenceServer.Start(Global.Uprawnienia_Budowlane.My.MySettings.Default.AdresAktywacji)
        Try
            a.Button1.PerformClick()
        Finally
            serwer.Close()
        End Try
        Assert.Equal(LicenceServer.LicenceServer.Odmowa, a.Label2.Text)
        Assert.False(Application.OpenForms.OfType(Of Progress_aktyw)().Any(Function(f) f.Visible))

        ' The listener is closed by now, so nothing answers at the address and Button1_Click shows
        ' the caught exception's message.
        a.Button1.PerformClick()
        Assert.StartsWith("Błąd połączenia: ", a.Label2.Text)
        Assert.False(Application.OpenForms.OfType(Of Progress_aktyw)().Any(Function(f) f.Visible))
    End Sub

End Class
