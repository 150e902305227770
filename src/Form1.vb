' Acts as the launcher window: every handler except Exit creates a new instance of another form
' and shows it without waiting, so the launcher stays usable while those windows are open. No
' state is passed to or shared with the opened forms. Exit closes this window.
Public Class Form1

    ''' <summary>
    ''' InitializeComponent creates the buttons and menu items, so it must run before any
    ''' Handles-bound event can fire.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        'Call up the About Form when this menu item is clicked
        Dim About As Form2 = New Form2
        ' Show returns at once rather than blocking, so each click opens another About window
        ' instead of reusing the first.
        About.Show()
    End Sub

    Private Sub btnLifeRegen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLifeRegen.Click
        'Call Form3 - LifeRegen When clicked
        Dim f3 As Form3 = New Form3
        ' A fresh Form3 is built on every click, so clicking twice gives two independent
        ' calculators with separate inputs.
        f3.Show()
    End Sub

    Private Sub btnManaRegen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnManaRegen.Click
        'Call Form4 - ManaRegen when clicked
        Dim f4 As Form4 = New Form4
        f4.Show()
    End Sub

    Private Sub btnBlock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBlock.Click
        'Call Form5 - MaxBlock when clicked
        Dim f5 As Form5 = New Form5
        f5.Show()
    End Sub

    Private Sub btnMaxMana_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMaxMana.Click
        'Call Form6 - MaxMana when clicked
        Dim f6 As Form6 = New Form6
        f6.Show()
    End Sub

    Private Sub btnSyn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSyn.Click
        'Call Form7 - SynFill when clicked
        Dim f7 As Form7 = New Form7
        f7.Show()
    End Sub

    Private Sub btnCast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCast.Click
        'Call Form8 - CastRate when clicked
        Dim f8 As Form8 = New Form8
        f8.Show()
    End Sub

    Private Sub btnRuneUpping_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRuneUpping.Click
        'Call Form9 - Runes when clicked
        Dim f9 As Form9 = New Form9
        f9.Show()
    End Sub

    Private Sub btnCooldown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCooldown.Click
        'Call Form10 - Cooldown when clicked
        Dim f10 As Form10 = New Form10
        f10.Show()
    End Sub

    ''' <summary>
    ''' The designer also binds this item to the Ctrl+X shortcut, so that key press closes the
    ''' window too.
    ''' </summary>
    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        'Quit When Clicked
        Me.Close()
    End Sub
End Class
