Module controle
    ' eval is 1 in a licensed copy, else 0; langue is 0 French, 1 English, 2 Portuguese.
    Public eval As Integer
    Public langue As Integer
    Public appid As String = ""
    Public apptitle_fr As String = ""
    Public apptitle_us As String = ""
    Public apptitle_br As String = ""
    Public paypal_fr As String = ""
    Public paypal_us As String = ""
    Public paypal_br As String = ""
    Public prix_fr As String = ""
    Public prix_us As String = ""
    Public prix_br As String = ""
    Public UrlMailto As String = ""

    ''' <summary>
    ''' Reads the parameters from zalnovo.prm in the program's folder, one "name=value" a line.
    ''' </summary>
    Public Sub init_lib()
        On Error Resume Next
        Dim ligne, nom, valeur As String
        Dim n As Integer = FreeFile()
        FileOpen(n, IO.Path.Combine(My.Application.Info.DirectoryPath, "zalnovo.prm"), OpenMode.Input)
        Do While Not EOF(n)
            ligne = LineInput(n)
            nom = Trim(Split(ligne, "=")(0))
            valeur = Trim(Mid(ligne, InStr(ligne, "=") + 1))
            Select Case nom
                Case "appid" : appid = valeur
                Case "apptitle_fr" : apptitle_fr = valeur
                Case "apptitle_us" : apptitle_us = valeur
                Case "apptitle_br" : apptitle_br = valeur
                Case "paypal_fr" : paypal_fr = valeur
                Case "paypal_us" : paypal_us = valeur
                Case "paypal_br" : paypal_br = valeur
                Case "prix_fr" : prix_fr = valeur
                Case "prix_us" : prix_us = valeur
                Case "prix_br" : prix_br = valeur
            End Select
        Loop
        FileClose(n)
    End Sub

    ''' <summary>
    ''' Hands a web or mailto address to the system's browser or mail client.
    ''' </summary>
    Public Sub WebEmailOpen(ByVal url As String)
        On Error Resume Next
        If Environment.OSVersion.Platform = PlatformID.Win32NT Then
            Process.Start(url)
        Else
            ' Mono cannot shell-execute an address.
            Process.Start("xdg-open", """" & url & """")
        End If
    End Sub

    ''' <summary>
    ''' The system language's primary id (the low ten bits of its LCID) as n lower-case hex digits:
    ''' "0c" for French, "16" for Portuguese, "09" for English.
    ''' </summary>
    Public Function GetSystemLanguage(ByVal n As Integer) As String
        Return LCase(Right(StrDup(n, "0") & Hex(Globalization.CultureInfo.InstalledUICulture.LCID And &H3FF), n))
    End Function
End Module
