Partial Class Form1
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.mnuExit = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.mnuAbout = New System.Windows.Forms.MenuItem()
        Me.btnLifeRegen = New System.Windows.Forms.Button()
        Me.btnManaRegen = New System.Windows.Forms.Button()
        Me.btnBlock = New System.Windows.Forms.Button()
        Me.btnMaxMana = New System.Windows.Forms.Button()
        Me.btnSyn = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnCast = New System.Windows.Forms.Button()
        Me.btnRuneUpping = New System.Windows.Forms.Button()
        Me.btnCooldown = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem3})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuExit})
        Me.MenuItem1.Text = "File"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 0
        Me.mnuExit.Shortcut = System.Windows.Forms.Shortcut.CtrlX
        Me.mnuExit.Text = "Exit"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 1
        Me.MenuItem3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAbout})
        Me.MenuItem3.Text = "About"
        '
        'mnuAbout
        '
        Me.mnuAbout.Index = 0
        Me.mnuAbout.Text = "About"
        '
        'btnLifeRegen
        '
        Me.btnLifeRegen.Location = New System.Drawing.Point(80, 256)
        Me.btnLifeRegen.Name = "btnLifeRegen"
        Me.btnLifeRegen.Size = New System.Drawing.Size(104, 23)
        Me.btnLifeRegen.TabIndex = 0
        Me.btnLifeRegen.Text = "Life Regen"
        '
        'btnManaRegen
        '
        Me.btnManaRegen.Location = New System.Drawing.Point(200, 256)
        Me.btnManaRegen.Name = "btnManaRegen"
        Me.btnManaRegen.Size = New System.Drawing.Size(104, 23)
        Me.btnManaRegen.TabIndex = 1
        Me.btnManaRegen.Text = "Mana Regen"
        '
        'btnBlock
        '
        Me.btnBlock.Location = New System.Drawing.Point(328, 256)
        Me.btnBlock.Name = "btnBlock"
        Me.btnBlock.Size = New System.Drawing.Size(104, 23)
        Me.btnBlock.TabIndex = 2
        Me.btnBlock.Text = "Max Blocking"
        '
        'btnMaxMana
        '
        Me.btnMaxMana.Location = New System.Drawing.Point(200, 304)
        Me.btnMaxMana.Name = "btnMaxMana"
        Me.btnMaxMana.Size = New System.Drawing.Size(104, 23)
        Me.btnMaxMana.TabIndex = 3
        Me.btnMaxMana.Text = "Max Mana"
        '
        'btnSyn
        '
        Me.btnSyn.Location = New System.Drawing.Point(80, 360)
        Me.btnSyn.Name = "btnSyn"
        Me.btnSyn.Size = New System.Drawing.Size(104, 23)
        Me.btnSyn.TabIndex = 4
        Me.btnSyn.Text = "Synergy"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(112, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(288, 40)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "MelviDor's D2 Utility"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(136, 168)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(240, 40)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Select a calculation to perform below"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCast
        '
        Me.btnCast.Location = New System.Drawing.Point(328, 304)
        Me.btnCast.Name = "btnCast"
        Me.btnCast.Size = New System.Drawing.Size(104, 23)
        Me.btnCast.TabIndex = 7
        Me.btnCast.Text = "Cast Rate"
        '
        'btnRuneUpping
        '
        Me.btnRuneUpping.Location = New System.Drawing.Point(80, 304)
        Me.btnRuneUpping.Name = "btnRuneUpping"
        Me.btnRuneUpping.Size = New System.Drawing.Size(104, 23)
        Me.btnRuneUpping.TabIndex = 8
        Me.btnRuneUpping.Text = "Rune Upping"
        '
        'btnCooldown
        '
        Me.btnCooldown.Location = New System.Drawing.Point(204, 360)
        Me.btnCooldown.Name = "btnCooldown"
        Me.btnCooldown.Size = New System.Drawing.Size(104, 23)
        Me.btnCooldown.TabIndex = 9
        Me.btnCooldown.Text = "Skill Cooldown"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.ClientSize = New System.Drawing.Size(512, 409)
        Me.Controls.Add(Me.btnCooldown)
        Me.Controls.Add(Me.btnRuneUpping)
        Me.Controls.Add(Me.btnCast)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnSyn)
        Me.Controls.Add(Me.btnMaxMana)
        Me.Controls.Add(Me.btnBlock)
        Me.Controls.Add(Me.btnManaRegen)
        Me.Controls.Add(Me.btnLifeRegen)
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.Text = "MelviDor's D2 Utility"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents btnLifeRegen As System.Windows.Forms.Button
    Friend WithEvents mnuAbout As System.Windows.Forms.MenuItem
    Friend WithEvents btnManaRegen As System.Windows.Forms.Button
    Friend WithEvents btnBlock As System.Windows.Forms.Button
    Friend WithEvents btnMaxMana As System.Windows.Forms.Button
    Friend WithEvents btnSyn As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnCast As System.Windows.Forms.Button
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents btnRuneUpping As System.Windows.Forms.Button
    Friend WithEvents btnCooldown As System.Windows.Forms.Button
End Class
