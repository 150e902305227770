' Turns the typed level and shield block percentage into a required-dexterity figure, shown in
' lblDex when Calculate is clicked.
Public Class Form5
	Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

#End Region

	Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
		Dim intLvl As Integer
		Dim intBlock As Integer
		If Not IsNumeric(txtLvl.Text) OrElse Not IsNumeric(txtBlock.Text) OrElse CInt(txtBlock.Text) = 0 Then
			lblDex.Text = "Please enter a number in each box, and a block that is not zero"
			Exit Sub
		End If
		intLvl = txtLvl.Text
		intBlock = txtBlock.Text
		' Example: level 80 and block 60 give 80 * 2 * 75 = 12000, divided by 60 is 200, and 215
		' is shown. A fraction rounds up, so level 81 needs 202.5, that is 203, and 218 is shown.
		Dim intDexAboveBase As Integer = Math.Ceiling((intLvl * 2 * 75) / intBlock)
		Dim intDexRequired As Integer = intDexAboveBase + 15
		lblDex.Text = intDexRequired & " dexterity required for maximum blocking"

	End Sub
End Class
