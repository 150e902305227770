<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form8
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
    Friend WithEvents cboClass As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lstAmazon As System.Windows.Forms.ListBox
    Friend WithEvents lblExplain As System.Windows.Forms.Label
    Friend WithEvents lstAssassin As System.Windows.Forms.ListBox
    Friend WithEvents lstBarbarian As System.Windows.Forms.ListBox
    Friend WithEvents lstDruid As System.Windows.Forms.ListBox
    Friend WithEvents lstPaladin As System.Windows.Forms.ListBox
    Friend WithEvents lstSorceress As System.Windows.Forms.ListBox
    Friend WithEvents lstNecromancer As System.Windows.Forms.ListBox
    Friend WithEvents btnReset As System.Windows.Forms.Button
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cboClass = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lstAmazon = New System.Windows.Forms.ListBox
        Me.lblExplain = New System.Windows.Forms.Label
        Me.lstAssassin = New System.Windows.Forms.ListBox
        Me.lstBarbarian = New System.Windows.Forms.ListBox
        Me.lstDruid = New System.Windows.Forms.ListBox
        Me.lstNecromancer = New System.Windows.Forms.ListBox
        Me.lstPaladin = New System.Windows.Forms.ListBox
        Me.lstSorceress = New System.Windows.Forms.ListBox
        Me.btnReset = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'cboClass
        '
        Me.cboClass.Items.AddRange(New Object() {"Amazon", "Assassin", "Barbarian", "Druid", "Necromancer", "Paladin", "Sorceress"})
        Me.cboClass.Location = New System.Drawing.Point(164, 56)
        Me.cboClass.Name = "cboClass"
        Me.cboClass.Size = New System.Drawing.Size(121, 21)
        Me.cboClass.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(52, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Class"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lstAmazon
        '
        Me.lstAmazon.Items.AddRange(New Object() {"0% -- 19", "10% -- 18", "15% -- 17", "25% -- 16", "35% -- 15", "50% -- 14", "70% -- 13", "100% -- 12", "155% -- 11"})
        Me.lstAmazon.Location = New System.Drawing.Point(108, 168)
        Me.lstAmazon.Name = "lstAmazon"
        Me.lstAmazon.Size = New System.Drawing.Size(120, 95)
        Me.lstAmazon.TabIndex = 2
        Me.lstAmazon.Visible = False
        '
        'lblExplain
        '
        Me.lblExplain.Location = New System.Drawing.Point(84, 112)
        Me.lblExplain.Name = "lblExplain"
        Me.lblExplain.Size = New System.Drawing.Size(168, 23)
        Me.lblExplain.TabIndex = 3
        Me.lblExplain.Text = "Fast Cast % -- Frames per Cast"
        '
        'lstAssassin
        '
        Me.lstAssassin.Items.AddRange(New Object() {"0% -- 16", "10% -- 15", "20% -- 14", "30% -- 13", "45% -- 12", "65% -- 11", "105% -- 10", "175% -- 9"})
        Me.lstAssassin.Location = New System.Drawing.Point(108, 168)
        Me.lstAssassin.Name = "lstAssassin"
        Me.lstAssassin.Size = New System.Drawing.Size(120, 95)
        Me.lstAssassin.TabIndex = 4
        Me.lstAssassin.Visible = False
        '
        'lstBarbarian
        '
        Me.lstBarbarian.Items.AddRange(New Object() {"0% -- 13", "10% -- 12", "20% -- 11", "40% -- 10", "65% -- 9", "105% -- 8", "200% -- 7"})
        Me.lstBarbarian.Location = New System.Drawing.Point(108, 168)
        Me.lstBarbarian.Name = "lstBarbarian"
        Me.lstBarbarian.Size = New System.Drawing.Size(120, 95)
        Me.lstBarbarian.TabIndex = 5
        Me.lstBarbarian.Visible = False
        '
        'lstDruid
        '
        Me.lstDruid.Items.AddRange(New Object() {"0% -- 18 ", "5% -- 17", "10% -- 16", "20% -- 15", "30% -- 14", "50% -- 13", "70% -- 12", "100% -- 11", "165% -- 10"})
        Me.lstDruid.Location = New System.Drawing.Point(108, 168)
        Me.lstDruid.Name = "lstDruid"
        Me.lstDruid.Size = New System.Drawing.Size(120, 95)
        Me.lstDruid.TabIndex = 6
        Me.lstDruid.Visible = False
        '
        'lstNecromancer
        '
        Me.lstNecromancer.Items.AddRange(New Object() {"0% -- 15", "10% -- 14", "20% -- 13", "30% -- 12", "48% -- 11", "75% -- 10", "125% -- 9"})
        Me.lstNecromancer.Location = New System.Drawing.Point(108, 168)
        Me.lstNecromancer.Name = "lstNecromancer"
        Me.lstNecromancer.Size = New System.Drawing.Size(120, 95)
        Me.lstNecromancer.TabIndex = 7
        Me.lstNecromancer.Visible = False
        '
        'lstPaladin
        '
        Me.lstPaladin.Items.AddRange(New Object() {"0% -- 15 ", "10% -- 14", "20% -- 13", "30% -- 12", "50% -- 11", "75% -- 10", "125% -- 9"})
        Me.lstPaladin.Location = New System.Drawing.Point(108, 168)
        Me.lstPaladin.Name = "lstPaladin"
        Me.lstPaladin.Size = New System.Drawing.Size(120, 95)
        Me.lstPaladin.TabIndex = 8
        Me.lstPaladin.Visible = False
        '
        'lstSorceress
        '
        Me.lstSorceress.Items.AddRange(New Object() {"0% -- 13 ", "10% -- 12", "20% -- 11", "40% -- 10", "65% -- 9", "105% -- 8", "200% -- 7"})
        Me.lstSorceress.Location = New System.Drawing.Point(108, 168)
        Me.lstSorceress.Name = "lstSorceress"
        Me.lstSorceress.Size = New System.Drawing.Size(120, 95)
        Me.lstSorceress.TabIndex = 9
        Me.lstSorceress.Visible = False
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(131, 296)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.TabIndex = 10
        Me.btnReset.Text = "Reset"
        '
        'Form8
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.ClientSize = New System.Drawing.Size(336, 358)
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
        Me.Name = "Form8"
        Me.Text = "Cast Rate Breakpoints"
        Me.ResumeLayout(False)

    End Sub

End Class
