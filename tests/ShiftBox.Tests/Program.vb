<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Opens the main window as the program does, so its Load joins the page handlers.</summary>
Friend Module Program
    Function OpenMain() As main
        Dim form As New main()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Clicks a control as the mouse would: its own OnClick checks it and raises Click.</summary>
    Sub ClickOn(ByVal target As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub
End Module
