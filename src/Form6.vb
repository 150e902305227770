' Runs when Calculate is clicked: reads the five text boxes, combines them into a maximum mana
' total and shows it in the bordered result label.
Public Class Form6
    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        Dim ctm, lev, ta, mana As Integer
        Dim ed As Double
        If Not (IsNumeric(txtX1.Text) And IsNumeric(txtX2.Text) And IsNumeric(txtY.Text) And IsNumeric(txtE.Text) And IsNumeric(txtC.Text)) Then
            Me.lblMana.Text = "Please enter a number in each box"
            Exit Sub
        End If
        ta = CInt(txtX1.Text)
        lev = CInt(txtX2.Text)
        ' Only the flat sum of the first two boxes gets the percentage bonus below; lev is then
        ' reused for the per-level item mana.
        ta = ta + lev
        ' Turns the typed percentage into a fraction, so 20 becomes 0.2.
        ed = CDbl(txtY.Text) * 0.01
        ctm = CInt(txtE.Text)
        lev = CInt(txtC.Text)
        ' Each energy point counts as two mana, and CInt rounds the result to an integer. For
        ' example, inputs 100, 50, 20, 10 and 30 give 150 times 1.2 plus 20 plus 30, which is 230.
        mana = CInt(ta * (1 + ed) + (2 * ctm) + lev)
        Me.lblMana.Text = "The total mana is " & mana
    End Sub
End Class
