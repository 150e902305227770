' Shows one class's cast-rate breakpoint list at a time. The seven lists come from the designer
' file, start hidden and sit at the same spot. Picking a class in the combo box reveals its list,
' and Reset hides every list.
Public Class Form8

    ''' <summary>
    ''' Matches the combo text exactly, so any other text, including empty, shows nothing. Lists
    ''' shown earlier stay visible, so BringToFront is what puts the chosen one on top: picking
    ''' Druid after Amazon covers Amazon.
    ''' </summary>
    Private Sub cboClass_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClass.SelectedIndexChanged
        'Shows the breakpoints for the chosen class
        If cboClass.Text = "Amazon" Then
            lstAmazon.Visible = True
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

    ''' <summary>
    ''' Clears the choice and hides all seven lists, so the next pick starts from a blank area.
    ''' </summary>
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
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
