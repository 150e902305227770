<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form9
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.Items.AddRange(New Object() {"3 Thul Runes + 1 Chipped Topaz = Amn Rune", "3 Amn Runes + 1 Chipped Amethyst = Sol Rune", "3 Sol Runes + 1 Chipped Sapphire = Shael Rune", "3 Shael Runes + 1 Chipped Ruby = Dol Rune", "3 Dol Runes + 1 Chipped Emerald = Hel Rune", "3 Hel Runes + 1 Chipped Diamond = Io Rune", "3 Io Runes + 1 Flawed Topaz = Lum Rune", "3 Lum Runes + 1 Flawed Amethyst = Ko Rune", "3 Ko Runes + 1 Flawed Sapphire = Fal Rune", "3 Fal Runes + 1 Flawed Ruby = Lem Rune", "3 Lem Runes + 1 Flawed Emerald = Pul Rune", "2 Pul Runes + 1 Flawed Diamond = Um Rune", "2 Um Runes + 1 Topaz = Mal Rune", "2 Mal Runes + 1 Amethyst = Ist Rune", "2 Ist Runes + 1 Sapphire = Gul Rune", "2 Gul Runes + 1 Ruby = Vex Rune", "2 Vex Runes + 1 Emerald = Ohm Rune", "2 Ohm Runes + 1 Diamond = Lo Rune", "2 Lo Runes + 1 Flawless Topaz = Sur Rune", "2 Sur Runes + 1 Flawless Amethyst = Ber Rune", "2 Ber Runes + 1 Flawless Sapphire = Jah Rune", "2 Jah Runes + 1 Flawless Ruby = Cham Rune", "2 Cham Runes + 1 Flawless Emerald = Zod Rune"})
        Me.ListBox1.Location = New System.Drawing.Point(60, 112)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(272, 199)
        Me.ListBox1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(124, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Rune Upping Recipes:"
        '
        'Form9
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.ClientSize = New System.Drawing.Size(392, 366)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "Form9"
        Me.Text = "Rune Upping References"
        Me.ResumeLayout(False)

    End Sub

End Class
