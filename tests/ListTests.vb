' The reference lists: cast rate and skill cooldown by class, and the rune recipes.
Module ListTests

    Private ReadOnly Classes As String() = {"Amazon", "Assassin", "Barbarian", "Druid", "Necromancer", "Paladin", "Sorceress"}

    ''' <summary>
    ''' Picks every class in turn, then resets and picks the first again: the picked list is
    ''' shown on top each time, and Reset clears the choice and hides all seven.
    ''' </summary>
    Private Sub ListsFollowTheChosenClass(ByVal window As Form)
        For Each name In Classes
            Pick(window, "cboClass", name)
            Dim list = Find(Of ListBox)(window, "lst" & name)
            Equal(True, list.Visible, name & " shown")
            Equal(0, window.Controls.GetChildIndex(list), name & " on top")
        Next
        Press(window, "btnReset")
        Equal("", Shows(window, "cboClass"), "choice after Reset")
        Equal(False, Classes.Any(Function(name) Seen(window, "lst" & name)), "a list shown after Reset")
        Pick(window, "cboClass", "Amazon")
        Equal(True, Seen(window, "lstAmazon"), "Amazon shown after Reset")
    End Sub

    Public Sub CastRateShowsTheChosenClassBreakpoints()
        ListsFollowTheChosenClass(Open("btnCast"))
    End Sub

    Public Sub SkillCooldownShowsTheChosenClassDelays()
        ListsFollowTheChosenClass(Open("btnCooldown"))
    End Sub

    Public Sub RuneUppingShowsTheRecipes()
        Dim window = Open("btnRuneUpping")
        Dim recipes = Find(Of ListBox)(window, "ListBox1")
        Equal(23, recipes.Items.Count, "recipes")
        Equal("3 Thul Runes + 1 Chipped Topaz = Amn Rune", recipes.Items(0), "first recipe")
        Equal(True, recipes.Visible, "list shown")
    End Sub

End Module
