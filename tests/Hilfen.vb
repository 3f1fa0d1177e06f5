''' <summary>
''' What a player does besides pressing buttons: clicking any control, and waiting while the
''' form's timers run.
''' </summary>
Module Hilfen

    Sub Klick(ByVal ziel As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ziel, {EventArgs.Empty})
    End Sub

    Sub Warten(ByVal bedingung As Func(Of Boolean))
        Dim ende = Date.Now.AddSeconds(5)
        Do Until bedingung() OrElse Date.Now > ende
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

End Module
