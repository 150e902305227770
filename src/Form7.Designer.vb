Partial Class Form7
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtBase As System.Windows.Forms.TextBox
    Friend WithEvents lblSynOne As System.Windows.Forms.Label
    Friend WithEvents lblSynTwo As System.Windows.Forms.Label
    Friend WithEvents lblSynThree As System.Windows.Forms.Label
    Friend WithEvents lblSynFour As System.Windows.Forms.Label
    Friend WithEvents txtSynOne As System.Windows.Forms.TextBox
    Friend WithEvents txtSynTwo As System.Windows.Forms.TextBox
    Friend WithEvents txtSynFour As System.Windows.Forms.TextBox
    Friend WithEvents txtSynThree As System.Windows.Forms.TextBox
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnCont As System.Windows.Forms.Button
    Friend WithEvents cboAmount As System.Windows.Forms.ComboBox
    Friend WithEvents lblDamage As System.Windows.Forms.Label
    Friend WithEvents btnCalc As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblSynOne = New System.Windows.Forms.Label
        Me.lblSynTwo = New System.Windows.Forms.Label
        Me.lblSynThree = New System.Windows.Forms.Label
        Me.lblSynFour = New System.Windows.Forms.Label
        Me.txtBase = New System.Windows.Forms.TextBox
        Me.txtSynOne = New System.Windows.Forms.TextBox
        Me.txtSynTwo = New System.Windows.Forms.TextBox
        Me.txtSynFour = New System.Windows.Forms.TextBox
        Me.txtSynThree = New System.Windows.Forms.TextBox
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnCont = New System.Windows.Forms.Button
        Me.cboAmount = New System.Windows.Forms.ComboBox
        Me.lblDamage = New System.Windows.Forms.Label
        Me.btnCalc = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(30, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 32)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Skill Base Damage(without +skills)"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(24, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 31)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Amount of Damaging Synergies"
        '
        'lblSynOne
        '
        Me.lblSynOne.Location = New System.Drawing.Point(16, 122)
        Me.lblSynOne.Name = "lblSynOne"
        Me.lblSynOne.Size = New System.Drawing.Size(128, 40)
        Me.lblSynOne.TabIndex = 11
        Me.lblSynOne.Text = "Synergy Damage Bonus(percent as whole number)"
        Me.lblSynOne.Visible = False
        '
        'lblSynTwo
        '
        Me.lblSynTwo.Location = New System.Drawing.Point(16, 188)
        Me.lblSynTwo.Name = "lblSynTwo"
        Me.lblSynTwo.Size = New System.Drawing.Size(128, 34)
        Me.lblSynTwo.TabIndex = 12
        Me.lblSynTwo.Text = "Second Synergy Damage Bonus"
        Me.lblSynTwo.Visible = False
        '
        'lblSynThree
        '
        Me.lblSynThree.Location = New System.Drawing.Point(16, 248)
        Me.lblSynThree.Name = "lblSynThree"
        Me.lblSynThree.Size = New System.Drawing.Size(120, 34)
        Me.lblSynThree.TabIndex = 13
        Me.lblSynThree.Text = "Third Synergy Damage Bonus"
        Me.lblSynThree.Visible = False
        '
        'lblSynFour
        '
        Me.lblSynFour.Location = New System.Drawing.Point(16, 308)
        Me.lblSynFour.Name = "lblSynFour"
        Me.lblSynFour.Size = New System.Drawing.Size(120, 34)
        Me.lblSynFour.TabIndex = 14
        Me.lblSynFour.Text = "Fourth Synergy Damage Bonus"
        Me.lblSynFour.Visible = False
        '
        'txtBase
        '
        Me.txtBase.Location = New System.Drawing.Point(168, 30)
        Me.txtBase.Name = "txtBase"
        Me.txtBase.TabIndex = 0
        Me.txtBase.Text = ""
        '
        'txtSynOne
        '
        Me.txtSynOne.Location = New System.Drawing.Point(168, 132)
        Me.txtSynOne.Name = "txtSynOne"
        Me.txtSynOne.TabIndex = 3
        Me.txtSynOne.Text = ""
        Me.txtSynOne.Visible = False
        '
        'txtSynTwo
        '
        Me.txtSynTwo.Location = New System.Drawing.Point(168, 195)
        Me.txtSynTwo.Name = "txtSynTwo"
        Me.txtSynTwo.TabIndex = 4
        Me.txtSynTwo.Text = ""
        Me.txtSynTwo.Visible = False
        '
        'txtSynFour
        '
        Me.txtSynFour.Location = New System.Drawing.Point(168, 315)
        Me.txtSynFour.Name = "txtSynFour"
        Me.txtSynFour.TabIndex = 6
        Me.txtSynFour.Text = ""
        Me.txtSynFour.Visible = False
        '
        'txtSynThree
        '
        Me.txtSynThree.Location = New System.Drawing.Point(168, 255)
        Me.txtSynThree.Name = "txtSynThree"
        Me.txtSynThree.TabIndex = 5
        Me.txtSynThree.Text = ""
        Me.txtSynThree.Visible = False
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(312, 336)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.TabIndex = 8
        Me.btnClear.Text = "Clear"
        '
        'btnCont
        '
        Me.btnCont.Location = New System.Drawing.Point(312, 77)
        Me.btnCont.Name = "btnCont"
        Me.btnCont.TabIndex = 2
        Me.btnCont.Text = "Continue"
        '
        'cboAmount
        '
        Me.cboAmount.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.cboAmount.Location = New System.Drawing.Point(168, 78)
        Me.cboAmount.Name = "cboAmount"
        Me.cboAmount.Size = New System.Drawing.Size(100, 21)
        Me.cboAmount.TabIndex = 1
        '
        'lblDamage
        '
        Me.lblDamage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDamage.Location = New System.Drawing.Point(312, 264)
        Me.lblDamage.Name = "lblDamage"
        Me.lblDamage.Size = New System.Drawing.Size(176, 48)
        Me.lblDamage.TabIndex = 15
        Me.lblDamage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDamage.Visible = False
        '
        'btnCalc
        '
        Me.btnCalc.Location = New System.Drawing.Point(312, 176)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.TabIndex = 7
        Me.btnCalc.Text = "Calculate"
        Me.btnCalc.Visible = False
        '
        'Form7
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.ClientSize = New System.Drawing.Size(504, 390)
        Me.Controls.Add(Me.btnCalc)
        Me.Controls.Add(Me.lblDamage)
        Me.Controls.Add(Me.cboAmount)
        Me.Controls.Add(Me.btnCont)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.txtSynThree)
        Me.Controls.Add(Me.txtSynFour)
        Me.Controls.Add(Me.txtSynTwo)
        Me.Controls.Add(Me.txtSynOne)
        Me.Controls.Add(Me.txtBase)
        Me.Controls.Add(Me.lblSynFour)
        Me.Controls.Add(Me.lblSynThree)
        Me.Controls.Add(Me.lblSynTwo)
        Me.Controls.Add(Me.lblSynOne)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form7"
        Me.Text = "Synergy Calculations"
        Me.ResumeLayout(False)

    End Sub

End Class
