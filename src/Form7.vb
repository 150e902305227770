' Works in three steps: the user types a base damage and picks a count from 1 to 4, presses
' Continue to reveal that many bonus boxes and the Calculate button, then presses Calculate to see
' the total. Clear undoes all of it. The form keeps no fields of its own; every value lives in its
' controls.
Public Class Form7

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Puts the form back to its opening state, with only the base box, the count box and Continue
    ''' showing, and wipes every entered value.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtBase.Text = ""
        cboAmount.Text = ""
        lblSynOne.Visible = False
        txtSynOne.Visible = False
        txtSynOne.Text = ""
        lblSynTwo.Visible = False
        txtSynTwo.Visible = False
        txtSynTwo.Text = ""
        lblSynThree.Visible = False
        txtSynThree.Visible = False
        txtSynThree.Text = ""
        lblSynFour.Visible = False
        txtSynFour.Visible = False
        txtSynFour.Text = ""
        lblDamage.Text = ""
        btnCalc.Visible = False
        lblDamage.Visible = False
    End Sub

    Private Sub btnCont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCont.Click
        ' Continue does nothing until a count is in the box; then Calculate appears, whatever count
        ' was chosen.
        If Not IsNumeric(cboAmount.Text) Then Exit Sub
        btnCalc.Visible = True

        ' The combo text is turned into a number for each comparison, so "2" and "2.0" both pick
        ' the second branch. Each branch sets all eight controls, so lowering the count hides
        ' boxes that were opened earlier.
        If cboAmount.Text = 1 Then

            lblSynOne.Visible = True
            txtSynOne.Visible = True
            lblSynTwo.Visible = False
            txtSynTwo.Visible = False
            lblSynThree.Visible = False
            txtSynThree.Visible = False
            lblSynFour.Visible = False
            txtSynFour.Visible = False

        ElseIf cboAmount.Text = 2 Then

            lblSynOne.Visible = True
            txtSynOne.Visible = True
            lblSynTwo.Visible = True
            txtSynTwo.Visible = True
            lblSynThree.Visible = False
            txtSynThree.Visible = False
            lblSynFour.Visible = False
            txtSynFour.Visible = False

        ElseIf cboAmount.Text = 3 Then

            lblSynOne.Visible = True
            txtSynOne.Visible = True
            lblSynTwo.Visible = True
            txtSynTwo.Visible = True
            lblSynThree.Visible = True
            txtSynThree.Visible = True
            lblSynFour.Visible = False
            txtSynFour.Visible = False

        ElseIf cboAmount.Text = 4 Then

            lblSynOne.Visible = True
            txtSynOne.Visible = True
            lblSynTwo.Visible = True
            txtSynTwo.Visible = True
            lblSynThree.Visible = True
            txtSynThree.Visible = True
            lblSynFour.Visible = True
            txtSynFour.Visible = True
        End If
    End Sub

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click

        lblDamage.Visible = True
        'The base and each bonus box that is shown and filled must hold a number
        Dim allNumbers As Boolean = IsNumeric(txtBase.Text)
        For Each box As System.Windows.Forms.TextBox In New System.Windows.Forms.TextBox() {txtSynOne, txtSynTwo, txtSynThree, txtSynFour}
            If box.Visible And box.Text <> "" And Not IsNumeric(box.Text) Then allNumbers = False
        Next
        If Not allNumbers Then
            lblDamage.Text = "Please enter a number in each box"
            Exit Sub
        End If
        'Get value of the txtBase textbox and convert it to an int
        Dim intBase As Integer = CInt(txtBase.Text)

        'Create variables for the synergy boxes (an empty or hidden box counts as zero)
        Dim intSynOne As Integer = CInt(If(txtSynOne.Visible And txtSynOne.Text <> "", txtSynOne.Text, "0"))
        Dim intSynTwo As Integer = CInt(If(txtSynTwo.Visible And txtSynTwo.Text <> "", txtSynTwo.Text, "0"))
        Dim intSynThree As Integer = CInt(If(txtSynThree.Visible And txtSynThree.Text <> "", txtSynThree.Text, "0"))
        Dim intSynFour As Integer = CInt(If(txtSynFour.Visible And txtSynFour.Text <> "", txtSynFour.Text, "0"))

        'Declare the Needed Variables
        Dim intOne As Integer
        Dim intTwo As Integer
        Dim intThree As Integer
        Dim intFour As Integer
        Dim intFinal As Integer

        ' Each bonus is a share of the base alone and is rounded to a whole number by itself. For
        ' a base of 200 with bonuses of 25 and 10, the shares are 50 and 20.
        intOne = CInt(intBase * (intSynOne * 0.01))
        intTwo = CInt(intBase * (intSynTwo * 0.01))
        intThree = CInt(intBase * (intSynThree * 0.01))
        intFour = CInt(intBase * (intSynFour * 0.01))

        ' Bonuses are added and never compound: 200 + 50 + 20 gives 270.
        intFinal = intBase + intOne + intTwo + intThree + intFour
        lblDamage.Text = intFinal & " total damage"


    End Sub
End Class
