''' <summary>
''' Checks saving and opening a pattern file, cancelling Open, quitting, and the info button.
''' </summary>
Public Class FichierTests
    Private ReadOnly nom As String = IO.Path.Combine(IO.Path.GetTempPath(), "zalnovo-tests.m16")

    ''' <summary>
    ''' Spreads notes over block 1 layers 1 and 2 and block 2 layer 1, since c01 after b02 picks
    ''' block 2's first layer. Reloading in a new window must restore all of it, and layer (2,2),
    ''' never touched, must keep its default loop of 16.
    ''' </summary>
    <Fact>
    Sub Un_motif_enregistre_puis_ouvert_dans_une_fenetre_neuve_revient_entier()
        Dim m = Ouvre()
        Try
            m.tempo.Value = 20
            m.a0101.PerformClick()
            m.boucle.Value = 8
            m.pedale.Checked = True
            m.c02.PerformClick()
            m.a0516.PerformClick()
            m.mode.SelectedIndex = 1
            m.b02.PerformClick()
            m.c01.PerformClick()
            m.a1003.PerformClick()
            m.vibrato.Value = 90
            m.sauve_fichier(nom)
            Assert.Equal(nom, m.fichier.Text)
        Finally
            m.Close()
        End Try

        m = Ouvre()
        Try
            m.ouvre_fichier(nom)
            Assert.Equal(20, m.tempo.Value)
            ' Tempo 20 gives a 200 ms timer, ten times the tempo.
            Assert.Equal(200, m.Timer1.Interval)
            Assert.Equal(1, MIDI.boutons(1, 1, 1, 1))
            Assert.Equal(1, MIDI.boutons(1, 2, 5, 16))
            Assert.Equal(1, MIDI.boutons(2, 1, 10, 3))
            Assert.Equal(8, MIDI.couches(1, 1).boucle)
            Assert.Equal(1, MIDI.couches(1, 1).pedale)
            Assert.Equal(1, MIDI.couches(1, 2).mode)
            Assert.Equal(90, MIDI.couches(2, 1).vibrato)
            Assert.Equal(16, MIDI.couches(2, 2).boucle)
            ' The window shows block 1, layer 1: its cell, its settings, the buttons of what holds notes.
            Assert.Equal(Color.SteelBlue, m.a0101.BackColor)
            Assert.Equal(8, m.boucle.Value)
            Assert.True(m.pedale.Checked)
            Assert.Equal(Color.SteelBlue, m.c02.BackColor)
            Assert.Equal(Color.SteelBlue, m.b02.BackColor)
            Assert.Equal(nom, m.fichier.Text)
        Finally
            m.Close()
            IO.File.Delete(nom)
        End Try
    End Sub

    <Fact>
    Sub Ouvrir_annule_ne_change_rien()
        Dim m = Ouvre()
        Try
            m.a0101.PerformClick()
            Dim vu As Boolean
            ' Calling the private handler through reflection runs it whether or not the button is
            ' enabled; the open dialog is answered with Cancel, and vu shows that it appeared.
            AvecModale(Sub() GetType(Matrix).GetMethod("ouvre_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(m, {m.ouvre, EventArgs.Empty}),
                       Sub(f) vu = True)
            Assert.True(vu)
            Assert.Equal(1, MIDI.boutons(1, 1, 1, 1))
            Assert.Equal("", m.fichier.Text)
        Finally
            m.Close()
        End Try
    End Sub

    <Fact>
    Sub Quitter_ferme_la_fenetre_et_le_MIDI()
        Dim m = Ouvre()
        Journal()
        ' Quitting closes device -1, the one open since start, and hides the window, so no Finally
        ' is needed.
        m.fin.PerformClick()
        Assert.Equal({"close -1"}, Journal())
        Assert.False(m.Visible)
    End Sub

    <Fact>
    Sub Le_bouton_info_montre_le_splash_puis_regle_Ouvrir_et_Enregistrer()
        Dim m = Ouvre()
        Try
            Dim vu As Boolean
            ' Button1 shows the splash modally; after it closes, Open and Save must be disabled.
            AvecModale(AddressOf m.Button1.PerformClick, Sub(f) vu = TypeOf f Is splash)
            Assert.True(vu)
            Assert.False(m.ouvre.Enabled)
            Assert.False(m.sauve.Enabled)
        Finally
            m.Close()
        End Try
    End Sub
End Class
