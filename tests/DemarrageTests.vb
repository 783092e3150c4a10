''' <summary>
''' Checks the window's state after loading: 128 instruments with the first chosen, the output ports
''' listed with the mapper first, and block 1 and layer 1 marked red as current.
''' </summary>
Public Class DemarrageTests
    <Fact>
    Sub Le_chargement_liste_instruments_ports_et_choisit_bloc_et_couche_1()
        Dim m = Ouvre()
        Try
            Assert.Equal(128, m.instrument.Items.Count)
            Assert.Equal("Acoustic Grand Piano", m.instrument.Text)
            ' Trailing NUL characters are trimmed from the port names before comparing.
            Dim ports = m.device.Items.Cast(Of String)().Select(Function(p) p.TrimEnd(Chr(0))).ToArray()
            Assert.Equal({"MIDI Mapper", "Stand-in MIDI Out 1", "Stand-in MIDI Out 2"}, ports)
            Assert.Equal(Color.Red, m.b01.BackColor)
            Assert.Equal(Color.Red, m.c01.BackColor)
            Assert.Equal(Color.Snow, m.b02.BackColor)
        Finally
            m.Close()
        End Try
    End Sub
End Class
