Imports System.Management
Public Class splash
    ''' <summary>
    ''' Holds whichever .prm path was built last (langue.prm or serial.prm); each method rebuilds it
    ''' from the application directory before opening a file, so no method relies on a value left by
    ''' another.
    ''' </summary>
    Dim file_name As String
    ''' <summary>
    ''' End stops the whole application at once, while Button1 only closes this form.
    ''' </summary>
    Private Sub validation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles validation.Click
        On Error Resume Next
        End
    End Sub

    ''' <summary>
    ''' Closes the form whatever the outcome of the licence check; eval keeps the value splash_Load
    ''' gave it.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        Me.Close()
    End Sub

    Private Sub splash_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        On Error Resume Next

        ' Restores the full 450 height, which shows the licence panel that splash_Load shrinks
        ' away (250) once a serial has been accepted.
        Me.Height = 450

    End Sub

    ''' <summary>
    ''' Reads the saved language and the saved serial from files beside the executable, then sets
    ''' eval to 1 if the decrypted serial equals appid followed by the volume serial of a local or
    ''' removable drive. Commande2 calls it again after saving a serial, so each step must be safe
    ''' to repeat; the drive list is cleared before it is refilled.
    ''' </summary>
    Private Sub splash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Under Resume Next a failing statement is skipped, so the file reads detect failure by
        ' testing Err.Number right after FileOpen; this is why Err.Clear comes before each open.
        On Error Resume Next

        'Cherche les paramètres dans le fichier stockés dans le répertoire 
        'init_lib est dans le modules controle
        init_lib()

        'Controles pour savoir si le produit est validé
        Dim sn As String = ""
        Dim lang As String = ""

        Label1.Text = apptitle_fr
        Me.Text = appid

        'c'est premiere form affiché donc à l'aplomb sur la page d'accueil (milieu de l'écran)

        Me.Top = (Screen.PrimaryScreen.Bounds.Height / 2) - (Me.Height / 2)
        Me.Left = (Screen.PrimaryScreen.Bounds.Width / 2) - (Me.Width / 2)

        e_dd.Items.Clear()
        Dim disks As New ManagementObjectSearcher("SELECT * FROM Win32_LogicalDisk ")

        For Each disk As ManagementObject In disks.Get
            ' DriveType 3 is a local fixed disk in Win32_LogicalDisk. Only those fill the drive
            ' list, while validation below also accepts type 2 (removable).
            If disk("DriveType") = 3 Then
                e_dd.Items.Add(disk("DeviceID"))
            End If
        Next
        'set golbal languge 0=french 1=english 2 = portuguese beta
        langue = 0 'par défaut
        file_name = My.Application.Info.DirectoryPath

        If Microsoft.VisualBasic.Right(file_name, 1) <> "\" Then
            file_name = file_name + "\"
        End If

        file_name = file_name + "langue.prm"
        Err.Clear()


        ' If langue.prm cannot be opened, Err.Number is non-zero and the language comes from the
        ' system code instead: "16" gives 2, "0c" gives 0, and any other code gives 1.
        FileOpen(1, file_name, OpenMode.Input)
        If Err.Number = 0 Then
            langue = LineInput(1)
        Else
            lang = GetSystemLanguage(2)
            If lang = "16" Then
                langue = 2
            ElseIf lang = "0c" Then
                langue = 0
            Else
                langue = 1
            End If
        End If
        ' FileClose runs even when the open failed; any error it raises is skipped.
        FileClose(1)
        'LICENCE
        file_name = My.Application.Info.DirectoryPath
        If Microsoft.VisualBasic.Right(file_name, 1) <> "\" Then
            file_name = file_name + "\"
        End If
        file_name = file_name + "serial.prm"
        Err.Clear()

        FileOpen(1, file_name, OpenMode.Input)
        ' A missing serial.prm leaves sn as the empty string it was declared with.
        If Err.Number = 0 Then sn = LineInput(1)
        FileClose(1)
        ' The box shows the serial exactly as stored, before decryption.
        uss.Text = sn
        ' decrypt turns each pair of stored characters into one character, so the stored serial is
        ' twice the length of appid plus the volume serial.
        sn = decrypt(Trim(sn))
        eval = 0
        disks = New ManagementObjectSearcher("SELECT * FROM Win32_LogicalDisk")
        For Each drive As ManagementObject In disks.Get
            If drive("DriveType") = 3 Or drive("DriveType") = 2 Then
                ' The match must be exact after trimming the volume serial. The first matching
                ' drive is selected in e_dd and its serial is shown in ulg, and Exit For stops the
                ' search there.
                If appid & Trim(drive("VolumeSerialNumber")) = sn Then
                    eval = 1
                    e_dd.Text = drive("DeviceID")
                    ulg.Text = Trim(drive("VolumeSerialNumber"))
                    Exit For
                End If
            End If
        Next
        ' If unlicensed, the serial box is emptied and the tall layout shows the licence panel. If
        ' licensed, the short layout is used and the trial warning is hidden.
        If eval = 0 Then
            sn = ""
            uss.Text = ""
            Me.Height = 450
        Else
            Me.Height = 250
            alarme.Visible = False

        End If

        ' trad_me also writes the current langue back to langue.prm, so the language chosen at
        ' load is saved again.
        trad_me()

    End Sub

    ''' <summary>
    ''' The purchase link depends on langue; a value outside 0–2 leaves UrlMailto as it was before.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error Resume Next

        'Achat du logiciel
        If langue = 0 Then
            UrlMailto = paypal_fr
        End If
        If langue = 1 Then
            UrlMailto = paypal_us
        End If
        If langue = 2 Then
            UrlMailto = paypal_br
        End If
        WebEmailOpen(UrlMailto)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        On Error Resume Next
        'envoi des infos machine pour avoir un serial
        Dim message As String, sujet As String, WebEmail As String = ""
        ' ulg holds the volume serial of the selected drive, which is the value a serial is built
        ' from.
        message = "Disque Id:" & ulg.Text

        sujet = appid & " - Demande d'Enregistrement Licence"

        WebEmail = "admin@vendor.example"
        UrlMailto = "mailto:" & WebEmail & "?subject=" & sujet & "&body=" & message
        WebEmailOpen(UrlMailto)
    End Sub

    ''' <summary>
    ''' Undoes crypt pair by pair. Subtracting the position offset ((i+1)\2 Mod 22) from the flag
    ''' character gives 65 for an uppercase flag or 97 for a lowercase one. Together with whether
    ''' the code character is above 96, this recovers the remainder 0–3. Example: "rb" at i=1 gives
    ''' CB=98-1=97, and 114&gt;96, so CA=4*(122-114)+1=33, plus 32 gives 65 ("A").
    ''' </summary>
    Function decrypt(ByVal ch As String) As String
        Dim c As String = ""
        Dim CA As Integer, CB As Integer
        For i = 1 To Len(ch) Step 2
            CA = Asc(Mid(ch, i, 1))
            CB = Asc(Mid(ch, i + 1, 1)) - (((i + 1) \ 2) Mod 22)
            If CB = 65 Then
                If CA > 96 Then
                    CA = 4 * (122 - CA) + 3
                Else
                    CA = 4 * (90 - CA) + 2
                End If
            Else
                If CA > 96 Then
                    CA = 4 * (122 - CA) + 1
                Else
                    CA = 4 * (90 - CA)
                End If
            End If
            CA = CA + 32
            c = c & Chr(CA)
        Next
        Return (c)
    End Function

    ''' <summary>
    ''' Each character from 32 to 135 becomes two characters. The first is 90 or 122 minus
    ''' (code-32)\4, with 122 used for odd remainders. The second is a flag letter whose case shows
    ''' remainder 2–3 versus 0–1 and whose offset is i Mod 22. Example: "A" gives 33, remainder 1,
    ''' so 122-8=114 ("r"), with flag 1+97=98 ("b").
    ''' </summary>
    Function crypt(ByVal ch As String) As String
        Dim c As String = ""
        Dim CA As Integer, CB As Integer, x As Integer, CF As Integer
        For i = 1 To Len(ch)
            CA = Asc(Mid(ch, i, 1))
            CB = CA
            If CA >= 32 And CA <= 135 Then
                CB = CA - 32
                x = CB Mod 4
                If x = 0 Then
                    CB = 90 - (CB \ 4)
                    CF = (i Mod 22) + 97
                End If
                If x = 1 Then
                    CB = 122 - (CB \ 4)
                    CF = (i Mod 22) + 97
                End If
                If x = 2 Then
                    CB = 90 - (CB \ 4)
                    CF = (i Mod 22) + 65
                End If
                If x = 3 Then
                    CB = 122 - (CB \ 4)
                    CF = (i Mod 22) + 65
                End If
            End If
            c = c & Chr(CB) & Chr(CF)
        Next
        Return (c)
    End Function

    Private Sub Commande2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Commande2.Click
        On Error Resume Next
        'pour tests modif à ce stade
        If Trim(uss.Text) = "Riscada10" Then
            uss.Text = crypt(appid & Trim(ulg.Text))
        End If
        ' The box content is written as typed, and splash_Load reads it back with LineInput and
        ' decrypts it, so it must hold the encrypted form.
        file_name = My.Application.Info.DirectoryPath
        If Microsoft.VisualBasic.Right(file_name, 1) <> "\" Then
            file_name = file_name + "\"
        End If
        file_name = file_name + "serial.prm"

        Err.Clear()
        FileOpen(1, file_name, OpenMode.Output)
        Print(1, uss.Text)
        FileClose(1)

        ' Rerunning the load handler refills the drive list, checks the new serial and sets eval
        ' and the form height again.
        splash_Load(Me, New System.EventArgs)
    End Sub

    ''' <summary>
    ''' Each language item sets langue and calls trad_me, which saves the choice and relabels the
    ''' form.
    ''' </summary>
    Private Sub ln_0_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ln_0.Click
        On Error Resume Next

        langue = 0
        trad_me()
    End Sub

    Private Sub ln_1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ln_1.Click
        On Error Resume Next

        langue = 1
        trad_me()
    End Sub

    Private Sub ln_2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ln_2.Click
        On Error Resume Next

        langue = 2
        trad_me()
    End Sub

    Private Sub e_dd_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles e_dd.SelectedIndexChanged
        On Error Resume Next

        ' Searches all logical disks rather than the list's own items, and shows the matching
        ' drive's volume serial in ulg for the email request.
        Dim disks As New ManagementObjectSearcher("SELECT * FROM Win32_LogicalDisk")
        For Each disk As ManagementObject In disks.Get
            If disk("DeviceID") = e_dd.Text Then
                ulg.Text = disk("VolumeSerialNumber")
            End If
        Next
    End Sub

    Private Sub email_sup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles email_sup.Click
        On Error Resume Next
        WebEmailOpen("mailto:support@vendor.example")
    End Sub
    Private Sub site_web_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles site_web.Click
        On Error Resume Next
        WebEmailOpen("http://www.vendor.example")
    End Sub
    ''' <summary>
    ''' Saves langue first and then relabels. A value outside 0–2 changes no text, but the version
    ''' is still appended to Label2.
    ''' </summary>
    Sub trad_me()
        On Error Resume Next
        'changer le language dans la langue liste
        file_name = My.Application.Info.DirectoryPath
        If Microsoft.VisualBasic.Right(file_name, 1) <> "\" Then
            file_name = file_name & "\"
        End If
        file_name = file_name + "langue.prm"
        Err.Clear()
        FileOpen(1, file_name, OpenMode.Output)
        Print(1, langue)
        FileClose(1)

        If langue = 0 Then
            Label1.Text = apptitle_fr
            alarme.Text = "Version d'évaluation - Certaines fonctions sont désactivées"
            Button1.Text = "Entrer"
            Button2.Text = "Acheter"
            Button3.Text = "Email"
            Commande2.Text = "Valider"
            Etiquette27_14.Text = "N° de Série"
            Etiquette27_15.Text = "Lecteur"
            Frame5.Text = "Licence"
            Label2.Text = "Version"
            Label5.Text = "Achetez " & appid & " en ligne"
            Label7.Text = "Envoyez par email le numéro d'un de vos disques durs"
            Label8.Text = "Entrez le No de série que vous recevrez en retour par email"
            validation.Text = "Quitter"

            prix.Text = prix_fr & " €"
        End If

        If langue = 1 Then
            Label1.Text = apptitle_us
            alarme.Text = "Trial Version - Some functions are disabled"
            Button1.Text = "Enter"
            Button2.Text = "Buy"
            Button3.Text = "Email"
            Commande2.Text = "Ok"
            Etiquette27_14.Text = "Serial No"
            Etiquette27_15.Text = "Drive"
            Frame5.Text = "License"
            Label2.Text = "Version"
            Label5.Text = "Buy " & appid & " online"
            Label7.Text = "Send by email an HDD Serial No"
            Label8.Text = "Enter The Serial No you receive by email"
            validation.Text = "Quit"

            prix.Text = prix_us & " $"

        End If

        If langue = 2 Then
            Label1.Text = apptitle_br
            alarme.Text = "Versão de avaliação - Alguns recursos estão desabilitados"
            Button1.Text = "Entrar"
            Button2.Text = "Comprar"
            Button3.Text = "E-mail"
            Commande2.Text = "Validação"
            Etiquette27_14.Text = "Núm de série"
            Etiquette27_15.Text = "Drive"
            Frame5.Text = "Licença"
            Label2.Text = "Versão"
            Label5.Text = "Comprar " & appid & " online"
            Label7.Text = "Enviar por e-mail o número de um dos seus discos rígidos"
            Label8.Text = "Digite o número de série que você recebe por e-mail"
            validation.Text = "Sair"

            prix.Text = prix_br & " R$"

        End If
        ' The version is appended after the language blocks, and each block first resets Label2 to
        ' the bare word, so repeated calls do not stack version numbers; the format is
        ' major.minor.revision.
        Label2.Text = Label2.Text & " " & Trim(Str(My.Application.Info.Version.Major)) & "." & Trim(Str(My.Application.Info.Version.Minor)) & "." & Trim(Str(My.Application.Info.Version.Revision))


    End Sub

End Class
