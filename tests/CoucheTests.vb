''' <summary>
''' Checks layer editing in the main window: settings stored in MIDI.couches, switching layers,
''' transposing, random fill, the three clear buttons and the output port. Each test opens a fresh
''' window, drives it through its controls, reads the shared MIDI arrays directly and closes the
''' window in Finally.
''' </summary>
Public Class CoucheTests
    ''' <summary>
    ''' Lists a layer's filled cells as "row,column" with rows outer, so cells (16,1) and (15,2)
    ''' read "15,2 16,1"; an empty layer gives "".
    ''' </summary>
    Private Shared Function Notes(ByVal bloc As Integer, ByVal couche As Integer) As String
        Dim liste As New List(Of String)
        For k = 1 To 16
            For l = 1 To 16
                If MIDI.boutons(bloc, couche, k, l) <> 0 Then liste.Add(k & "," & l)
            Next l
        Next k
        Return String.Join(" ", liste)
    End Function

    <Fact>
    Sub Mode_sustain_et_vibrato_sont_gardes_dans_la_couche()
        Dim m = Ouvre()
        Try
            m.mode.SelectedIndex = 2
            m.pedale.Checked = True
            m.vibrato.Value = 40
            Assert.Equal(2, MIDI.couches(1, 1).mode)
            Assert.Equal(1, MIDI.couches(1, 1).pedale)
            Assert.Equal(40, MIDI.couches(1, 1).vibrato)
        Finally
            m.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Showing layer 2 must leave its defaults (instrument 0, loop 16, pedal 0) although the
    ''' controls are refilled while it is shown, and layer 1 must get its own values back
    ''' afterwards.
    ''' </summary>
    <Fact>
    Sub Montrer_une_couche_n_ecrit_rien_dedans()
        Dim m = Ouvre()
        Try
            m.instrument.SelectedIndex = 40
            m.boucle.Value = 8
            m.pedale.Checked = True
            m.c02.PerformClick()
            Assert.Equal(0, MIDI.couches(1, 2).instrument)
            Assert.Equal(16, MIDI.couches(1, 2).boucle)
            Assert.Equal(0, MIDI.couches(1, 2).pedale)
            Assert.Equal("Acoustic Grand Piano", m.instrument.Text)
            Assert.Equal(16, m.boucle.Value)
            m.c01.PerformClick()
            Assert.Equal("Violin", m.instrument.Text)
            Assert.Equal(8, MIDI.couches(1, 1).boucle)
            Assert.Equal(8, m.boucle.Value)
            Assert.True(m.pedale.Checked)
        Finally
            m.Close()
        End Try
    End Sub

    <Fact>
    Sub Transposer_monte_et_descend_d_une_rangee_avec_retour_au_bord_oppose()
        Dim m = Ouvre()
        Try
            m.a0101.PerformClick()
            m.a1602.PerformClick()
            ' Up lowers each row index by one and row 1 wraps to 16: (1,1) becomes (16,1) and
            ' (16,2) becomes (15,2). Two steps down then give (1,2) and (2,1).
            m.transup.PerformClick()
            Assert.Equal("15,2 16,1", Notes(1, 1))
            Assert.Equal(Color.SteelBlue, m.a1601.BackColor)
            Assert.Equal(Color.Snow, m.a0101.BackColor)
            m.transdown.PerformClick()
            m.transdown.PerformClick()
            Assert.Equal("1,2 2,1", Notes(1, 1))
        Finally
            m.Close()
        End Try
    End Sub

    <Fact>
    Sub Remplir_au_hasard_met_une_note_par_colonne_dans_la_boucle()
        Dim m = Ouvre()
        Try
            ' This note at column 12 must vanish: filling replaces the whole layer, with one note
            ' in each column of the loop of 8 and none after it.
            m.a0312.PerformClick()
            m.boucle.Value = 8
            m.alea.PerformClick()
            For l = 1 To 16
                Dim n = 0
                For k = 1 To 16
                    n += MIDI.boutons(1, 1, k, l)
                Next k
                Assert.Equal(If(l <= 8, 1, 0), n)
            Next l
            Assert.Equal("1", m.c01.Tag)
            Assert.Equal("1", m.b01.Tag)
            Assert.Equal(1, MIDI.couches(1, 1).in_use)
        Finally
            m.Close()
        End Try
    End Sub

    <Fact>
    Sub Chaque_effacement_efface_ce_qu_il_nomme_et_rien_de_plus()
        Dim m = Ouvre()
        Try
            m.boucle.Value = 8
            MIDI.boutons(1, 1, 1, 1) = 1
            MIDI.boutons(1, 2, 2, 2) = 1
            MIDI.boutons(2, 1, 3, 3) = 1
            MIDI.jmax = 2
            ' reset_c clears only the current layer, so layer 2 still holds notes and keeps Tag
            ' "1". reset_b then clears block 1 only, reset_a every block, and none of them resets
            ' the loop length.
            m.reset_c.PerformClick()
            Assert.Equal("", Notes(1, 1))
            Assert.Equal("2,2", Notes(1, 2))
            Assert.Equal(0, MIDI.jmax)
            Assert.Equal("1", m.c02.Tag)
            m.reset_b.PerformClick()
            Assert.Equal("", Notes(1, 2))
            Assert.Equal("3,3", Notes(2, 1))
            Assert.Equal("1", m.b02.Tag)
            m.reset_a.PerformClick()
            Assert.Equal("", Notes(2, 1))
            Assert.Equal("", m.b02.Tag)
            Assert.Equal(8, MIDI.couches(1, 1).boucle)
        Finally
            m.Close()
        End Try
    End Sub

    <Fact>
    Sub Choisir_un_port_ouvre_son_peripherique()
        Dim m = Ouvre()
        Try
            Journal()
            ' The device opened is SelectedIndex minus one, and the one in use is closed first:
            ' index 2 opens 1, and index 0 opens -1.
            m.device.SelectedIndex = 2
            Assert.Equal({"close -1", "open 1"}, Journal())
            m.device.SelectedIndex = 0
            Assert.Equal({"close 1", "open -1"}, Journal())
        Finally
            m.Close()
        End Try
    End Sub
End Class
