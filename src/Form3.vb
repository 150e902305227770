' Reads a life regeneration value on each Calculate click, scales it by 25/256 and shows life
' points regained per second.
Public Class Form3

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub btnLRCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLRCalc.Click
        Dim lifeRegen As Integer
        Dim perSecond As Single

        If Not IsNumeric(txtLifeRegen.Text) Then
            lblLifeRegenAns.Text = "Please enter a number"
            Exit Sub
        End If
        lifeRegen = txtLifeRegen.Text

        ' For example, an input of 512 gives 512 * 25 / 256 = 50.
        perSecond = lifeRegen * 25 / 256
        lblLifeRegenAns.Text = perSecond & " life point(s) regenerated per second"


    End Sub

End Class
