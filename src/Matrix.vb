<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Matrix
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This is declared but not created here, so it stays Nothing until it is assigned, and any
    ''' code that disposes it has to check for that first. Components added to a Container are
    ''' disposed along with it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents fin As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents reset_a As System.Windows.Forms.Button
    Friend WithEvents reset_b As System.Windows.Forms.Button
    Friend WithEvents reset_c As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents mode As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckedChanged fires when Checked is set from code as well as when the user clicks.
    ''' Restoring this box from a file runs the same handler a click would.
    ''' </summary>
    Friend WithEvents pedale As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents sauve As System.Windows.Forms.Button
    Friend WithEvents ouvre As System.Windows.Forms.Button
    Friend WithEvents fichier As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ShowDialog returns DialogResult.Cancel when the user closes the dialog without choosing a
    ''' file. FileName only names a chosen file after an OK result, and the same holds for sfd.
    ''' </summary>
    Friend WithEvents ofd As System.Windows.Forms.OpenFileDialog
    Friend WithEvents sfd As System.Windows.Forms.SaveFileDialog
    Friend WithEvents vibrato As System.Windows.Forms.TrackBar
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' This raises Tick on the same UI thread as Timer1, so the two handlers never run at the same
    ''' moment, and one of them can hold up the other.
    ''' </summary>
    Friend WithEvents Timer2 As System.Windows.Forms.Timer

    ''' <summary>
    ''' This is declared with Dim at class level, which makes it Private, unlike the Friend controls
    ''' above. It holds the note-off messages of the notes that sound, which StopMIDINote sends.
    ''' </summary>
    Dim NoteOffList As New List(Of Integer)
End Class
