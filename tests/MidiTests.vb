''' <summary>
''' Clicking an empty cell sets program, volume, modulation and sustain on channel 0, then plays the
''' row's note at velocity 0x3F. A Timer2 tick releases it, and a second click clears the cell
''' without sending any message.
''' </summary>
Public Class MidiTests
    <Fact>
    Sub Un_clic_sonne_sa_note_que_Timer2_relache_et_un_second_clic_efface_sans_son()
        Dim m = Ouvre()
        Try
            Journal()
            m.a0101.PerformClick()
            Assert.Equal({"msg C0 00", "msg B0 07 3F", "msg B0 01 00", "msg B0 40 00", "msg 90 3B 3F"}, Journal())
            Assert.Equal(Color.SteelBlue, m.a0101.BackColor)
            Declenche(m.Timer2, "OnTick")
            Assert.Equal({"msg 80 3B 00"}, Journal())
            m.a0101.PerformClick()
            Assert.Empty(Journal())
            Assert.Equal(Color.Snow, m.a0101.BackColor)
            Assert.Equal(0, MIDI.boutons(1, 1, 1, 1))
        Finally
            m.Close()
        End Try
    End Sub
End Class
