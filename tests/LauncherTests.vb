' The launcher's buttons and menus, and the About window that its menu opens.
Module LauncherTests

    Public Sub EachButtonOpensANewWindowOfItsOwnEveryClick()
        Dim launcher = Launch()
        Dim windows As New Dictionary(Of String, Type) From {
            {"btnLifeRegen", GetType(D2Utility.Form3)}, {"btnManaRegen", GetType(D2Utility.Form4)},
            {"btnBlock", GetType(D2Utility.Form5)}, {"btnMaxMana", GetType(D2Utility.Form6)},
            {"btnSyn", GetType(D2Utility.Form7)}, {"btnCast", GetType(D2Utility.Form8)},
            {"btnRuneUpping", GetType(D2Utility.Form9)}, {"btnCooldown", GetType(D2Utility.Form10)}}
        For Each button In windows
            Dim first = Opened(Sub() Press(launcher, button.Key))
            Dim second = Opened(Sub() Press(launcher, button.Key))
            Equal(button.Value, first.GetType(), button.Key & " opens")
            Equal(button.Value, second.GetType(), button.Key & " pressed again opens")
        Next
    End Sub

    ''' <summary>
    ''' Starts the program as its own start does and presses File > Exit once the launcher is up;
    ''' the start returning is the program ending. A program still running half a second later is
    ''' stopped, and the test fails.
    ''' </summary>
    Public Sub FileExitEndsTheProgram()
        Dim ticks = 0
        Dim timer As New Timer With {.Interval = 500}
        AddHandler timer.Tick, Sub()
                                   ticks += 1
                                   Dim launcher = Application.OpenForms.OfType(Of D2Utility.Form1)().FirstOrDefault()
                                   If ticks > 1 Then
                                       Application.ExitThread()
                                   ElseIf launcher IsNot Nothing Then
                                       MenuItem(launcher, "File", "Exit").PerformClick()
                                   End If
                               End Sub
        timer.Start()
        GetType(D2Utility.Form1).GetMethod("Main").Invoke(Nothing, Nothing)
        timer.Dispose()
        Equal(1, ticks, "ticks until the program ended")
    End Sub

    Public Sub CtrlXClosesTheLauncher()
        Dim launcher = Launch()
        ' The key press reaches the menu's shortcut through the window's command-key handling.
        Dim message As New Message With {.HWnd = launcher.Handle, .Msg = &H100, .WParam = New IntPtr(Keys.X)}
        GetType(Form).GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(launcher, New Object() {message, Keys.Control Or Keys.X})
        Application.DoEvents()
        Equal(True, launcher.IsDisposed, "launcher closed")
    End Sub

    Public Sub AboutMenuShowsTheAboutLabels()
        Dim launcher = Launch()
        Dim about = Opened(Sub() MenuItem(launcher, "About", "About").PerformClick())
        Equal(GetType(D2Utility.Form2), about.GetType(), "About opens")
        For Each label In {"Label1", "Label2", "Label3"}
            Equal(True, Shows(about, label).Length > 0 AndAlso Seen(about, label), label & " shown")
        Next
    End Sub

End Module
