''' <summary>
''' Checks the splash window: the license state without a serial file or with a wrong serial, the
''' language flags, and the addresses its Buy and Email buttons leave in UrlMailto.
''' </summary>
Public Class SplashTests
    Private ReadOnly dossier As String = My.Application.Info.DirectoryPath

    <Fact>
    Sub La_licence_reste_en_vigueur_sans_serial_et_avec_un_serial_faux()
        ' With no serial.prm the program opens unlicensed: eval is 0, and Open and Save are
        ' disabled.
        IO.File.Delete(IO.Path.Combine(dossier, "serial.prm"))
        Dim m = Ouvre()
        Try
            Assert.Equal(0, eval)
            Assert.False(m.ouvre.Enabled)
            Assert.False(m.sauve.Enabled)

            Dim s As New splash
            s.Show()
            s.uss.Text = "zZyYxXwWvVuU"
            ' A wrong serial leaves eval at 0 and empties the entry box.
            s.Commande2.PerformClick()
            Assert.Equal(0, eval)
            Assert.Equal("", s.uss.Text)
            s.Close()
        Finally
            m.Close()
            IO.File.Delete(IO.Path.Combine(dossier, "serial.prm"))
        End Try
    End Sub

    <Fact>
    Sub Les_drapeaux_traduisent_le_splash_ecrivent_langue_prm_et_la_fenetre_suit()
        Dim m = Ouvre(Sub(f)
                          Dim s = CType(f, splash)
                          ' The flags are clicked while the splash is up; each one rewrites
                          ' langue.prm with its index and retranslates the splash at once.
                          Declenche(s.ln_0, "OnClick")
                          Assert.Equal("Acheter", s.Button2.Text)
                          Assert.Equal("0", Trim(IO.File.ReadAllText(IO.Path.Combine(dossier, "langue.prm"))))
                          Declenche(s.ln_2, "OnClick")
                          Assert.Equal("Comprar", s.Button2.Text)
                      End Sub)
        Try
            ' The main window follows the last flag, index 2, and trad_me retranslates it for
            ' whatever langue holds.
            Assert.Equal("2", Trim(IO.File.ReadAllText(IO.Path.Combine(dossier, "langue.prm"))))
            Assert.Equal("Camada", m.Label1.Text)
            Assert.Equal("Limpar", m.GroupBox1.Text)
            langue = 1
            m.trad_me()
            Assert.Equal("Layer", m.Label1.Text)
        Finally
            m.Close()
        End Try
    End Sub

    <Fact>
    Sub Acheter_et_Email_donnent_l_adresse_PayPal_de_la_langue_et_le_mailto_du_disque()
        Dim s As New splash
        s.Show()
        Try
            Declenche(s.ln_2, "OnClick")
            s.Button2.PerformClick()
            ' Button2 leaves paypal_br, as read by init_lib, in UrlMailto.
            Assert.Equal(paypal_br, UrlMailto)
            Assert.StartsWith("https://www.vendor.example/", UrlMailto)
            s.e_dd.SelectedIndex = 0
            ' The first drive's id shows as eight hex digits, and Button3 appends it to the mailto
            ' body.
            Assert.Matches("^[0-9A-F]{8}$", s.ulg.Text)
            s.Button3.PerformClick()
            Assert.Equal("mailto:admin@vendor.example?subject=Matrix16 - Demande d'Enregistrement Licence&body=Disque Id:" & s.ulg.Text, UrlMailto)
        Finally
            s.Close()
        End Try
    End Sub
End Class
