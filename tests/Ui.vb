<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows on the test's own thread: a timer, which runs inside the modal
''' loops, hands the next window that opens to the action that deals with it.
''' </summary>
Module Ui
    ''' <summary>Runs act on the first open window of that title (or type name) to appear.</summary>
    Public Sub WhenShown(title As String, act As Action(Of Form))
        Dim known = Application.OpenForms.Cast(Of Form).ToList
        Dim timer As New Timer With {.Interval = 200}
        Dim tries = 0
        AddHandler timer.Tick, Sub()
                                   tries += 1
                                   Dim shown = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) Not known.Contains(f) AndAlso f.Visible AndAlso (f.Text = title OrElse f.GetType.Name = title))
                                   If shown Is Nothing AndAlso tries < 300 Then Return
                                   timer.Stop()
                                   timer.Dispose()
                                   If shown IsNot Nothing Then act(shown)
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>The text of a message box (Mono's MessageBoxForm).</summary>
    Public Function MessageText(box As Form) As String
        Return CStr(box.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
    End Function

    ''' <summary>Shows the main window as the program does, and lets its Load run.</summary>
    Public Function MainWindow() As WSBildirim
        Dim main As New WSBildirim
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    Public Function Settings(name As String) As RegistryKey
        Return Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey(name)
    End Function
End Module
