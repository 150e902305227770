<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtItemMana As System.Windows.Forms.TextBox
    Friend WithEvents txtLevelMana As System.Windows.Forms.TextBox
    Friend WithEvents txtMaxManaPercent As System.Windows.Forms.TextBox
    Friend WithEvents txtItemEnergy As System.Windows.Forms.TextBox
    Friend WithEvents txtManaPerLevel As System.Windows.Forms.TextBox
    Friend WithEvents btnCalc As System.Windows.Forms.Button
    Friend WithEvents lblMana As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtItemMana = New System.Windows.Forms.TextBox
        Me.txtLevelMana = New System.Windows.Forms.TextBox
        Me.txtMaxManaPercent = New System.Windows.Forms.TextBox
        Me.txtItemEnergy = New System.Windows.Forms.TextBox
        Me.txtManaPerLevel = New System.Windows.Forms.TextBox
        Me.btnCalc = New System.Windows.Forms.Button
        Me.lblMana = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(40, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 32)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "+ to mana from items"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(40, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 43)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "mana from levels and stat points into energy"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(42, 153)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 23)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "% max mana"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(42, 203)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(102, 33)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "points into energy from items"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(42, 263)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 40)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "mana from mana per character level items"
        '
        'txtItemMana
        '
        Me.txtItemMana.Location = New System.Drawing.Point(176, 30)
        Me.txtItemMana.Name = "txtItemMana"
        Me.txtItemMana.TabIndex = 0
        Me.txtItemMana.Text = ""
        '
        'txtLevelMana
        '
        Me.txtLevelMana.Location = New System.Drawing.Point(176, 94)
        Me.txtLevelMana.Name = "txtLevelMana"
        Me.txtLevelMana.TabIndex = 1
        Me.txtLevelMana.Text = ""
        '
        'txtMaxManaPercent
        '
        Me.txtMaxManaPercent.Location = New System.Drawing.Point(176, 154)
        Me.txtMaxManaPercent.Name = "txtMaxManaPercent"
        Me.txtMaxManaPercent.TabIndex = 2
        Me.txtMaxManaPercent.Text = ""
        '
        'txtItemEnergy
        '
        Me.txtItemEnergy.Location = New System.Drawing.Point(176, 209)
        Me.txtItemEnergy.Name = "txtItemEnergy"
        Me.txtItemEnergy.TabIndex = 3
        Me.txtItemEnergy.Text = ""
        '
        'txtManaPerLevel
        '
        Me.txtManaPerLevel.Location = New System.Drawing.Point(176, 273)
        Me.txtManaPerLevel.Name = "txtManaPerLevel"
        Me.txtManaPerLevel.TabIndex = 4
        Me.txtManaPerLevel.Text = ""
        '
        'btnCalc
        '
        Me.btnCalc.Location = New System.Drawing.Point(351, 127)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.TabIndex = 5
        Me.btnCalc.Text = "Calculate"
        '
        'lblMana
        '
        Me.lblMana.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMana.Location = New System.Drawing.Point(296, 191)
        Me.lblMana.Name = "lblMana"
        Me.lblMana.Size = New System.Drawing.Size(184, 48)
        Me.lblMana.TabIndex = 11
        '
        'Form6
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.ClientSize = New System.Drawing.Size(488, 366)
        Me.Controls.Add(Me.lblMana)
        Me.Controls.Add(Me.btnCalc)
        Me.Controls.Add(Me.txtManaPerLevel)
        Me.Controls.Add(Me.txtItemEnergy)
        Me.Controls.Add(Me.txtMaxManaPercent)
        Me.Controls.Add(Me.txtLevelMana)
        Me.Controls.Add(Me.txtItemMana)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form6"
        Me.Text = "Maximum Mana Calculation"
        Me.ResumeLayout(False)

    End Sub

End Class
