<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form10
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents lstSorceress As System.Windows.Forms.ListBox
    Friend WithEvents lstPaladin As System.Windows.Forms.ListBox
    Friend WithEvents lstNecromancer As System.Windows.Forms.ListBox
    Friend WithEvents lstDruid As System.Windows.Forms.ListBox
    Friend WithEvents lstBarbarian As System.Windows.Forms.ListBox
    Friend WithEvents lstAssassin As System.Windows.Forms.ListBox
    Friend WithEvents lblExplain As System.Windows.Forms.Label
    Friend WithEvents lstAmazon As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboClass As System.Windows.Forms.ComboBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnReset = New System.Windows.Forms.Button
        Me.lstSorceress = New System.Windows.Forms.ListBox
        Me.lstPaladin = New System.Windows.Forms.ListBox
        Me.lstNecromancer = New System.Windows.Forms.ListBox
        Me.lstDruid = New System.Windows.Forms.ListBox
        Me.lstBarbarian = New System.Windows.Forms.ListBox
        Me.lstAssassin = New System.Windows.Forms.ListBox
        Me.lblExplain = New System.Windows.Forms.Label
        Me.lstAmazon = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboClass = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(195, 300)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.TabIndex = 21
        Me.btnReset.Text = "Reset"
        '
        'lstSorceress
        '
        Me.lstSorceress.Items.AddRange(New Object() {"Fire Wall - 1.4 seconds", "Meteor - 1.2 seconds", "Hydra - 2 seconds", "Blizzard - 1.8 seconds", "Frozen Orb - 1 second"})
        Me.lstSorceress.Location = New System.Drawing.Point(154, 172)
        Me.lstSorceress.Name = "lstSorceress"
        Me.lstSorceress.Size = New System.Drawing.Size(156, 95)
        Me.lstSorceress.TabIndex = 20
        Me.lstSorceress.Visible = False
        '
        'lstPaladin
        '
        Me.lstPaladin.Items.AddRange(New Object() {"Fist of the Heavens - 1 second"})
        Me.lstPaladin.Location = New System.Drawing.Point(154, 172)
        Me.lstPaladin.Name = "lstPaladin"
        Me.lstPaladin.Size = New System.Drawing.Size(156, 95)
        Me.lstPaladin.TabIndex = 19
        Me.lstPaladin.Visible = False
        '
        'lstNecromancer
        '
        Me.lstNecromancer.Items.AddRange(New Object() {"None"})
        Me.lstNecromancer.Location = New System.Drawing.Point(154, 172)
        Me.lstNecromancer.Name = "lstNecromancer"
        Me.lstNecromancer.Size = New System.Drawing.Size(156, 95)
        Me.lstNecromancer.TabIndex = 18
        Me.lstNecromancer.Visible = False
        '
        'lstDruid
        '
        Me.lstDruid.Items.AddRange(New Object() {"Firestorm - 0.6 seconds", "Molten Boulder - 2 seconds", "Fissure - 2 seconds", "Volcano - 4 seconds", "Armageddon - 6 seconds", "Hurricane - 6 seconds", "Werewolf - 1 second", "Werebear - 1 second", "Grizzly Bear - 1 second"})
        Me.lstDruid.Location = New System.Drawing.Point(154, 172)
        Me.lstDruid.Name = "lstDruid"
        Me.lstDruid.Size = New System.Drawing.Size(156, 95)
        Me.lstDruid.TabIndex = 17
        Me.lstDruid.Visible = False
        '
        'lstBarbarian
        '
        Me.lstBarbarian.Items.AddRange(New Object() {"None"})
        Me.lstBarbarian.Location = New System.Drawing.Point(154, 172)
        Me.lstBarbarian.Name = "lstBarbarian"
        Me.lstBarbarian.Size = New System.Drawing.Size(156, 95)
        Me.lstBarbarian.TabIndex = 16
        Me.lstBarbarian.Visible = False
        '
        'lstAssassin
        '
        Me.lstAssassin.Items.AddRange(New Object() {"Dragon Flight - 1 seconds", "Blade Sentinel - 2 seconds", "Shadow Warrior - 6 seconds", "Shadow Master - 6 seconds"})
        Me.lstAssassin.Location = New System.Drawing.Point(154, 172)
        Me.lstAssassin.Name = "lstAssassin"
        Me.lstAssassin.Size = New System.Drawing.Size(156, 95)
        Me.lstAssassin.TabIndex = 15
        Me.lstAssassin.Visible = False
        '
        'lblExplain
        '
        Me.lblExplain.Location = New System.Drawing.Point(198, 116)
        Me.lblExplain.Name = "lblExplain"
        Me.lblExplain.Size = New System.Drawing.Size(68, 23)
        Me.lblExplain.TabIndex = 14
        Me.lblExplain.Text = "Skill - Delay"
        '
        'lstAmazon
        '
        Me.lstAmazon.Items.AddRange(New Object() {"Poison Javelin - 0.5 seconds", "Plague Javelin - 4 seconds", "Immolation Arrow - 1 second", "Valkyrie - 6 seconds"})
        Me.lstAmazon.Location = New System.Drawing.Point(154, 172)
        Me.lstAmazon.Name = "lstAmazon"
        Me.lstAmazon.Size = New System.Drawing.Size(156, 95)
        Me.lstAmazon.TabIndex = 13
        Me.lstAmazon.Visible = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(116, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 24)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Class"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cboClass
        '
        Me.cboClass.Items.AddRange(New Object() {"Amazon", "Assassin", "Barbarian", "Druid", "Necromancer", "Paladin", "Sorceress"})
        Me.cboClass.Location = New System.Drawing.Point(228, 60)
        Me.cboClass.Name = "cboClass"
        Me.cboClass.Size = New System.Drawing.Size(121, 21)
        Me.cboClass.TabIndex = 11
        '
        'Form10
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.ClientSize = New System.Drawing.Size(464, 382)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.lstSorceress)
        Me.Controls.Add(Me.lstPaladin)
        Me.Controls.Add(Me.lstNecromancer)
        Me.Controls.Add(Me.lstDruid)
        Me.Controls.Add(Me.lstBarbarian)
        Me.Controls.Add(Me.lstAssassin)
        Me.Controls.Add(Me.lblExplain)
        Me.Controls.Add(Me.lstAmazon)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cboClass)
        Me.Name = "Form10"
        Me.Text = "Skill Cool Down"
        Me.ResumeLayout(False)

    End Sub

End Class
