''' <summary>
''' Fills three parallel, index-aligned tables in midi with the 128 melodic instrument programs of
''' the General MIDI level 1 sound set, one slot per program at indexes 1 through 128. For each
''' index, instru0 gets the display name and instru2 gets a number equal to the index. instru1 is
''' set to 0 for every entry, so a lookup by one index yields all three values together. Slot 0 is
''' never written. init_instr has to run before any code reads these tables, or the slots keep
''' whatever values the arrays held when they were created.
''' </summary>
Module instruments
    ''' <summary>
    ''' Writes every slot in ascending order with plain assignments, with no loop or lookup, so the
    ''' table contents depend on nothing outside this routine. Calling it again puts the default
    ''' values back into any slot that other code has changed since.
    ''' </summary>
    Public Sub init_instr()
        ' With errors ignored, a failing assignment is skipped silently and the following lines
        ' still run. One example is a write past the upper bound of an array declared smaller than
        ' 128 elements; another is a write to an array not yet dimensioned. Either way the table
        ' is left partly filled and the caller gets no error.
        On Error Resume Next
        ' Piano family, programs 1 to 8. The index is the one-based General MIDI program number,
        ' while the program change byte defined by the MIDI standard is zero-based. So index 1
        ' here matches byte value 0, and index 128 matches 127.
        midi.instru1(1) = 0 : midi.instru2(1) = 1 : midi.instru0(1) = "Acoustic Grand Piano"
        midi.instru1(2) = 0 : midi.instru2(2) = 2 : midi.instru0(2) = "Bright Acoustic Piano"
        midi.instru1(3) = 0 : midi.instru2(3) = 3 : midi.instru0(3) = "Electric Grand Piano"
        midi.instru1(4) = 0 : midi.instru2(4) = 4 : midi.instru0(4) = "Honky-tonk Piano"
        midi.instru1(5) = 0 : midi.instru2(5) = 5 : midi.instru0(5) = "Electric Piano 1"
        midi.instru1(6) = 0 : midi.instru2(6) = 6 : midi.instru0(6) = "Electric Piano 2"
        midi.instru1(7) = 0 : midi.instru2(7) = 7 : midi.instru0(7) = "Harpsichord"
        midi.instru1(8) = 0 : midi.instru2(8) = 8 : midi.instru0(8) = "Clavi"
        ' Chromatic Percussion family, programs 9 to 16.
        midi.instru1(9) = 0 : midi.instru2(9) = 9 : midi.instru0(9) = "Celesta"
        midi.instru1(10) = 0 : midi.instru2(10) = 10 : midi.instru0(10) = "Glockenspiel"
        midi.instru1(11) = 0 : midi.instru2(11) = 11 : midi.instru0(11) = "Music Box"
        midi.instru1(12) = 0 : midi.instru2(12) = 12 : midi.instru0(12) = "Vibraphone"
        midi.instru1(13) = 0 : midi.instru2(13) = 13 : midi.instru0(13) = "Marimba"
        midi.instru1(14) = 0 : midi.instru2(14) = 14 : midi.instru0(14) = "Xylophone"
        midi.instru1(15) = 0 : midi.instru2(15) = 15 : midi.instru0(15) = "Tubular Bells"
        midi.instru1(16) = 0 : midi.instru2(16) = 16 : midi.instru0(16) = "Dulcimer"
        ' Organ family, programs 17 to 24, which covers the accordions and the harmonica as well
        ' as the organs.
        midi.instru1(17) = 0 : midi.instru2(17) = 17 : midi.instru0(17) = "Drawbar Organ"
        midi.instru1(18) = 0 : midi.instru2(18) = 18 : midi.instru0(18) = "Percussive Organ"
        midi.instru1(19) = 0 : midi.instru2(19) = 19 : midi.instru0(19) = "Rock Organ"
        midi.instru1(20) = 0 : midi.instru2(20) = 20 : midi.instru0(20) = "Church Organ"
        midi.instru1(21) = 0 : midi.instru2(21) = 21 : midi.instru0(21) = "Reed Organ"
        midi.instru1(22) = 0 : midi.instru2(22) = 22 : midi.instru0(22) = "Accordion"
        midi.instru1(23) = 0 : midi.instru2(23) = 23 : midi.instru0(23) = "Harmonica"
        midi.instru1(24) = 0 : midi.instru2(24) = 24 : midi.instru0(24) = "Tango Accordion"
        ' Guitar family, programs 25 to 32. A name's family can be derived from its index as
        ' (index - 1) \ 8. For example, index 30 gives 29 \ 8 = 3, which is the fourth family
        ' counting from piano as 0.
        midi.instru1(25) = 0 : midi.instru2(25) = 25 : midi.instru0(25) = "Acoustic Guitar (nylon)"
        midi.instru1(26) = 0 : midi.instru2(26) = 26 : midi.instru0(26) = "Acoustic Guitar (steel)"
        midi.instru1(27) = 0 : midi.instru2(27) = 27 : midi.instru0(27) = "Electric Guitar (jazz)"
        midi.instru1(28) = 0 : midi.instru2(28) = 28 : midi.instru0(28) = "Electric Guitar (clean)"
        midi.instru1(29) = 0 : midi.instru2(29) = 29 : midi.instru0(29) = "Electric Guitar (muted)"
        midi.instru1(30) = 0 : midi.instru2(30) = 30 : midi.instru0(30) = "Overdriven Guitar"
        midi.instru1(31) = 0 : midi.instru2(31) = 31 : midi.instru0(31) = "Distortion Guitar"
        midi.instru1(32) = 0 : midi.instru2(32) = 32 : midi.instru0(32) = "Guitar harmonics"
        ' Bass family, programs 33 to 40, with acoustic, electric, fretless, slap and synth basses
        ' in that order.
        midi.instru1(33) = 0 : midi.instru2(33) = 33 : midi.instru0(33) = "Acoustic Bass"
        midi.instru1(34) = 0 : midi.instru2(34) = 34 : midi.instru0(34) = "Electric Bass (finger)"
        midi.instru1(35) = 0 : midi.instru2(35) = 35 : midi.instru0(35) = "Electric Bass (pick)"
        midi.instru1(36) = 0 : midi.instru2(36) = 36 : midi.instru0(36) = "Fretless Bass"
        midi.instru1(37) = 0 : midi.instru2(37) = 37 : midi.instru0(37) = "Slap Bass 1"
        midi.instru1(38) = 0 : midi.instru2(38) = 38 : midi.instru0(38) = "Slap Bass 2"
        midi.instru1(39) = 0 : midi.instru2(39) = 39 : midi.instru0(39) = "Synth Bass 1"
        midi.instru1(40) = 0 : midi.instru2(40) = 40 : midi.instru0(40) = "Synth Bass 2"
        ' Strings family, programs 41 to 48. Orchestral Harp and Timpani sit at 47 and 48 because
        ' the standard places them here. Applying (index - 1) \ 8 to 48 gives 5, the strings
        ' family, even though a timpani is a drum.
        midi.instru1(41) = 0 : midi.instru2(41) = 41 : midi.instru0(41) = "Violin"
        midi.instru1(42) = 0 : midi.instru2(42) = 42 : midi.instru0(42) = "Viola"
        midi.instru1(43) = 0 : midi.instru2(43) = 43 : midi.instru0(43) = "Cello"
        midi.instru1(44) = 0 : midi.instru2(44) = 44 : midi.instru0(44) = "Contrabass"
        midi.instru1(45) = 0 : midi.instru2(45) = 45 : midi.instru0(45) = "Tremolo Strings"
        midi.instru1(46) = 0 : midi.instru2(46) = 46 : midi.instru0(46) = "Pizzicato Strings"
        midi.instru1(47) = 0 : midi.instru2(47) = 47 : midi.instru0(47) = "Orchestral Harp"
        midi.instru1(48) = 0 : midi.instru2(48) = 48 : midi.instru0(48) = "Timpani"
        ' Ensemble family, programs 49 to 56, covering string sections, choirs and the orchestra
        ' hit.
        midi.instru1(49) = 0 : midi.instru2(49) = 49 : midi.instru0(49) = "String Ensemble 1"
        midi.instru1(50) = 0 : midi.instru2(50) = 50 : midi.instru0(50) = "String Ensemble 2"
        midi.instru1(51) = 0 : midi.instru2(51) = 51 : midi.instru0(51) = "SynthStrings 1"
        midi.instru1(52) = 0 : midi.instru2(52) = 52 : midi.instru0(52) = "SynthStrings 2"
        midi.instru1(53) = 0 : midi.instru2(53) = 53 : midi.instru0(53) = "Choir Aahs"
        midi.instru1(54) = 0 : midi.instru2(54) = 54 : midi.instru0(54) = "Voice Oohs"
        midi.instru1(55) = 0 : midi.instru2(55) = 55 : midi.instru0(55) = "Synth Voice"
        midi.instru1(56) = 0 : midi.instru2(56) = 56 : midi.instru0(56) = "Orchestra Hit"
        ' Brass family, programs 57 to 64. The names must keep this exact order, because a
        ' program's position in the table is its number.
        midi.instru1(57) = 0 : midi.instru2(57) = 57 : midi.instru0(57) = "Trumpet"
        midi.instru1(58) = 0 : midi.instru2(58) = 58 : midi.instru0(58) = "Trombone"
        midi.instru1(59) = 0 : midi.instru2(59) = 59 : midi.instru0(59) = "Tuba"
        midi.instru1(60) = 0 : midi.instru2(60) = 60 : midi.instru0(60) = "Muted Trumpet"
        midi.instru1(61) = 0 : midi.instru2(61) = 61 : midi.instru0(61) = "French Horn"
        midi.instru1(62) = 0 : midi.instru2(62) = 62 : midi.instru0(62) = "Brass Section"
        midi.instru1(63) = 0 : midi.instru2(63) = 63 : midi.instru0(63) = "SynthBrass 1"
        midi.instru1(64) = 0 : midi.instru2(64) = 64 : midi.instru0(64) = "SynthBrass 2"
        ' Reed family, programs 65 to 72, from the saxophones through oboe, English horn, bassoon
        ' and clarinet.
        midi.instru1(65) = 0 : midi.instru2(65) = 65 : midi.instru0(65) = "Soprano Sax"
        midi.instru1(66) = 0 : midi.instru2(66) = 66 : midi.instru0(66) = "Alto Sax"
        midi.instru1(67) = 0 : midi.instru2(67) = 67 : midi.instru0(67) = "Tenor Sax"
        midi.instru1(68) = 0 : midi.instru2(68) = 68 : midi.instru0(68) = "Baritone Sax"
        midi.instru1(69) = 0 : midi.instru2(69) = 69 : midi.instru0(69) = "Oboe"
        midi.instru1(70) = 0 : midi.instru2(70) = 70 : midi.instru0(70) = "English Horn"
        midi.instru1(71) = 0 : midi.instru2(71) = 71 : midi.instru0(71) = "Bassoon"
        midi.instru1(72) = 0 : midi.instru2(72) = 72 : midi.instru0(72) = "Clarinet"
        ' Pipe family, programs 73 to 80, the flutes and other blown instruments.
        midi.instru1(73) = 0 : midi.instru2(73) = 73 : midi.instru0(73) = "Piccolo"
        midi.instru1(74) = 0 : midi.instru2(74) = 74 : midi.instru0(74) = "Flute"
        midi.instru1(75) = 0 : midi.instru2(75) = 75 : midi.instru0(75) = "Recorder"
        midi.instru1(76) = 0 : midi.instru2(76) = 76 : midi.instru0(76) = "Pan Flute"
        midi.instru1(77) = 0 : midi.instru2(77) = 77 : midi.instru0(77) = "Blown Bottle"
        midi.instru1(78) = 0 : midi.instru2(78) = 78 : midi.instru0(78) = "Shakuhachi"
        midi.instru1(79) = 0 : midi.instru2(79) = 79 : midi.instru0(79) = "Whistle"
        midi.instru1(80) = 0 : midi.instru2(80) = 80 : midi.instru0(80) = "Ocarina"
        ' Synth Lead family, programs 81 to 88. The bracketed words are part of the display names,
        ' so text matching on instru0 has to include them exactly.
        midi.instru1(81) = 0 : midi.instru2(81) = 81 : midi.instru0(81) = "Lead 1 (square)"
        midi.instru1(82) = 0 : midi.instru2(82) = 82 : midi.instru0(82) = "Lead 2 (sawtooth)"
        midi.instru1(83) = 0 : midi.instru2(83) = 83 : midi.instru0(83) = "Lead 3 (calliope)"
        midi.instru1(84) = 0 : midi.instru2(84) = 84 : midi.instru0(84) = "Lead 4 (chiff)"
        midi.instru1(85) = 0 : midi.instru2(85) = 85 : midi.instru0(85) = "Lead 5 (charang)"
        midi.instru1(86) = 0 : midi.instru2(86) = 86 : midi.instru0(86) = "Lead 6 (voice)"
        midi.instru1(87) = 0 : midi.instru2(87) = 87 : midi.instru0(87) = "Lead 7 (fifths)"
        midi.instru1(88) = 0 : midi.instru2(88) = 88 : midi.instru0(88) = "Lead 8 (bass + lead)"
        ' Synth Pad family, programs 89 to 96, named and bracketed the same way as the leads.
        midi.instru1(89) = 0 : midi.instru2(89) = 89 : midi.instru0(89) = "Pad 1 (new age)"
        midi.instru1(90) = 0 : midi.instru2(90) = 90 : midi.instru0(90) = "Pad 2 (warm)"
        midi.instru1(91) = 0 : midi.instru2(91) = 91 : midi.instru0(91) = "Pad 3 (polysynth)"
        midi.instru1(92) = 0 : midi.instru2(92) = 92 : midi.instru0(92) = "Pad 4 (choir)"
        midi.instru1(93) = 0 : midi.instru2(93) = 93 : midi.instru0(93) = "Pad 5 (bowed)"
        midi.instru1(94) = 0 : midi.instru2(94) = 94 : midi.instru0(94) = "Pad 6 (metallic)"
        midi.instru1(95) = 0 : midi.instru2(95) = 95 : midi.instru0(95) = "Pad 7 (halo)"
        midi.instru1(96) = 0 : midi.instru2(96) = 96 : midi.instru0(96) = "Pad 8 (sweep)"
        ' Synth Effects family, programs 97 to 104.
        midi.instru1(97) = 0 : midi.instru2(97) = 97 : midi.instru0(97) = "FX 1 (rain)"
        midi.instru1(98) = 0 : midi.instru2(98) = 98 : midi.instru0(98) = "FX 2 (soundtrack)"
        midi.instru1(99) = 0 : midi.instru2(99) = 99 : midi.instru0(99) = "FX 3 (crystal)"
        midi.instru1(100) = 0 : midi.instru2(100) = 100 : midi.instru0(100) = "FX 4 (atmosphere)"
        midi.instru1(101) = 0 : midi.instru2(101) = 101 : midi.instru0(101) = "FX 5 (brightness)"
        midi.instru1(102) = 0 : midi.instru2(102) = 102 : midi.instru0(102) = "FX 6 (goblins)"
        midi.instru1(103) = 0 : midi.instru2(103) = 103 : midi.instru0(103) = "FX 7 (echoes)"
        midi.instru1(104) = 0 : midi.instru2(104) = 104 : midi.instru0(104) = "FX 8 (sci-fi)"
        ' Ethnic family, programs 105 to 112. The spellings such as Bag pipe and Shanai are stored
        ' exactly as written here.
        midi.instru1(105) = 0 : midi.instru2(105) = 105 : midi.instru0(105) = "Sitar"
        midi.instru1(106) = 0 : midi.instru2(106) = 106 : midi.instru0(106) = "Banjo"
        midi.instru1(107) = 0 : midi.instru2(107) = 107 : midi.instru0(107) = "Shamisen"
        midi.instru1(108) = 0 : midi.instru2(108) = 108 : midi.instru0(108) = "Koto"
        midi.instru1(109) = 0 : midi.instru2(109) = 109 : midi.instru0(109) = "Kalimba"
        midi.instru1(110) = 0 : midi.instru2(110) = 110 : midi.instru0(110) = "Bag pipe"
        midi.instru1(111) = 0 : midi.instru2(111) = 111 : midi.instru0(111) = "Fiddle"
        midi.instru1(112) = 0 : midi.instru2(112) = 112 : midi.instru0(112) = "Shanai"
        ' Percussive family, programs 113 to 120. These are pitched percussion programs. The
        ' General MIDI drum kit picks its sounds by note number on channel 10 rather than by
        ' program, so no drum kit appears in this table.
        midi.instru1(113) = 0 : midi.instru2(113) = 113 : midi.instru0(113) = "Tinkle Bell"
        midi.instru1(114) = 0 : midi.instru2(114) = 114 : midi.instru0(114) = "Agogo"
        midi.instru1(115) = 0 : midi.instru2(115) = 115 : midi.instru0(115) = "Steel Drums"
        midi.instru1(116) = 0 : midi.instru2(116) = 116 : midi.instru0(116) = "Woodblock"
        midi.instru1(117) = 0 : midi.instru2(117) = 117 : midi.instru0(117) = "Taiko Drum"
        midi.instru1(118) = 0 : midi.instru2(118) = 118 : midi.instru0(118) = "Melodic Tom"
        midi.instru1(119) = 0 : midi.instru2(119) = 119 : midi.instru0(119) = "Synth Drum"
        midi.instru1(120) = 0 : midi.instru2(120) = 120 : midi.instru0(120) = "Reverse Cymbal"
        ' Sound Effects family, programs 121 to 128, the last eight slots of the table.
        midi.instru1(121) = 0 : midi.instru2(121) = 121 : midi.instru0(121) = "Guitar Fret Noise"
        midi.instru1(122) = 0 : midi.instru2(122) = 122 : midi.instru0(122) = "Breath Noise"
        midi.instru1(123) = 0 : midi.instru2(123) = 123 : midi.instru0(123) = "Seashore"
        midi.instru1(124) = 0 : midi.instru2(124) = 124 : midi.instru0(124) = "Bird Tweet"
        midi.instru1(125) = 0 : midi.instru2(125) = 125 : midi.instru0(125) = "Telephone Ring"
        midi.instru1(126) = 0 : midi.instru2(126) = 126 : midi.instru0(126) = "Helicopter"
        midi.instru1(127) = 0 : midi.instru2(127) = 127 : midi.instru0(127) = "Applause"
        ' Index 128 is the highest slot written, so all three arrays need an upper bound of at
        ' least 128 for the table to be complete. With a smaller bound, the error handling at the
        ' top drops the remaining entries without notice.
        midi.instru1(128) = 0 : midi.instru2(128) = 128 : midi.instru0(128) = "Gunshot"

    End Sub
End Module
