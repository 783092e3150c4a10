' What the tests share: the main window opened as the program opens it, behind the splash, and
' the lines that the winmm stand-in writes.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Outils
    Private ReadOnly fichierJournal As String = IO.Path.Combine(IO.Path.GetTempPath(), "zalnovo-tests-winmm.log")
    Private actionSplash As Action(Of splash)

    ''' <summary>
    ''' Shows a new main window; its Load shows the splash, which quits through Enter once
    ''' surSplash, if given, has done its work on it.
    ''' </summary>
    Function Ouvre(Optional ByVal surSplash As Action(Of splash) = Nothing) As Matrix
        Environment.SetEnvironmentVariable("WINMM_LOG", fichierJournal)
        actionSplash = surSplash
        AddHandler Application.Idle, AddressOf FermeSplash
        Dim m As New Matrix
        m.Show()
        RemoveHandler Application.Idle, AddressOf FermeSplash
        Return m
    End Function

    Private Sub FermeSplash(ByVal sender As Object, ByVal e As EventArgs)
        For Each s As splash In Application.OpenForms.OfType(Of splash)().ToList()
            If s.Visible Then
                If actionSplash IsNot Nothing Then actionSplash(s)
                actionSplash = Nothing
                s.Button1.PerformClick()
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
