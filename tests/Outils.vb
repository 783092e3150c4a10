' What the tests share: the main window opened as the program opens it, behind the splash, the
' modal windows answered, and the lines that the winmm stand-in writes.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Outils
    Private ReadOnly fichierJournal As String = IO.Path.Combine(IO.Path.GetTempPath(), "zalnovo-tests-winmm.log")
    Private actionModale As Action(Of Form)

    ''' <summary>
    ''' Shows a new main window; its Load shows the splash, which closes through Enter once
    ''' surSplash, if given, has done its work on it.
    ''' </summary>
    Function Ouvre(Optional ByVal surSplash As Action(Of Form) = Nothing) As Matrix
        Environment.SetEnvironmentVariable("WINMM_LOG", fichierJournal)
        Dim m As New Matrix
        AvecModale(AddressOf m.Show, surSplash)
        Return m
    End Function

    ''' <summary>
    ''' Runs quoi; the modal window that it opens gets surModale, then closes: a splash through its
    ''' Enter button, any other window (a file dialog) with Cancel.
    ''' </summary>
    Sub AvecModale(ByVal quoi As Action, Optional ByVal surModale As Action(Of Form) = Nothing)
        actionModale = surModale
        AddHandler Application.Idle, AddressOf RepondModale
        quoi()
        RemoveHandler Application.Idle, AddressOf RepondModale
    End Sub

    Private Sub RepondModale(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.Modal AndAlso f.Visible Then
                If actionModale IsNot Nothing Then actionModale(f)
                actionModale = Nothing
                If TypeOf f Is splash Then
                    CType(f, splash).Button1.PerformClick()
                Else
                    f.DialogResult = DialogResult.Cancel
                End If
            End If
        Next
    End Sub

    ''' <summary>The lines the winmm stand-in wrote since the last call.</summary>
    Function Journal() As String()
        Dim lignes As String() = {}
        If IO.File.Exists(fichierJournal) Then
            lignes = IO.File.ReadAllLines(fichierJournal)
            IO.File.Delete(fichierJournal)
        End If
        Return lignes
    End Function

    ''' <summary>Raises an event as the running program would, through its On method (OnTick, OnClick).</summary>
    Sub Declenche(ByVal o As Object, ByVal methode As String)
        o.GetType().GetMethod(methode, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(o, {EventArgs.Empty})
    End Sub
End Module
