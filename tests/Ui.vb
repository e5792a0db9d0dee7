<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows on the test's own thread: a timer, which runs inside the modal
''' loops, hands the next window that opens to the action that deals with it.
''' </summary>
Module Ui
    Sub New()
        Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
        WindowsFormsSynchronizationContext.AutoInstall = False
    End Sub

    ''' <summary>Runs act on the first open window of that title (or name, or type name) to appear.</summary>
    Public Sub WhenShown(title As String, act As Action(Of Form))
        Dim known = Application.OpenForms.Cast(Of Form).ToList
        Dim timer As New Timer With {.Interval = 200}
        Dim tries = 0
        AddHandler timer.Tick, Sub()
                                   tries += 1
                                   Dim shown = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) Not known.Contains(f) AndAlso f.Visible AndAlso (f.Text = title OrElse f.Name = title OrElse f.GetType.Name = title))
                                   If shown Is Nothing AndAlso tries < 300 Then Return
                                   timer.Stop()
                                   timer.Dispose()
                                   If shown IsNot Nothing Then act(shown)
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' Clicks a button that opens a window of type T, runs act on that window, closes it and
    ''' rethrows what act threw.
    ''' </summary>
    Public Sub Use(Of T As Form)(button As Button, act As Action(Of T))
        Dim shown As Form = Nothing
        Dim failure As Exception = Nothing
        WhenShown(GetType(T).Name, Sub(f)
                                       shown = f
                                       Try
                                           act(DirectCast(f, T))
                                       Catch ex As Exception
                                           failure = ex
                                       End Try
                                       f.Close()
                                   End Sub)
        button.PerformClick()
        If shown IsNot Nothing Then shown.Dispose()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        Assert.NotNull(shown)
    End Sub

    ''' <summary>Clicks a button and returns the text of the message box or MessagePresenter it opens.</summary>
    Public Function Message(button As Button, Optional window As String = "MessageBoxForm") As String
        Dim text As String = Nothing
        WhenShown(window, Sub(shown)
                              text = If(window = "MessageBoxForm", MessageText(shown), Box(shown, "txtMessage").Text)
                              shown.Close()
                          End Sub)
        button.PerformClick()
        Return text
    End Function

    ''' <summary>
    ''' Clicks a button and answers the message boxes it opens in turn, each with the button of
    ''' that caption ("Yes", "No", "OK"); returns their texts.
    ''' </summary>
    Public Function Replies(button As Button, ParamArray answers() As String) As List(Of String)
        Dim texts As New List(Of String)
        Dim answerNext As Action = Nothing
        answerNext = Sub()
                         If texts.Count = answers.Length Then Return
                         WhenShown("MessageBoxForm", Sub(shown)
                                                         texts.Add(MessageText(shown))
                                                         Dim reply = answers(texts.Count - 1)
                                                         answerNext()
                                                         shown.Controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = reply).PerformClick()
                                                     End Sub)
                     End Sub
        answerNext()
        button.PerformClick()
        Return texts
    End Function

    ''' <summary>The text of a message box (Mono's MessageBoxForm).</summary>
    Public Function MessageText(shown As Form) As String
        Return CStr(shown.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(shown))
    End Function

    ''' <summary>A control of a window by its name.</summary>
    Public Function Box(window As Form, name As String) As Control
        Return window.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Shows the main window as the program does, and lets its Load run.</summary>
    Public Function MainWindow() As WSBildirim
        Dim main As New WSBildirim
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>The main window after Bağlan, with the registry stand-in's user and the SQL Server stand-in.</summary>
    Public Function SignedIn(Optional userName As String = "11111111111", Optional password As String = "Sifre1", Optional servicePassword As String = "Kod1") As WSBildirim
        Settings("HAL").SetValue("UserName", userName)
        Settings("HAL").SetValue("Password", password)
        Settings("HAL").SetValue("ServicePassword", servicePassword)
        Dim main = MainWindow()
        Baglan(main)
        Return main
    End Function

    ''' <summary>Presses Bağlan with the login and database the SQL Server stand-in serves, and the given password.</summary>
    Public Sub Baglan(main As WSBildirim, Optional sqlPassword As String = "")
        main.txt_sqlServer.Text = "(LOCAL)"
        main.txt_sqlDatabase.Text = "BUSINESS"
        main.txt_sqlLoginName.Text = "SA"
        main.txt_sqlPassword.Text = sqlPassword
        main.btnBaglan.PerformClick()
    End Sub

    Public Function Settings(name As String) As RegistryKey
        Return Registry.LocalMachine.CreateSubKey("Software").CreateSubKey("FENNOVEL").CreateSubKey(name)
    End Function
End Module
