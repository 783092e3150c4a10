''' <summary>
''' Checks playback driven by Timer1 ticks: the notes sent on each step, the play modes, two layers
''' on their own channels, and the move from block to block.
''' </summary>
Public Class LectureTests
    ' Ticks Timer1 n times and gives, for each tick, the notes switched on ("90 3B 64" as "0:3B:64").
    Private Shared Function Joue(ByVal m As Matrix, ByVal n As Integer) As String()
        Dim pas As New List(Of String)
        For t = 1 To n
            Declenche(m.Timer1, "OnTick")
            ' Keeps only note-on lines and cuts channel, note and velocity out of them: "msg 91 3A
            ' 3F" gives "1:3A:3F".
            pas.Add(String.Join(" ", Journal().Where(Function(l) l.StartsWith("msg 9")).Select(Function(l) l.Substring(5, 1) & ":" & l.Substring(7, 2) & ":" & l.Substring(10, 2))))
        Next t
        Return pas.ToArray()
    End Function

    ' Fills layer 1 of block 1 with a diagonal, row l in column l, so that note 60 - l tells column l.
    Private Shared Function Colonnes(ByVal m As Matrix, ByVal n As Integer) As String
        For l = 1 To 16
            MIDI.boutons(1, 1, l, l) = 1
        Next l
        m.jouer.PerformClick()
        Journal()
        ' Row k plays note 60 - k (row 1 sends 3B, which is 59), so on the diagonal a note gives
        ' its column: 3A is 58, column 2. A silent tick shows "-".
        Return String.Join(" ", Joue(m, n).Select(Function(p) If(p = "", "-", CStr(60 - CInt("&H" & p.Substring(2, 2))))))
    End Function

    <Fact>
    Sub Jouer_sonne_les_notes_aux_pas_avec_instrument_et_force_puis_Arreter_relache_et_eteint()
        Dim m = Ouvre()
        Try
            m.tempo.Value = 25
            m.instrument.SelectedIndex = 40
            m.longnote.Value = 100
            m.a0101.PerformClick()
            m.a0303.PerformClick()
            m.jouer.PerformClick()
            Assert.Equal(250, m.Timer1.Interval)
            Journal()
            ' While jeu_encours is set, a tick sends nothing.
            MIDI.jeu_encours = True
            Declenche(m.Timer1, "OnTick")
            Assert.Empty(Journal())
            MIDI.jeu_encours = False
            Declenche(m.Timer1, "OnTick")
            ' The first step releases the layer's two notes and sets program 0x28 (instrument 40),
            ' volume, modulation and sustain. It then plays 3B at velocity 0x64, the longnote
            ' value 100.
            Assert.Equal({"msg 80 3B 00", "msg 80 39 00", "msg C0 28", "msg B0 07 3F", "msg B0 01 00", "msg B0 40 00", "msg 90 3B 64"}, Journal())
            Assert.Equal({"", "0:39:64"}, Joue(m, 2))
            ' The column and block indicators turn red at the step played; Arreter releases the
            ' sounding note and returns them to Snow.
            Assert.Equal(Color.Red, m.la03.BackColor)
            Assert.Equal(Color.Snow, m.la01.BackColor)
            Assert.Equal(Color.Red, m.lb01.BackColor)
            m.arret.PerformClick()
            Assert.Equal({"msg 80 39 00"}, Journal())
            Assert.Equal(Color.Snow, m.la03.BackColor)
            Assert.Equal(Color.Snow, m.lb01.BackColor)
        Finally
            m.arret.PerformClick()
            m.Close()
        End Try
    End Sub

    ''' <summary>
    ''' With a loop of 4, mode 0 repeats columns 1 to 4, mode 1 goes back and forth without
    ''' repeating the ends, and mode 3 plays nothing.
    ''' </summary>
    <Theory>
    <InlineData(0, 4, "1 2 3 4 1 2 3 4 1 2")>
    <InlineData(1, 4, "1 2 3 4 3 2 1 2 3 4")>
    <InlineData(3, 4, "- - - - - - - - - -")>
    Sub Chaque_mode_joue_ses_colonnes_dans_la_boucle(ByVal mode As Integer, ByVal boucle As Integer, ByVal attendu As String)
        Dim m = Ouvre()
        Try
            m.mode.SelectedIndex = mode
            m.boucle.Value = boucle
            Assert.Equal(attendu, Colonnes(m, 10))
        Finally
            m.arret.PerformClick()
            m.Close()
        End Try
    End Sub

    <Fact>
    Sub Le_mode_aleatoire_joue_la_colonne_tiree_ramenee_dans_la_boucle()
        Dim m = Ouvre()
        Try
            m.mode.SelectedIndex = 2
            m.boucle.Value = 5
            Colonnes(m, 0)
            For t = 1 To 20
                Dim col = 60 - CInt("&H" & Joue(m, 1)(0).Substring(2, 2))
                ' The drawn value is folded into the loop: jeu_rand 12 gives (12 - 1) Mod 5 + 1 =
                ' 2.
                Assert.Equal((MIDI.jeu_rand - 1) Mod 5 + 1, col)
            Next t
        Finally
            m.arret.PerformClick()
            m.Close()
        End Try
    End Sub

    <Fact>
    Sub Deux_couches_jouent_chacune_sur_son_canal()
        Dim m = Ouvre()
        Try
            m.a0101.PerformClick()
            m.c02.PerformClick()
            m.a0201.PerformClick()
            m.jouer.PerformClick()
            Journal()
            ' Layer 1 plays on channel 0 and layer 2 on channel 1, both in the same tick.
            Assert.Equal({"0:3B:3F 1:3A:3F"}, Joue(m, 1))
        Finally
            m.arret.PerformClick()
            m.Close()
        End Try
    End Sub

    <Fact>
    Sub Le_morceau_passe_du_bloc_1_au_bloc_2_puis_revient_au_bloc_1()
        Dim m = Ouvre()
        Try
            m.a0101.PerformClick()
            m.b02.PerformClick()
            m.a0201.PerformClick()
            m.jouer.PerformClick()
            Journal()
            ' Each block plays 16 steps: step 0 is block 1, step 16 is block 2, and step 32 is
            ' block 1 again, whose indicators are red at the end.
            Dim pas = Joue(m, 33)
            Assert.Equal("0:3B:3F", pas(0))
            Assert.Equal("0:3A:3F", pas(16))
            Assert.Equal("0:3B:3F", pas(32))
            Assert.Equal(Color.Red, m.lb01.BackColor)
            Assert.Equal(Color.Snow, m.lb02.BackColor)
            Assert.Equal(Color.Red, m.la01.BackColor)
        Finally
            m.arret.PerformClick()
            m.Close()
        End Try
    End Sub
End Class
