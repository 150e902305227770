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
    Friend WithEvents txtX1 As System.Windows.Forms.TextBox
    Friend WithEvents txtX2 As System.Windows.Forms.TextBox
    Friend WithEvents txtY As System.Windows.Forms.TextBox
    Friend WithEvents txtE As System.Windows.Forms.TextBox
    Friend WithEvents txtC As System.Windows.Forms.TextBox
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
        Me.txtX1 = New System.Windows.Forms.TextBox
        Me.txtX2 = New System.Windows.Forms.TextBox
        Me.txtY = New System.Windows.Forms.TextBox
        Me.txtE = New System.Windows.Forms.TextBox
        Me.txtC = New System.Windows.Forms.TextBox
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
        'txtX1
        '
        Me.txtX1.Location = New System.Drawing.Point(176, 30)
        Me.txtX1.Name = "txtX1"
        Me.txtX1.TabIndex = 0
        Me.txtX1.Text = ""
        '
        'txtX2
        '
        Me.txtX2.Location = New System.Drawing.Point(176, 94)
        Me.txtX2.Name = "txtX2"
        Me.txtX2.TabIndex = 1
        Me.txtX2.Text = ""
        '
        'txtY
        '
        Me.txtY.Location = New System.Drawing.Point(176, 154)
        Me.txtY.Name = "txtY"
        Me.txtY.TabIndex = 2
        Me.txtY.Text = ""
        '
        'txtE
        '
        Me.txtE.Location = New System.Drawing.Point(176, 209)
        Me.txtE.Name = "txtE"
        Me.txtE.TabIndex = 3
        Me.txtE.Text = ""
        '
        'txtC
        '
        Me.txtC.Location = New System.Drawing.Point(176, 273)
        Me.txtC.Name = "txtC"
        Me.txtC.TabIndex = 4
        Me.txtC.Text = ""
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
        Me.Controls.Add(Me.txtC)
        Me.Controls.Add(Me.txtE)
        Me.Controls.Add(Me.txtY)
        Me.Controls.Add(Me.txtX2)
        Me.Controls.Add(Me.txtX1)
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
