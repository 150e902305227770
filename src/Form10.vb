' Shows the skill-delay list for the class picked in the combo box and hides all of them on reset.
' The seven lists share one location and size, so showing one means making it visible and raising
' it above the rest.
Public Class Form10

    Private Sub cboClass_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClass.SelectedIndexChanged
        If cboClass.Text = "Amazon" Then
            lstAmazon.Visible = True
            ' Lists shown earlier stay visible underneath, so picking Amazon then Druid leaves
            ' both shown with Druid on top.
            lstAmazon.BringToFront()
        ElseIf cboClass.Text = "Assassin" Then
            lstAssassin.Visible = True
            lstAssassin.BringToFront()
        ElseIf cboClass.Text = "Barbarian" Then
            lstBarbarian.Visible = True
            lstBarbarian.BringToFront()
        ElseIf cboClass.Text = "Druid" Then
            lstDruid.Visible = True
            lstDruid.BringToFront()
        ElseIf cboClass.Text = "Necromancer" Then
            lstNecromancer.Visible = True
            lstNecromancer.BringToFront()
        ElseIf cboClass.Text = "Paladin" Then
            lstPaladin.Visible = True
            lstPaladin.BringToFront()
        ElseIf cboClass.Text = "Sorceress" Then
            lstSorceress.Visible = True
            lstSorceress.BringToFront()
        End If
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        ' Every list is hidden here since picking a class never hides one.
        cboClass.Text = ""
        lstAmazon.Visible = False
        lstAssassin.Visible = False
        lstBarbarian.Visible = False
        lstDruid.Visible = False
        lstNecromancer.Visible = False
        lstPaladin.Visible = False
        lstSorceress.Visible = False
    End Sub
End Class
