<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtMaxMana As System.Windows.Forms.TextBox
    Friend WithEvents txtManaRegen As System.Windows.Forms.TextBox
    Friend WithEvents btnCalc As System.Windows.Forms.Button
    Friend WithEvents lblManaRegen As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtMaxMana = New System.Windows.Forms.TextBox
        Me.txtManaRegen = New System.Windows.Forms.TextBox
        Me.btnCalc = New System.Windows.Forms.Button
        Me.lblManaRegen = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(47, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Maximum Mana"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(33, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 23)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Mana Regeneration %"
        '
        'txtMaxMana
        '
        Me.txtMaxMana.Location = New System.Drawing.Point(207, 41)
        Me.txtMaxMana.Name = "txtMaxMana"
        Me.txtMaxMana.TabIndex = 0
        Me.txtMaxMana.Text = ""
        '
        'txtManaRegen
        '
        Me.txtManaRegen.Location = New System.Drawing.Point(207, 113)
        Me.txtManaRegen.Name = "txtManaRegen"
        Me.txtManaRegen.TabIndex = 1
        Me.txtManaRegen.Text = ""
        '
        'btnCalc
        '
        Me.btnCalc.Location = New System.Drawing.Point(60, 168)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.TabIndex = 2
        Me.btnCalc.Text = "Calculate"
        '
        'lblManaRegen
        '
        Me.lblManaRegen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblManaRegen.Location = New System.Drawing.Point(39, 216)
        Me.lblManaRegen.Name = "lblManaRegen"
        Me.lblManaRegen.Size = New System.Drawing.Size(320, 56)
        Me.lblManaRegen.TabIndex = 5
        Me.lblManaRegen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form4
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.ClientSize = New System.Drawing.Size(392, 302)
        Me.Controls.Add(Me.lblManaRegen)
        Me.Controls.Add(Me.btnCalc)
        Me.Controls.Add(Me.txtManaRegen)
        Me.Controls.Add(Me.txtMaxMana)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form4"
        Me.Text = "Mana Regeneration"
        Me.ResumeLayout(False)

    End Sub

End Class
