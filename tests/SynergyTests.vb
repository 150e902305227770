' The synergy calculator: base and count, Continue, the bonus boxes, Calculate and Clear.
Module SynergyTests

    ''' <summary>
    ''' Opens the synergy window with base 200, picks the given count and presses Continue. Pick and
    ''' Press both pump messages, so the window has acted on the count before it is returned.
    ''' </summary>
    Private Function Continued(ByVal count As String) As Form
        Dim window = Open("btnSyn")
        Type(window, "txtBase", "200")
        Pick(window, "cboAmount", count)
        Press(window, "btnCont")
        Return window
    End Function

    ''' <summary>
    ''' The order of these names sets the order of the characters BoxesShown returns.
    ''' </summary>
    Private ReadOnly BonusBoxes As String() = {"txtSynOne", "txtSynTwo", "txtSynThree", "txtSynFour"}

    ''' <summary>
    ''' Gives one character per bonus box, "1" if visible and "0" if hidden; a count of 2 gives
    ''' "1100".
    ''' </summary>
    Private Function BoxesShown(ByVal window As Form) As String
        Return String.Concat(From box In BonusBoxes
                             Select If(Seen(window, box), "1", "0"))
    End Function

    Public Sub Base200WithBonuses25And10Gives270()
        Dim window = Continued("2")
        Equal("1100", BoxesShown(window), "bonus boxes shown")
        Equal(True, Seen(window, "btnCalc"), "Calculate shown")
        Type(window, "txtSynOne", "25")
        Type(window, "txtSynTwo", "10")
        Press(window, "btnCalc")
        Equal("270 total damage", Shows(window, "lblDamage"), "answer")
    End Sub

    Public Sub AnEmptyBonusBoxCountsAsZero()
        ' Only the first of the two shown boxes is filled; the second stays empty and still yields
        ' an answer.
        Dim window = Continued("2")
        Type(window, "txtSynOne", "25")
        Press(window, "btnCalc")
        Equal("250 total damage", Shows(window, "lblDamage"), "answer")
    End Sub

    Public Sub ALowerCountHidesTheBoxesOpenedBeforeAndLeavesThemOutOfTheTotal()
        Dim window = Continued("4")
        Equal("1111", BoxesShown(window), "four boxes")
        For Each box In BonusBoxes
            Type(window, box, "25")
        Next
        ' Lowering the count takes effect only after Continue is pressed again.
        Pick(window, "cboAmount", "1")
        Press(window, "btnCont")
        Equal("1000", BoxesShown(window), "one box")
        Press(window, "btnCalc")
        ' The three hidden boxes still hold 25, yet the expected 250 matches one box of 25 alone.
        Equal("250 total damage", Shows(window, "lblDamage"), "answer")
    End Sub

    Public Sub CalculateWithoutANumberInAShownBoxAsksForNumbers()
        Dim window = Continued("1")
        Type(window, "txtBase", "")
        Press(window, "btnCalc")
        Equal("Please enter a number in each box", Shows(window, "lblDamage"), "answer with no base")
        ' Restoring the base makes the word in the bonus box the only cause of the second message.
        Type(window, "txtBase", "200")
        Type(window, "txtSynOne", "ten")
        Press(window, "btnCalc")
        Equal("Please enter a number in each box", Shows(window, "lblDamage"), "answer with a word for a bonus")
    End Sub

    Public Sub ClearPutsTheFormBackToItsOpeningStateWhereContinueWaitsForACount()
        Dim window = Continued("3")
        Type(window, "txtSynOne", "25")
        Press(window, "btnCalc")
        Press(window, "btnClear")
        Equal("0000", BoxesShown(window), "bonus boxes shown")
        ' Joining the three texts gives "" only when all three are empty.
        Equal("", Shows(window, "txtBase") & Shows(window, "cboAmount") & Shows(window, "txtSynOne"), "values left")
        Equal(False, Seen(window, "btnCalc") OrElse Seen(window, "lblDamage"), "Calculate or answer shown")
        ' No count has been picked since Clear, so Continue must show no bonus boxes and no
        ' Calculate button.
        Press(window, "btnCont")
        Equal("0000", BoxesShown(window), "bonus boxes shown with no count")
        Equal(False, Seen(window, "btnCalc"), "Calculate shown with no count")
    End Sub

End Module
