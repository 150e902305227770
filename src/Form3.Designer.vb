<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
    Friend WithEvents lblLifeRegenAns As System.Windows.Forms.Label
    Friend WithEvents btnLRCalc As System.Windows.Forms.Button
    Friend WithEvents txtLifeRegen As System.Windows.Forms.TextBox
    Friend WithEvents lblLifeRegen As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblLifeRegenAns = New System.Windows.Forms.Label
        Me.btnLRCalc = New System.Windows.Forms.Button
        Me.txtLifeRegen = New System.Windows.Forms.TextBox
        Me.lblLifeRegen = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblLifeRegenAns
        '
        Me.lblLifeRegenAns.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLifeRegenAns.Location = New System.Drawing.Point(104, 103)
        Me.lblLifeRegenAns.Name = "lblLifeRegenAns"
        Me.lblLifeRegenAns.Size = New System.Drawing.Size(272, 32)
        Me.lblLifeRegenAns.TabIndex = 3
        Me.lblLifeRegenAns.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLRCalc
        '
        Me.btnLRCalc.Location = New System.Drawing.Point(347, 55)
        Me.btnLRCalc.Name = "btnLRCalc"
        Me.btnLRCalc.TabIndex = 1
        Me.btnLRCalc.Text = "Calculate"
        '
        'txtLifeRegen
        '
        Me.txtLifeRegen.Location = New System.Drawing.Point(195, 55)
        Me.txtLifeRegen.Name = "txtLifeRegen"
        Me.txtLifeRegen.TabIndex = 0
        Me.txtLifeRegen.Text = ""
        '
        'lblLifeRegen
        '
        Me.lblLifeRegen.Location = New System.Drawing.Point(59, 55)
        Me.lblLifeRegen.Name = "lblLifeRegen"
        Me.lblLifeRegen.Size = New System.Drawing.Size(100, 16)
        Me.lblLifeRegen.TabIndex = 2
        Me.lblLifeRegen.Text = "Life Regeneration:"
        '
        'Form3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.ClientSize = New System.Drawing.Size(480, 190)
        Me.Controls.Add(Me.lblLifeRegenAns)
        Me.Controls.Add(Me.btnLRCalc)
        Me.Controls.Add(Me.txtLifeRegen)
        Me.Controls.Add(Me.lblLifeRegen)
        Me.Name = "Form3"
        Me.Text = "Life Regeneration"
        Me.ResumeLayout(False)

    End Sub

End Class
