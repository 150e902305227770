' The four one-step calculators: type the values, press Calculate, read the answer.
Module CalculatorTests

    ''' <summary>
    ''' Opens a fresh launcher and its Life Regen window; Open fails the test unless exactly one new
    ''' window appears, so later steps act on that window alone.
    ''' </summary>
    Public Sub LifeRegenOf512Gives50PerSecond()
        Dim window = Open("btnLifeRegen")
        Type(window, "txtLifeRegen", "512")
        Press(window, "btnLRCalc")
        ' Shows reads the label's Text, so the full sentence must match exactly, including the
        ' "point(s)" wording.
        Equal("50 life point(s) regenerated per second", Shows(window, "lblLifeRegenAns"), "answer")
    End Sub

    ''' <summary>
    ''' Here 600 maximum mana with 20 typed into the regen box is expected to give 6 per second.
    ''' </summary>
    Public Sub ManaRegenOf600At20PercentGives6PerSecond()
        Dim window = Open("btnManaRegen")
        Type(window, "txtMaxMana", "600")
        Type(window, "txtManaRegen", "20")
        ' Find searches only inside the given window, so the shared button name btnCalc never
        ' reaches another window's button.
        Press(window, "btnCalc")
        Equal("6 mana point(s) regenerated per second", Shows(window, "lblManaRegen"), "answer")
    End Sub

    Public Sub LifeRegenWithAnEmptyBoxAsksForANumber()
        Dim window = Open("btnLifeRegen")
        ' Nothing is typed, so the box keeps whatever the window opens with.
        Press(window, "btnLRCalc")
        Equal("Please enter a number", Shows(window, "lblLifeRegenAns"), "answer")
    End Sub

    Public Sub ManaRegenWithTextInsteadOfANumberAsksForNumbers()
        Dim window = Open("btnManaRegen")
        ' A word in just one of the two boxes is enough to get the request for numbers.
        Type(window, "txtMaxMana", "lots")
        Type(window, "txtManaRegen", "20")
        Press(window, "btnCalc")
        Equal("Please enter a number in each box", Shows(window, "lblManaRegen"), "answer")
    End Sub

    Public Sub MaxBlockingAtLevel80With60BlockNeeds215Dexterity()
        Dim window = Open("btnBlock")
        Type(window, "txtLvl", "80")
        Type(window, "txtBlock", "60")
        Press(window, "btnCalc")
        Equal("215 dexterity required for maximum blocking", Shows(window, "lblDex"), "answer")
        ' MenuItems is a non-generic collection, so Cast is needed before Count and All can be
        ' used.
        Dim shields = MenuItem(window, "Blocking References").MenuItems.Cast(Of MenuItem)()
        Equal(8, shields.Count(), "shields listed")
        ' MenuItem follows captions level by level with Single, so a missing or repeated caption
        ' at any level fails the test.
        Equal("Pally-84", MenuItem(window, "Blocking References", "Gerke's Sanctuary", "Pally-84").Text, "reference")
        Equal(True, shields.All(Function(s) s.MenuItems.Count > 0), "every shield has references")
    End Sub

    Public Sub MaxBlockingRoundsAFractionUpAndRefusesABlockOfZero()
        Dim window = Open("btnBlock")
        Type(window, "txtLvl", "81")
        Type(window, "txtBlock", "60")
        Press(window, "btnCalc")
        ' The assertion label names the fractional value 202.5, and 218 is the whole number
        ' expected for it.
        Equal("218 dexterity required for maximum blocking", Shows(window, "lblDex"), "answer for 202.5")
        ' The same window is reused, so level stays 81 and only the block changes; the second
        ' press overwrites the answer.
        Type(window, "txtBlock", "0")
        Press(window, "btnCalc")
        Equal("Please enter a number in each box, and a block that is not zero", Shows(window, "lblDex"), "answer for block 0")
    End Sub

    Public Sub MaxManaWithAnEmptyBoxAsksForNumbers()
        Dim window = Open("btnMaxMana")
        Type(window, "txtItemMana", "100")
        Type(window, "txtLevelMana", "50")
        ' txtManaPerLevel is left untouched, so one of the five boxes is empty.
        Type(window, "txtMaxManaPercent", "20")
        Type(window, "txtItemEnergy", "10")
        Press(window, "btnCalc")
        Equal("Please enter a number in each box", Shows(window, "lblMana"), "answer")
    End Sub

    Public Sub MaxManaOfTheFiveBoxesTotals230()
        Dim window = Open("btnMaxMana")
        Type(window, "txtItemMana", "100")
        Type(window, "txtLevelMana", "50")
        Type(window, "txtMaxManaPercent", "20")
        Type(window, "txtItemEnergy", "10")
        Type(window, "txtManaPerLevel", "30")
        Press(window, "btnCalc")
        Equal("The total mana is 230", Shows(window, "lblMana"), "answer")
    End Sub

End Module
