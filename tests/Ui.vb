' Drives the program's windows as a person would: starts a launcher, presses buttons and menu
' items, types into boxes, picks from combo boxes and reads what labels and lists then show.
Module Ui

    Function Launch() As Form
        Dim launcher As New D2Utility.Form1
        launcher.Show()
        Return launcher
    End Function

    ''' <summary>Runs the action and returns the one window that it opened.</summary>
    Function Opened(ByVal action As Action) As Form
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        action()
        Application.DoEvents()
        Dim shown = Application.OpenForms.Cast(Of Form)().Except(before).ToList()
        Equal(1, shown.Count, "windows opened")
        Return shown(0)
    End Function

    ''' <summary>Starts a launcher and presses one of its buttons.</summary>
    Function Open(ByVal buttonName As String) As Form
        Dim launcher = Launch()
        Return Opened(Sub() Press(launcher, buttonName))
    End Function

    Function Find(Of T As Control)(ByVal window As Form, ByVal name As String) As T
        Dim found = window.Controls.Find(name, True)
        Equal(1, found.Length, window.Name & " controls named " & name)
        Return DirectCast(found(0), T)
    End Function

    Function MenuItem(ByVal window As Form, ByVal ParamArray path() As String) As MenuItem
        Dim items = window.Menu.MenuItems
        Dim item As MenuItem = Nothing
        For Each caption In path
            item = items.Cast(Of MenuItem)().Single(Function(i) i.Text = caption)
            items = item.MenuItems
        Next
        Return item
    End Function

    Sub Press(ByVal window As Form, ByVal buttonName As String)
        Find(Of Button)(window, buttonName).PerformClick()
        Application.DoEvents()
    End Sub

    Sub Type(ByVal window As Form, ByVal boxName As String, ByVal text As String)
        Find(Of TextBox)(window, boxName).Text = text
    End Sub

    Sub Pick(ByVal window As Form, ByVal comboName As String, ByVal item As String)
        Find(Of ComboBox)(window, comboName).SelectedItem = item
        Application.DoEvents()
    End Sub

    Function Shows(ByVal window As Form, ByVal name As String) As String
        Return Find(Of Control)(window, name).Text
    End Function

    Function Seen(ByVal window As Form, ByVal name As String) As Boolean
        Return Find(Of Control)(window, name).Visible
    End Function

    Sub Equal(ByVal expected As Object, ByVal actual As Object, ByVal what As String)
        If Not Object.Equals(expected, actual) Then
            Throw New Exception(what & ": expected <" & Convert.ToString(expected) & "> but was <" & Convert.ToString(actual) & ">")
        End If
    End Sub

End Module
