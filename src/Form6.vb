' Runs when Calculate is clicked: reads the five text boxes, combines them into a maximum mana
' total and shows it in the bordered result label.
Public Class Form6
    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        Dim itemEnergy, levelMana, flatMana, mana As Integer
        Dim maxManaBonus As Double
        If Not (IsNumeric(txtItemMana.Text) And IsNumeric(txtLevelMana.Text) And IsNumeric(txtMaxManaPercent.Text) And IsNumeric(txtItemEnergy.Text) And IsNumeric(txtManaPerLevel.Text)) Then
            Me.lblMana.Text = "Please enter a number in each box"
            Exit Sub
        End If
        flatMana = CInt(txtItemMana.Text)
        levelMana = CInt(txtLevelMana.Text)
        ' Only the flat sum of the first two boxes gets the percentage bonus below; levelMana is
        ' then reused for the per-level item mana.
        flatMana = flatMana + levelMana
        ' Turns the typed percentage into a fraction, so 20 becomes 0.2.
        maxManaBonus = CDbl(txtMaxManaPercent.Text) * 0.01
        itemEnergy = CInt(txtItemEnergy.Text)
        levelMana = CInt(txtManaPerLevel.Text)
        ' Each energy point counts as two mana, and CInt rounds the result to an integer. For
        ' example, inputs 100, 50, 20, 10 and 30 give 150 times 1.2 plus 20 plus 30, which is 230.
        mana = CInt(flatMana * (1 + maxManaBonus) + (2 * itemEnergy) + levelMana)
        Me.lblMana.Text = "The total mana is " & mana
    End Sub
End Class
