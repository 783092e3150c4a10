' Runs a 16-step MIDI sequencer whose song has up to 16 blocks of 16 layers. Each layer is a 16 by
' 16 grid of cells in MIDI.boutons, with its sound settings in MIDI.couches. Clicks on the grid,
' block and layer buttons edit the selection held in MIDI.cur_bloc and MIDI.cur_couche; init_aff,
' init_b and init_c then repaint the controls and their tags from the cells, and aff_couche and
' init_couche copy settings between the current layer and the setting controls. Timer1 plays one
' step per tick: it releases the previous step's notes through StopMIDINote, then for each set
' cell of each layer's column it calls set_midi and PlayMIDINote, which queues the matching
' note-off. Any edit sets MIDI.jmax to 0 so that the next tick measures the song length again, and
' sauve_fichier and ouvre_fichier write and read every block and layer in one fixed order.
Partial Public Class Matrix
    Inherits System.Windows.Forms.Form

    Private Sub jouer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jouer.Click
        ' On Error Resume Next, used in every handler here, makes a failing statement fall through
        ' to the next one, so an error never stops the handler.
        On Error Resume Next
        ' jeu counts the steps played since play was pressed, so resetting it restarts the song at
        ' step 1 of block 1.
        MIDI.jeu = 0
        MIDI.jeu_rand = 0
        Randomize()
        ' Each tempo unit adds 10 ms per step, so a tempo of 25 gives a step every 250 ms.
        Timer1.Interval = 10 * tempo.Value
        ' Timer2 releases notes only while playback is stopped; during playback Timer1 does that
        ' at the start of each tick.
        Timer2.Enabled = False
        Timer1.Enabled = True
        jouer.Enabled = False
        arret.Enabled = True

    End Sub

    Private Sub arret_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles arret.Click
        On Error Resume Next
        ' Releases the last step's notes before Timer2 takes over releasing the notes that grid
        ' clicks sound.
        StopMIDINote()
        Timer2.Enabled = True
        Timer1.Enabled = False

        ' Clears the step and block lights that Timer1_Tick left lit.
        For i = 1 To 16
            Controls("la" & Format(i, "00")).BackColor = Color.Snow
            Controls("lb" & Format(i, "00")).BackColor = Color.Snow
        Next i
        jouer.Enabled = True
        arret.Enabled = False

    End Sub

    ''' <summary>
    ''' Plays one step. Blocks 1 to jmax play in turn as a song, 16 steps each; each layer of the
    ''' playing block plays the column that its mode gives within its loop.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        On Error Resume Next
        ' A tick that arrives while jeu_encours is still set is dropped, not replayed later.
        If MIDI.jeu_encours Then Exit Sub
        MIDI.jeu_encours = True
        ' Each note lasts one step, because every tick first sends the note-offs that the previous
        ' tick's PlayMIDINote calls queued.
        StopMIDINote()

        ' jmax is set back to 0 by an edit: the last block that holds notes is looked for again.
        If MIDI.jmax = 0 Then
            ' With no notes anywhere, jmax stays 1, so the song is block 1 alone and the Mod below
            ' never divides by zero.
            MIDI.jmax = 1
            For i = 1 To 16
                For j = 1 To 16
                    For k = 1 To 16
                        For l = 1 To 16
                            ' Keeps the highest block index that has any cell set; empty blocks
                            ' before it still play, as silence.
                            If MIDI.boutons(i, j, k, l) <> 0 Then MIDI.jmax = i
                        Next l
                    Next k
                Next j
            Next i
        End If

        Dim bloc, pas, col, boucle_c As Integer
        ' Example with jmax 3: jeu 40 gives 40 \ 16 = 2, 2 Mod 3 = 2, so block 3 plays; jeu 48
        ' gives 3 Mod 3 = 0, so block 1 plays again.
        bloc = (MIDI.jeu \ 16) Mod MIDI.jmax + 1
        ' The step within the block, from 0.
        pas = MIDI.jeu Mod 16
        ' Drawn once per tick, so every Random layer of the block uses the same draw, reduced to
        ' its own loop.
        MIDI.jeu_rand = Int(Rnd() * 16) + 1
        For j = 1 To 16
            boucle_c = MIDI.couches(bloc, j).boucle
            ' Mode 3 (Push) plays nothing.
            col = 0
            Select Case MIDI.couches(bloc, j).mode
                Case 0
                    ' Standard mode with a loop of 4 turns steps 0 to 15 into columns 1, 2, 3, 4,
                    ' 1, 2 and so on.
                    col = pas Mod boucle_c + 1
                Case 1
                    ' 1 up to the end of the loop, then back down to 2.
                    col = pas Mod Math.Max(1, 2 * (boucle_c - 1)) + 1
                    ' With a loop of 4 the period is 6, so steps 0 to 5 give 1 to 6, and the fold
                    ' turns 5 and 6 into 3 and 2: 1, 2, 3, 4, 3, 2. A loop of 1 has a period of 1
                    ' and always gives column 1.
                    If col > boucle_c Then col = 2 * boucle_c - col
                Case 2
                    ' Example: a draw of 11 with a loop of 4 gives (10 Mod 4) + 1 = column 3.
                    col = (MIDI.jeu_rand - 1) Mod boucle_c + 1
            End Select
            ' col stays 0 for Push and for any mode number outside 0 to 2, so such layers stay
            ' silent.
            If col > 0 Then
                For k = 1 To 16
                    If MIDI.boutons(bloc, j, k, col) <> 0 Then
                        ' The settings go out before every note so that canal is this layer's
                        ' channel when PlayMIDINote sends the note and queues its note-off.
                        set_midi(bloc, j)
                        ' Row 1 is the highest pitch: with octave 0, row 1 gives note 59 and row
                        ' 16 gives note 44, and each octave step adds 12. The layer's longnote
                        ' value is sent as the velocity.
                        PlayMIDINote((16 - k) + 44 + 12 * MIDI.couches(bloc, j).octave, MIDI.couches(bloc, j).longnote)
                    End If
                Next k
            End If
        Next j

        ' la lights the step, lb the block.
        For i = 1 To 16
            Controls("la" & Format(i, "00")).BackColor = If(i = pas + 1, Color.Red, Color.Snow)
            Controls("lb" & Format(i, "00")).BackColor = If(i = bloc, Color.Red, Color.Snow)
        Next i
        ' jeu only grows; the Mod in the block and step formulas wraps it back into range.
        MIDI.jeu = MIDI.jeu + 1
        MIDI.jeu_encours = False
    End Sub

    Private Sub Matrix_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        On Error Resume Next

        ' Called when the form closes, pairing with the debut_midi call made in Matrix_Load.
        MIDI.fin_midi()

    End Sub

    Private Sub Matrix_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' The splash dialog is modal, so eval and langue are read below only after it closes.
        splash.ShowDialog()

        If eval = 0 Then
            ouvre.Enabled = False
            sauve.Enabled = False
        Else
            ouvre.Enabled = True
            sauve.Enabled = True
        End If

        trad_me()
        ' Setting these controls raises their change handlers, which write into a layer through
        ' init_couche; the loop further down then sets every layer of every block.
        volume.Value = 63
        octave.Value = 0
        boucle.Value = 16
        longnote.Value = 63
        pedale.Checked = False
        vibrato.Value = 0

        ' Block 1, layer 1 is the starting selection, which is why b01 and c01 are painted red.
        MIDI.cur_bloc = 1
        MIDI.cur_couche = 1

        b01.BackColor = Color.Red
        c01.BackColor = Color.Red

        init_instr()
        instrument.Items.Clear()
        ' Names are read from slot 1 of the table until the first empty one, at most 500, so list
        ' index n shows table slot n + 1, the offset that set_midi adds back.
        For i = 1 To 500
            If MIDI.instru0(i) = "" Then
                GoTo fin_init
            Else
                instrument.Items.Add(MIDI.instru0(i))
            End If
        Next i

fin_init:
        instrument.Text = instrument.Items(0)

        MIDI.debut_midi()
        device.Items.Clear()
        Dim nDevCaps As MIDI.MIDIOUTCAPS
        device.Items.Add("MIDI Mapper")
        ' Device ids run from 0 and are listed after the mapper entry, which gives the shift by
        ' one in device_SelectedIndexChanged.
        MIDI.numDevices = MIDI.midiOutGetNumDevs()
        For i = 0 To MIDI.numDevices - 1
            MIDI.midiOutGetDevCaps(i, nDevCaps, Len(nDevCaps))
            ' ProductName is read as UTF-16 bytes, the layout of the wide-character capabilities
            ' structure.
            device.Items.Add(System.Text.Encoding.Unicode.GetString(nDevCaps.ProductName))
            ' Leaves the loop after device id 8, so the list holds at most nine devices besides
            ' the mapper.
            If i = 8 Then GoTo fin_init1
        Next i

fin_init1:
        MIDI.curDevice = -1
        device.Text = device.Items(0)


        mode.Items.Clear()
        mode.Items.Add("0 - Standard")
        mode.Items.Add("1 - Bounce")
        mode.Items.Add("2 - Random")
        mode.Items.Add("3 - Push")
        mode.Text = mode.Items(0)

        ' Clears the tick guard so the first Timer1 tick is not dropped.
        MIDI.jeu_encours = False



        For i = 1 To 16
            For j = 1 To 16

                Controls("a" & Format(i, "00") & Format(j, "00")).AllowDrop = True
                ' Cell controls are named "a" followed by the row and the column in two digits
                ' each, so a0316 is row 3, column 16; a_Click reads the position back from the
                ' name.
                AddHandler Controls("a" & Format(i, "00") & Format(j, "00")).Click, AddressOf a_Click


                ' Every layer starts from the control defaults set above: loop 16, longnote 63,
                ' octave 0, volume 63, mode 0.
                MIDI.couches(i, j).boucle = boucle.Value
                MIDI.couches(i, j).instrument = 0
                MIDI.couches(i, j).longnote = longnote.Value
                MIDI.couches(i, j).octave = octave.Value
                MIDI.couches(i, j).volume = volume.Value
                MIDI.couches(i, j).mode = 0
                MIDI.couches(i, j).pedale = 0
                MIDI.couches(i, j).vibrato = 0
                MIDI.couches(i, j).in_use = 0

                Controls("a" & Format(i, "00") & Format(j, "00")).BackColor = Color.Snow
                For k = 1 To 16
                    For l = 1 To 16
                        MIDI.boutons(i, j, k, l) = 0
                    Next l
                Next k
                ' Tag "" marks an empty cell, block or layer and "1" marks one holding notes; the
                ' click handlers repaint from these tags.
                Controls("a" & Format(i, "00") & Format(j, "00")).Tag = ""
            Next j

            ' Block buttons are named "b" and layer buttons "c", each followed by two digits, and
            ' the click handlers read the number back from the name.
            AddHandler Controls("b" & Format(i, "00")).Click, AddressOf b_Click
            AddHandler Controls("c" & Format(i, "00")).Click, AddressOf c_Click
            Controls("b" & Format(i, "00")).Tag = ""
            Controls("c" & Format(i, "00")).Tag = ""
            Controls("b" & Format(i, "00")).BackColor = Color.Snow
            Controls("c" & Format(i, "00")).BackColor = Color.Snow


            Controls("la" & Format(i, "00")).BackColor = Color.Snow
            Controls("lb" & Format(i, "00")).BackColor = Color.Snow


        Next i

        ' The loop painted every block and layer button Snow, so the selection, block 1 and layer
        ' 1, is marked red again.
        b01.BackColor = Color.Red
        c01.BackColor = Color.Red

        ' No file is loaded yet, so the file name shown is cleared.
        fichier.Text = ""

    End Sub

    Private Sub device_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles device.SelectedIndexChanged
        On Error Resume Next
        ' Item 0 is "MIDI Mapper", so device indices are shifted down by one and the mapper
        ' becomes -1, the same value Matrix_Load starts with.
        MIDI.curDevice = device.SelectedIndex - 1
        MIDI.debut_midi()
    End Sub


    Private Sub a_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        On Error Resume Next
        Dim i, j As Integer
        ' Mid takes two digits from positions 2 and 4 of the name, so a0516 gives row 5, column
        ' 16.
        i = Val(Mid(sender.name, 2, 2))
        j = Val(Mid(sender.name, 4, 2))


        ' In Push mode the cell is set only long enough for the note to play and is then cleared,
        ' so the grid, tags and jmax stay unchanged.
        If MIDI.couches(MIDI.cur_bloc, MIDI.cur_couche).mode = 3 Then


            MIDI.boutons(MIDI.cur_bloc, MIDI.cur_couche, i, j) = 1


            Controls("a" & Format(i, "00") & Format(j, "00")).BackColor = Color.SteelBlue
            set_midi(MIDI.cur_bloc, MIDI.cur_couche)
            PlayMIDINote((16 - i) + 44 + 12 * MIDI.couches(MIDI.cur_bloc, MIDI.cur_couche).octave, MIDI.couches(MIDI.cur_bloc, MIDI.cur_couche).longnote)

            MIDI.boutons(MIDI.cur_bloc, MIDI.cur_couche, i, j) = 0
            Controls("a" & Format(i, "00") & Format(j, "00")).BackColor = Color.Snow
        Else

            ' Toggles the cell; a note sounds only when the cell is turned on, not when it is
            ' cleared.
            If MIDI.boutons(MIDI.cur_bloc, MIDI.cur_couche, i, j) = 0 Then
                MIDI.boutons(MIDI.cur_bloc, MIDI.cur_couche, i, j) = 1
                Controls("a" & Format(i, "00") & Format(j, "00")).BackColor = Color.SteelBlue
                set_midi(MIDI.cur_bloc, MIDI.cur_couche)
                PlayMIDINote((16 - i) + 44 + 12 * MIDI.couches(MIDI.cur_bloc, MIDI.cur_couche).octave, MIDI.couches(MIDI.cur_bloc, MIDI.cur_couche).longnote)

            Else
                MIDI.boutons(MIDI.cur_bloc, MIDI.cur_couche, i, j) = 0
                Controls("a" & Format(i, "00") & Format(j, "00")).BackColor = Color.Snow
            End If
            ' init_aff repaints the grid and counts the layer's notes; 0 means that this click
            ' removed the last one.
            If init_aff() = 0 Then
                ' The block may still hold notes in its other layers, so init_b rescans it.
                init_b()
                Controls("c" & Format(MIDI.cur_couche, "00")).Tag = ""
                MIDI.couches(MIDI.cur_bloc, MIDI.cur_couche).in_use = 0
            Else
                Controls("b" & Format(MIDI.cur_bloc, "00")).Tag = "1"
                Controls("c" & Format(MIDI.cur_couche, "00")).Tag = "1"
                MIDI.couches(MIDI.cur_bloc, MIDI.cur_couche).in_use = 1
            End If
            ' The song length may have changed, so the next Timer1 tick looks for the last block
            ' with notes again.
            MIDI.jmax = 0
        End If
    End Sub

    Private Sub b_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        On Error Resume Next
        Dim i As Integer
        For i = 1 To 16
            ' Repaints every block button from its Tag, which holds whether the block has notes,
            ' before the new selection is marked red.
            If Controls("b" & Format(i, "00")).Tag = "" Then
                Controls("b" & Format(i, "00")).BackColor = Color.Snow
            Else
                Controls("b" & Format(i, "00")).BackColor = Color.SteelBlue
            End If
        Next i
        ' The sender's name is "b" and two digits, so b07 selects block 7.
        i = Val(Mid(sender.name, 2, 2))
        Controls("b" & Format(i, "00")).BackColor = Color.Red
        MIDI.cur_bloc = i
        If init_aff() = 0 Then
            init_b()
        Else
            Controls("b" & Format(i, "00")).Tag = "1"
        End If
        ' init_c retags and repaints the layer buttons for the newly chosen block, then aff_couche
        ' loads that block's current layer into the setting controls.
        init_c()
        aff_couche()
    End Sub

    Private Sub c_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        On Error Resume Next
        Dim i As Integer
        For i = 1 To 16
            If Controls("c" & Format(i, "00")).Tag = "" Then
                Controls("c" & Format(i, "00")).BackColor = Color.Snow
            Else
                Controls("c" & Format(i, "00")).BackColor = Color.SteelBlue
            End If
        Next i
        i = Val(Mid(sender.name, 2, 2))
        Controls("c" & Format(i, "00")).BackColor = Color.Red
        MIDI.cur_couche = i
        ' init_aff also repaints the grid with the newly chosen layer of the current block.
        If init_aff() = 0 Then
            Controls("c" & Format(i, "00")).Tag = ""
            MIDI.couches(MIDI.cur_bloc, i).in_use = 0
        Else
            Controls("c" & Format(i, "00")).Tag = "1"
            MIDI.couches(MIDI.cur_bloc, i).in_use = 1
        End If
        ' init_b repaints all block buttons, marking the current block red.
        init_b()
        aff_couche()
    End Sub


    ' True while aff_couche shows a layer in the controls.
    Dim affiche As Boolean

    Public Sub aff_couche()
        On Error Resume Next
        ' A SelectedIndex below 0 can't be shown, so the layer is moved to instrument 0 first.
        If MIDI.couches(MIDI.cur_bloc, MIDI.cur_couche).instrument < 0 Then MIDI.couches(MIDI.cur_bloc, MIDI.cur_couche).instrument = 0
        ' Each control set below runs init_couche, which would write all the controls, the others
        ' still showing the previous layer, into this one; it writes nothing while affiche is set.
        affiche = True
        boucle.Value = MIDI.couches(MIDI.cur_bloc, MIDI.cur_couche).boucle
        instrument.SelectedIndex = MIDI.couches(MIDI.cur_bloc, MIDI.cur_couche).instrument
        longnote.Value = MIDI.couches(MIDI.cur_bloc, MIDI.cur_couche).longnote
        octave.Value = MIDI.couches(MIDI.cur_bloc, MIDI.cur_couche).octave
        volume.Value = MIDI.couches(MIDI.cur_bloc, MIDI.cur_couche).volume
        mode.SelectedIndex = MIDI.couches(MIDI.cur_bloc, MIDI.cur_couche).mode
        vibrato.Value = MIDI.couches(MIDI.cur_bloc, MIDI.cur_couche).vibrato
        If MIDI.couches(MIDI.cur_bloc, MIDI.cur_couche).pedale = 1 Then
            pedale.Checked = True
        Else
            pedale.Checked = False
        End If
        affiche = False
    End Sub

    ''' <summary>
    ''' Sets each block button's Tag and colour from whether any layer of that block holds a note,
    ''' then marks the current block red.
    ''' </summary>
    Public Sub init_b()
        On Error Resume Next
        Dim encore As Integer
        For i = 1 To 16

            ' encore ends as 0 or 1, because the GoTo leaves all three inner loops at the first
            ' note found.
            encore = 0
            For k = 1 To 16
                For l = 1 To 16
                    For j = 1 To 16
                        If MIDI.boutons(i, j, k, l) = 0 Then
                        Else
                            encore = encore + 1
                            GoTo encore_b
                        End If
                    Next j
                Next l
            Next k
encore_b:
            If encore = 0 Then
                Controls("b" & Format(i, "00")).Tag = ""
                Controls("b" & Format(i, "00")).BackColor = Color.Snow
            Else
                Controls("b" & Format(i, "00")).Tag = "1"
                Controls("b" & Format(i, "00")).BackColor = Color.SteelBlue

            End If
        Next i
        Controls("b" & Format(MIDI.cur_bloc, "00")).BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Does for the layers of the current block what init_b does for blocks, and also keeps each
    ''' layer's in_use flag in step with its cells.
    ''' </summary>
    Public Sub init_c()
        On Error Resume Next
        Dim encore As Integer
        For j = 1 To 16
            encore = 0
            For k = 1 To 16
                For l = 1 To 16
                    If MIDI.boutons(MIDI.cur_bloc, j, k, l) = 0 Then
                    Else
                        encore = encore + 1
                        GoTo encore_c
                    End If
                Next l
            Next k
encore_c:
            If encore = 0 Then
                Controls("c" & Format(j, "00")).Tag = ""
                Controls("c" & Format(j, "00")).BackColor = Color.Snow
                MIDI.couches(MIDI.cur_bloc, j).in_use = 0
            Else
                Controls("c" & Format(j, "00")).Tag = "1"
                Controls("c" & Format(j, "00")).BackColor = Color.SteelBlue
                MIDI.couches(MIDI.cur_bloc, j).in_use = 1
            End If
        Next j
        Controls("c" & Format(MIDI.cur_couche, "00")).BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Repaints the grid from the current layer and returns how many of its cells are set; callers
    ''' take 0 to mean that the layer is empty.
    ''' </summary>
    Public Function init_aff() As Integer
        On Error Resume Next
        init_aff = 0
        For k = 1 To 16
            For l = 1 To 16
                If MIDI.boutons(MIDI.cur_bloc, MIDI.cur_couche, k, l) = 0 Then
                    Controls("a" & Format(k, "00") & Format(l, "00")).BackColor = Color.Snow
                Else
                    Controls("a" & Format(k, "00") & Format(l, "00")).BackColor = Color.SteelBlue
                    init_aff = init_aff + 1
                End If
            Next l
        Next k
    End Function

    Private Sub tempo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tempo.ValueChanged
        On Error Resume Next
        ' The new interval takes effect at once, during playback too.
        Timer1.Interval = 10 * tempo.Value
    End Sub

    ''' <summary>
    ''' Copies the setting controls into the current layer; the change handler of every setting
    ''' control calls it.
    ''' </summary>
    Public Sub init_couche()
        On Error Resume Next
        If affiche Then Exit Sub
        MIDI.couches(MIDI.cur_bloc, MIDI.cur_couche).boucle = boucle.Value
        MIDI.couches(MIDI.cur_bloc, MIDI.cur_couche).instrument = instrument.SelectedIndex
        MIDI.couches(MIDI.cur_bloc, MIDI.cur_couche).longnote = longnote.Value
        MIDI.couches(MIDI.cur_bloc, MIDI.cur_couche).octave = octave.Value
        MIDI.couches(MIDI.cur_bloc, MIDI.cur_couche).volume = volume.Value
        MIDI.couches(MIDI.cur_bloc, MIDI.cur_couche).vibrato = vibrato.Value
        ' The mode is read from the first character of the item text, so every mode item must
        ' begin with its single-digit number, matching the order of the items added in Matrix_Load.
        MIDI.couches(MIDI.cur_bloc, MIDI.cur_couche).mode = Val(Mid(mode.Text, 1, 1))

        If pedale.Checked = True Then
            MIDI.couches(MIDI.cur_bloc, MIDI.cur_couche).pedale = 1
        Else
            MIDI.couches(MIDI.cur_bloc, MIDI.cur_couche).pedale = 0
        End If

        ' instrument.SelectedIndex is -1 when nothing is selected, which is stored as instrument
        ' 0.
        If MIDI.couches(MIDI.cur_bloc, MIDI.cur_couche).instrument < 0 Then MIDI.couches(MIDI.cur_bloc, MIDI.cur_couche).instrument = 0
    End Sub

    Private Sub volume_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles volume.ValueChanged
        On Error Resume Next
        init_couche()
    End Sub

    Private Sub octave_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles octave.ValueChanged
        On Error Resume Next
        init_couche()
    End Sub

    Private Sub boucle_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boucle.ValueChanged
        On Error Resume Next
        init_couche()
    End Sub

    Private Sub longnote_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles longnote.ValueChanged
        On Error Resume Next
        init_couche()
    End Sub


    ''' <summary>
    ''' DropDownClosed, unlike SelectedIndexChanged, is not raised when aff_couche sets
    ''' SelectedIndex in code.
    ''' </summary>
    Private Sub instrument_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles instrument.DropDownClosed
        On Error Resume Next
        init_couche()
    End Sub

    ''' <summary>
    ''' Also raised when aff_couche sets SelectedIndex; affiche makes init_couche ignore it then.
    ''' </summary>
    Private Sub mode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mode.SelectedIndexChanged
        On Error Resume Next
        init_couche()
    End Sub

    Private Sub pedale_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pedale.CheckedChanged
        On Error Resume Next
        init_couche()
    End Sub

    Private Sub vibrato_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vibrato.ValueChanged
        On Error Resume Next
        init_couche()
    End Sub

    Private Sub transup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles transup.Click
        On Error Resume Next
        ' Up means a higher pitch, which is a lower row index, hence -1.
        transpose(-1)
    End Sub

    Private Sub transdown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles transdown.Click
        On Error Resume Next
        transpose(1)
    End Sub

    ''' <summary>
    ''' Moves every note of the current layer by sens rows (-1 one row up, a semitone higher; 1 one
    ''' row down); a note pushed past the top or bottom row comes in at the other edge.
    ''' </summary>
    Private Sub transpose(ByVal sens As Integer)
        On Error Resume Next
        ' t is indexed from 0 to 16 so that rows can be indexed from 1; row 0 stays unused.
        Dim t(16, 16) As Integer
        For k = 1 To 16
            For l = 1 To 16
                ' Adding 16 keeps the value non-negative before Mod, which in VB takes the sign of
                ' the dividend. With sens -1, row 1 goes to ((1 - 1 - 1 + 16) Mod 16) + 1 = row
                ' 16, and row 2 goes to row 1.
                t(((k - 1 + sens + 16) Mod 16) + 1, l) = MIDI.boutons(MIDI.cur_bloc, MIDI.cur_couche, k, l)
            Next l
        Next k
        For k = 1 To 16
            For l = 1 To 16
                MIDI.boutons(MIDI.cur_bloc, MIDI.cur_couche, k, l) = t(k, l)
            Next l
        Next k
        ' The number of notes doesn't change, so the tags stay right and only the grid is
        ' repainted.
        init_aff()
    End Sub

    Private Sub alea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles alea.Click
        On Error Resume Next
        ' One note on a random row in each column of the loop, in place of what the layer held.
        efface(MIDI.cur_bloc, MIDI.cur_bloc, MIDI.cur_couche, MIDI.cur_couche)
        Randomize()
        ' Only columns 1 to the loop length are filled, since every mode picks its column within
        ' the loop.
        For l = 1 To MIDI.couches(MIDI.cur_bloc, MIDI.cur_couche).boucle
            MIDI.boutons(MIDI.cur_bloc, MIDI.cur_couche, Int(Rnd() * 16) + 1, l) = 1
        Next l
        init_aff()
        ' efface has already set jmax to 0, so the next tick counts this block even if it was
        ' empty before.
        Controls("b" & Format(MIDI.cur_bloc, "00")).Tag = "1"
        Controls("c" & Format(MIDI.cur_couche, "00")).Tag = "1"
        MIDI.couches(MIDI.cur_bloc, MIDI.cur_couche).in_use = 1
    End Sub

    Private Sub reset_c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reset_c.Click
        On Error Resume Next
        ' Clears only the current layer of the current block.
        efface(MIDI.cur_bloc, MIDI.cur_bloc, MIDI.cur_couche, MIDI.cur_couche)
    End Sub

    Private Sub reset_b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reset_b.Click
        On Error Resume Next
        ' Clears every layer of the current block.
        efface(MIDI.cur_bloc, MIDI.cur_bloc, 1, 16)
    End Sub

    Private Sub reset_a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reset_a.Click
        On Error Resume Next
        ' Clears the whole song; the tempo and the layer settings remain.
        efface(1, 16, 1, 16)
    End Sub

    ''' <summary>
    ''' Clears the notes of blocks bloc1 to bloc2, layers couche1 to couche2, and repaints the grid,
    ''' the layer and the block buttons. The layers keep their settings.
    ''' </summary>
    Private Sub efface(ByVal bloc1 As Integer, ByVal bloc2 As Integer, ByVal couche1 As Integer, ByVal couche2 As Integer)
        On Error Resume Next
        For i = bloc1 To bloc2
            For j = couche1 To couche2
                For k = 1 To 16
                    For l = 1 To 16
                        MIDI.boutons(i, j, k, l) = 0
                    Next l
                Next k
                ' in_use tracks whether the layer holds notes, so clearing the cells clears it
                ' too.
                MIDI.couches(i, j).in_use = 0
            Next j
        Next i
        ' Repaints the current layer's grid, then the layer buttons of the current block, then all
        ' block buttons, each ending with its red selection mark.
        init_aff()
        init_c()
        init_b()
        ' Blocks may have emptied, so the next tick looks for the song length again.
        MIDI.jmax = 0
    End Sub

    Private Sub sauve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sauve.Click
        On Error Resume Next
        ' The save and open buttons are enabled only when eval is nonzero, which Matrix_Load and
        ' Button1_Click check.
        If sfd.ShowDialog() = DialogResult.OK Then sauve_fichier(sfd.FileName)
    End Sub

    Private Sub ouvre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ouvre.Click
        On Error Resume Next
        If ofd.ShowDialog() = DialogResult.OK Then ouvre_fichier(ofd.FileName)
    End Sub

    ''' <summary>
    ''' Writes the tempo, then for every block and layer a line of its settings and the 16 lines of
    ''' its cells.
    ''' </summary>
    Friend Sub sauve_fichier(ByVal nom As String)
        On Error Resume Next
        ' ligne has 16 slots, 0 to 15, one per column, and WriteLine writes them as one
        ' comma-separated line.
        Dim ligne(15) As Object
        ' File number 1 is also the one that ouvre_fichier uses.
        FileOpen(1, nom, OpenMode.Output)
        WriteLine(1, tempo.Value)
        For i = 1 To 16
            For j = 1 To 16
                With MIDI.couches(i, j)
                    ' This field order is the order in which ouvre_fichier reads them back, so the
                    ' two must change together.
                    WriteLine(1, .boucle, .instrument, .longnote, .octave, .volume, .mode, .pedale, .vibrato)
                End With
                For k = 1 To 16
                    For l = 1 To 16
                        ligne(l - 1) = MIDI.boutons(i, j, k, l)
                    Next l
                    WriteLine(1, ligne)
                Next k
            Next j
        Next i
        ' A file holds 1 + 256 × (1 + 16) = 4353 lines: the tempo, then 17 lines for each of the
        ' 256 layers.
        FileClose(1)
        fichier.Text = nom
    End Sub

    ''' <summary>
    ''' Reads back what sauve_fichier wrote and shows it.
    ''' </summary>
    Friend Sub ouvre_fichier(ByVal nom As String)
        On Error Resume Next
        Dim t As Integer
        FileOpen(1, nom, OpenMode.Input)
        Input(1, t)
        ' Setting tempo raises tempo_ValueChanged, which sets Timer1's interval as well.
        tempo.Value = t
        For i = 1 To 16
            For j = 1 To 16
                ' Input reads one comma-separated field per call, so what matters is the order and
                ' count of the fields, not where the lines break.
                Input(1, MIDI.couches(i, j).boucle)
                Input(1, MIDI.couches(i, j).instrument)
                Input(1, MIDI.couches(i, j).longnote)
                Input(1, MIDI.couches(i, j).octave)
                Input(1, MIDI.couches(i, j).volume)
                Input(1, MIDI.couches(i, j).mode)
                Input(1, MIDI.couches(i, j).pedale)
                Input(1, MIDI.couches(i, j).vibrato)
                For k = 1 To 16
                    For l = 1 To 16
                        Input(1, MIDI.boutons(i, j, k, l))
                    Next l
                Next k
            Next j
        Next i
        FileClose(1)
        ' in_use is not in the file; init_c rebuilds it, but only for the layers of the current
        ' block.
        init_aff()
        init_c()
        init_b()
        ' aff_couche shows the current layer's loaded settings while affiche keeps init_couche
        ' from writing them back.
        aff_couche()
        MIDI.jmax = 0
        fichier.Text = nom
    End Sub

    Private Sub fin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fin.Click
        On Error Resume Next
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        splash.ShowDialog()
        ' eval and langue are read again after the dialog closes, and their values then govern the
        ' open and save buttons and the label language.
        ouvre.Enabled = (eval <> 0)
        sauve.Enabled = (eval <> 0)
        trad_me()
    End Sub

    ' The channel of the layer that set_midi last set up, on which PlayMIDINote plays.
    Dim canal As Integer

    ''' <summary>
    ''' Sends the settings of a layer on its own channel, layer j on channel j - 1: program change,
    ''' volume (control 7), vibrato (control 1, modulation) and sustain (control 64).
    ''' </summary>
    Public Sub set_midi(ByVal bloc As Integer, ByVal couche As Integer)
        On Error Resume Next
        ' Layer j plays on channel j - 1, so the 16 layers use channels 0 to 15.
        canal = couche - 1
        ' The layer keeps the index of the instrument list, which starts at slot 1 of the table,
        ' and the program change data byte is the 1-based program number less one.
        MIDI.midiOutShortMsg(MIDI.hMidiOut, &HC0 + canal + 256 * (MIDI.instru2(MIDI.couches(bloc, couche).instrument + 1) - 1))
        ' midiOutShortMsg takes the status in the low byte, the first data byte times 256 and the
        ' second times 65536: layer 3 with volume 63 gives &HB2 + 7 × 256 + 63 × 65536 = &H3F07B2.
        MIDI.midiOutShortMsg(MIDI.hMidiOut, &HB0 + canal + 256 * 7 + 65536 * MIDI.couches(bloc, couche).volume)
        MIDI.midiOutShortMsg(MIDI.hMidiOut, &HB0 + canal + 256 * 1 + 65536 * MIDI.couches(bloc, couche).vibrato)
        ' The sustain value is 127 when pedale is 1 and 0 when it is 0.
        MIDI.midiOutShortMsg(MIDI.hMidiOut, &HB0 + canal + 256 * 64 + 65536 * 127 * MIDI.couches(bloc, couche).pedale)
    End Sub

    Public Sub PlayMIDINote(ByVal note As Integer, ByVal force As Integer)
        On Error Resume Next
        ' Example: canal 2, note 59, force 63 gives &H92 + 59 × 256 + 63 × 65536, a note-on on
        ' channel 2.
        MIDI.midiOutShortMsg(MIDI.hMidiOut, &H90 + canal + 256 * note + 65536 * force)
        ' The matching note-off for the same channel and note, with velocity 0, is queued for
        ' StopMIDINote; a note played twice is queued twice.
        NoteOffList.Add(&H80 + canal + 256 * note)
    End Sub

    Public Sub StopMIDINote()
        On Error Resume Next
        ' Sends every queued note-off, whichever layer or click queued it.
        For Each msg As Integer In NoteOffList
            MIDI.midiOutShortMsg(MIDI.hMidiOut, msg)
        Next
        ' Emptying the list means that a second call sends nothing.
        NoteOffList.Clear()
    End Sub

    ' Timer2 runs while playback is stopped and releases the notes that a click sounded.
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        On Error Resume Next
        StopMIDINote()
    End Sub

    ''' <summary>
    ''' Sets the label texts for langue 0 (French), 1 (English) or 2 (Portuguese); any other value
    ''' leaves the texts as they are.
    ''' </summary>
    Sub trad_me()
        On Error Resume Next
        'changer le language de la fenêtre principale
        If langue = 0 Then
            Label1.Text = "Couche"
            Label2.Text = "Bloc"
            Label3.Text = "Port MIDI"
            Label4.Text = "Tempo"
            Label5.Text = "Mode"
            Label6.Text = "Remplir"
            Label7.Text = "Vibrato"
            Label11.Text = "Instrument"
            Label12.Text = "Transposer"
            Label13.Text = "Volume"
            Label14.Text = "Force"
            Label15.Text = "Octave"
            Label16.Text = "Boucle"
            GroupBox1.Text = "Effacer"
            GroupBox2.Text = "Couche"
            GroupBox4.Text = "Général"
            pedale.Text = "Pédale"
            alea.Text = "Aléatoire"
            reset_a.Text = "Tout"
            reset_b.Text = "Bloc"
            reset_c.Text = "Couche"
        End If

        If langue = 1 Then
            Label1.Text = "Layer"
            Label2.Text = "Block"
            Label3.Text = "MIDI Port"
            Label4.Text = "Tempo"
            Label5.Text = "Mode"
            Label6.Text = "Fill"
            Label7.Text = "Vibrato"
            Label11.Text = "Instrument"
            Label12.Text = "Transpose"
            Label13.Text = "Volume"
            Label14.Text = "Force"
            Label15.Text = "Octave"
            Label16.Text = "Loop"
            GroupBox1.Text = "Reset"
            GroupBox2.Text = "Layer"
            GroupBox4.Text = "General"
            pedale.Text = "Sustain"
            alea.Text = "Random"
            reset_a.Text = "All"
            reset_b.Text = "Block"
            reset_c.Text = "Layer"
        End If

        If langue = 2 Then
            Label1.Text = "Camada"
            Label2.Text = "Bloco"
            Label3.Text = "Porta MIDI"
            Label4.Text = "Andamento"
            Label5.Text = "Modo"
            Label6.Text = "Preencher"
            Label7.Text = "Vibrato"
            Label11.Text = "Instrumento"
            Label12.Text = "Transpor"
            Label13.Text = "Volume"
            Label14.Text = "Força"
            Label15.Text = "Oitava"
            Label16.Text = "Loop"
            GroupBox1.Text = "Limpar"
            GroupBox2.Text = "Camada"
            GroupBox4.Text = "Geral"
            pedale.Text = "Sustentar"
            alea.Text = "Aleatório"
            reset_a.Text = "Tudo"
            reset_b.Text = "Bloco"
            reset_c.Text = "Camada"
        End If
    End Sub
End Class
