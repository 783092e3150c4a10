Imports System.Runtime.InteropServices
Module MIDI
    ' The block and the layer shown in the grid, 1 to 16 each.
    Public cur_bloc As Integer
    Public cur_couche As Integer
    ' The output device that debut_midi opens; -1 is the MIDI Mapper.
    Public curDevice As Integer = -1
    Public numDevices As Integer
    ' Playback: the steps played since Play, the random column of the step, the last block that
    ' holds notes (0 until it is worked out again) and whether a step is being played.
    Public jeu As Integer
    Public jeu_rand As Integer
    Public jmax As Integer
    Public jeu_encours As Boolean
    ' The instrument table that init_instr fills: names, banks and 1-based program numbers.
    Public instru0(128) As String
    Public instru1(128) As Integer
    Public instru2(128) As Integer
    ' The settings of each block and layer, and the 16 x 16 cells of each.
    Public couches(16, 16) As couche
    Public boutons(16, 16, 16, 16) As Integer
    ' The handle of the open output device.
    Public hMidiOut As IntPtr

    Public Structure couche
        Dim boucle As Integer
        Dim instrument As Integer
        Dim longnote As Integer
        Dim octave As Integer
        Dim volume As Integer
        Dim mode As Integer
        Dim pedale As Integer
        Dim vibrato As Integer
        Dim in_use As Integer
    End Structure

    Public Structure MIDIOUTCAPS
        Dim wMid As Short
        Dim wPid As Short
        Dim vDriverVersion As Integer
        ' 32 UTF-16 characters.
        <VBFixedArray(63), MarshalAs(UnmanagedType.ByValArray, SizeConst:=64)> Dim ProductName() As Byte
        Dim wTechnology As Short
        Dim wVoices As Short
        Dim wNotes As Short
        Dim wChannelMask As Short
        Dim dwSupport As Integer
    End Structure

    Public Declare Function midiOutGetNumDevs Lib "winmm.dll" () As Integer
    Public Declare Function midiOutGetDevCaps Lib "winmm.dll" Alias "midiOutGetDevCapsW" (ByVal uDeviceID As Integer, ByRef lpCaps As MIDIOUTCAPS, ByVal uSize As Integer) As Integer
    Public Declare Function midiOutOpen Lib "winmm.dll" (ByRef lphMidiOut As IntPtr, ByVal uDeviceID As Integer, ByVal dwCallback As IntPtr, ByVal dwInstance As IntPtr, ByVal dwFlags As Integer) As Integer
    Public Declare Function midiOutShortMsg Lib "winmm.dll" (ByVal hMidiOut As IntPtr, ByVal dwMsg As Integer) As Integer
    Public Declare Function midiOutClose Lib "winmm.dll" (ByVal hMidiOut As IntPtr) As Integer

    Public Sub debut_midi()
        fin_midi()
        midiOutOpen(hMidiOut, curDevice, IntPtr.Zero, IntPtr.Zero, 0)
    End Sub

    Public Sub fin_midi()
        If hMidiOut <> IntPtr.Zero Then midiOutClose(hMidiOut)
        hMidiOut = IntPtr.Zero
    End Sub
End Module
