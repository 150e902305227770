' Reads maximum mana and the in-game regeneration percentage on each Calculate click, applies the
' regeneration formula and shows mana points regained per second in the answer label.
Public Class Form4

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        'Mana regen calculation
        'Manaregen in-game is expressed as a %
        'To obtain actually mana regenerated in points / second you
        ' must do the following
        ' Multiply maximum mana by 256, then divide that by 3000, 3000 is 
        ' a base regeneration figure that appears to be constant
        '
        ' From there multiply by 100 plus the percentage that is listed in game, 
        ' and finally divide by 100. (This gives you one quarter of the 
        ' mana regenerated every second.
        '
        ' Multiply this figure by 25 to obtain mana regenerated 
        ' per second and divide by 256

        Dim maxMana As Integer
        Dim manaRegen As Integer
        Dim ansMana As Single

        ' Both texts convert implicitly to Integer, so they are first checked to be numbers.
        If Not IsNumeric(txtMaxMana.Text) Or Not IsNumeric(txtManaRegen.Text) Then
            lblManaRegen.Text = "Please enter a number in each box"
            Exit Sub
        End If
        maxMana = txtMaxMana.Text
        manaRegen = txtManaRegen.Text

        ' The two 256 factors cancel, leaving maxMana * (100 + manaRegen) / 12000; for example,
        ' 600 mana at 20% gives 600 * 120 / 12000 = 6.
        ansMana = (((((256 * maxMana) / 3000) * (100 + manaRegen)) / 100) * 25 / 256)

        lblManaRegen.Text = ansMana & " mana point(s) regenerated per second"

    End Sub

End Class
