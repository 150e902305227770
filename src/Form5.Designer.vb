Partial Class Form5
#Region " Windows Form Designer generated code "

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.MainMenu1 = New System.Windows.Forms.MainMenu
		Me.MenuItem1 = New System.Windows.Forms.MenuItem
		Me.MenuItem2 = New System.Windows.Forms.MenuItem
		Me.MenuItem3 = New System.Windows.Forms.MenuItem
		Me.MenuItem4 = New System.Windows.Forms.MenuItem
		Me.MenuItem5 = New System.Windows.Forms.MenuItem
		Me.MenuItem6 = New System.Windows.Forms.MenuItem
		Me.MenuItem7 = New System.Windows.Forms.MenuItem
		Me.MenuItem8 = New System.Windows.Forms.MenuItem
		Me.MenuItem9 = New System.Windows.Forms.MenuItem
		Me.MenuItem10 = New System.Windows.Forms.MenuItem
		Me.MenuItem11 = New System.Windows.Forms.MenuItem
		Me.MenuItem12 = New System.Windows.Forms.MenuItem
		Me.MenuItem13 = New System.Windows.Forms.MenuItem
		Me.MenuItem14 = New System.Windows.Forms.MenuItem
		Me.MenuItem15 = New System.Windows.Forms.MenuItem
		Me.MenuItem16 = New System.Windows.Forms.MenuItem
		Me.MenuItem17 = New System.Windows.Forms.MenuItem
		Me.MenuItem18 = New System.Windows.Forms.MenuItem
		Me.MenuItem19 = New System.Windows.Forms.MenuItem
		Me.MenuItem20 = New System.Windows.Forms.MenuItem
		Me.MenuItem21 = New System.Windows.Forms.MenuItem
		Me.MenuItem22 = New System.Windows.Forms.MenuItem
		Me.MenuItem23 = New System.Windows.Forms.MenuItem
		Me.MenuItem24 = New System.Windows.Forms.MenuItem
		Me.MenuItem25 = New System.Windows.Forms.MenuItem
		Me.MenuItem26 = New System.Windows.Forms.MenuItem
		Me.MenuItem27 = New System.Windows.Forms.MenuItem
		Me.MenuItem28 = New System.Windows.Forms.MenuItem
		Me.MenuItem29 = New System.Windows.Forms.MenuItem
		Me.MenuItem30 = New System.Windows.Forms.MenuItem
		Me.MenuItem31 = New System.Windows.Forms.MenuItem
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.txtLvl = New System.Windows.Forms.TextBox
		Me.txtBlock = New System.Windows.Forms.TextBox
		Me.lblDex = New System.Windows.Forms.Label
		Me.btnCalc = New System.Windows.Forms.Button
		Me.SuspendLayout()
		'
		'MainMenu1
		'
		Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
		'
		'MenuItem1
		'
		Me.MenuItem1.Index = 0
		Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.MenuItem6, Me.MenuItem10, Me.MenuItem12, Me.MenuItem16, Me.MenuItem20, Me.MenuItem24, Me.MenuItem28})
		Me.MenuItem1.Text = "Blocking References"
		'
		'MenuItem2
		'
		Me.MenuItem2.Index = 0
		Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem3, Me.MenuItem4, Me.MenuItem5})
		Me.MenuItem2.Text = "Gerke's Sanctuary"
		'
		'MenuItem3
		'
		Me.MenuItem3.Enabled = False
		Me.MenuItem3.Index = 0
		Me.MenuItem3.Text = "Pally-84"
		'
		'MenuItem4
		'
		Me.MenuItem4.Enabled = False
		Me.MenuItem4.Index = 1
		Me.MenuItem4.Text = "as/am/b-79"
		'
		'MenuItem5
		'
		Me.MenuItem5.Enabled = False
		Me.MenuItem5.Index = 2
		Me.MenuItem5.Text = "d/s/n-74"
		'
		'MenuItem6
		'
		Me.MenuItem6.Index = 1
		Me.MenuItem6.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem7, Me.MenuItem8, Me.MenuItem9})
		Me.MenuItem6.Text = "Head Hunter's Glory"
		'
		'MenuItem7
		'
		Me.MenuItem7.Enabled = False
		Me.MenuItem7.Index = 0
		Me.MenuItem7.Text = "Pally-50"
		'
		'MenuItem8
		'
		Me.MenuItem8.Enabled = False
		Me.MenuItem8.Index = 1
		Me.MenuItem8.Text = "as/am/b-45"
		'
		'MenuItem9
		'
		Me.MenuItem9.Enabled = False
		Me.MenuItem9.Index = 2
		Me.MenuItem9.Text = "d/s/n-40"
		'
		'MenuItem10
		'
		Me.MenuItem10.Index = 2
		Me.MenuItem10.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem11})
		Me.MenuItem10.Text = "Herald of Zakarum"
		'
		'MenuItem11
		'
		Me.MenuItem11.Enabled = False
		Me.MenuItem11.Index = 0
		Me.MenuItem11.Text = "Pally-77"
		'
		'MenuItem12
		'
		Me.MenuItem12.Index = 3
		Me.MenuItem12.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem13, Me.MenuItem14, Me.MenuItem15})
		Me.MenuItem12.Text = "Lidless Wall"
		'
		'MenuItem13
		'
		Me.MenuItem13.Enabled = False
		Me.MenuItem13.Index = 0
		Me.MenuItem13.Text = "Pally-50"
		'
		'MenuItem14
		'
		Me.MenuItem14.Enabled = False
		Me.MenuItem14.Index = 1
		Me.MenuItem14.Text = "as/am/b-45"
		'
		'MenuItem15
		'
		Me.MenuItem15.Enabled = False
		Me.MenuItem15.Index = 2
		Me.MenuItem15.Text = "d/s/n-40"
		'
		'MenuItem16
		'
		Me.MenuItem16.Index = 4
		Me.MenuItem16.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem17, Me.MenuItem18, Me.MenuItem19})
		Me.MenuItem16.Text = "Moser's Blessed Circle"
		'
		'MenuItem17
		'
		Me.MenuItem17.Enabled = False
		Me.MenuItem17.Index = 0
		Me.MenuItem17.Text = "Pally-60"
		'
		'MenuItem18
		'
		Me.MenuItem18.Enabled = False
		Me.MenuItem18.Index = 1
		Me.MenuItem18.Text = "as/am/b-55"
		'
		'MenuItem19
		'
		Me.MenuItem19.Enabled = False
		Me.MenuItem19.Index = 2
		Me.MenuItem19.Text = "d/s/n-50"
		'
		'MenuItem20
		'
		Me.MenuItem20.Index = 5
		Me.MenuItem20.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem21, Me.MenuItem22, Me.MenuItem23})
		Me.MenuItem20.Text = "Spirit Ward"
		'
		'MenuItem21
		'
		Me.MenuItem21.Enabled = False
		Me.MenuItem21.Index = 0
		Me.MenuItem21.Text = "Pally-74-84"
		'
		'MenuItem22
		'
		Me.MenuItem22.Enabled = False
		Me.MenuItem22.Index = 1
		Me.MenuItem22.Text = "as/am/b-69-79"
		'
		'MenuItem23
		'
		Me.MenuItem23.Enabled = False
		Me.MenuItem23.Index = 2
		Me.MenuItem23.Text = "d/s/n-64-74"
		'
		'MenuItem24
		'
		Me.MenuItem24.Index = 6
		Me.MenuItem24.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem25, Me.MenuItem26, Me.MenuItem27})
		Me.MenuItem24.Text = "Storm Shield"
		'
		'MenuItem25
		'
		Me.MenuItem25.Enabled = False
		Me.MenuItem25.Index = 0
		Me.MenuItem25.Text = "Pally-77"
		'
		'MenuItem26
		'
		Me.MenuItem26.Enabled = False
		Me.MenuItem26.Index = 1
		Me.MenuItem26.Text = "as/am/b-72"
		'
		'MenuItem27
		'
		Me.MenuItem27.Enabled = False
		Me.MenuItem27.Index = 2
		Me.MenuItem27.Text = "d/s/n-67"
		'
		'MenuItem28
		'
		Me.MenuItem28.Index = 7
		Me.MenuItem28.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem29, Me.MenuItem30, Me.MenuItem31})
		Me.MenuItem28.Text = "Visceraunt"
		'
		'MenuItem29
		'
		Me.MenuItem29.Enabled = False
		Me.MenuItem29.Index = 0
		Me.MenuItem29.Text = "Pally-60"
		'
		'MenuItem30
		'
		Me.MenuItem30.Enabled = False
		Me.MenuItem30.Index = 1
		Me.MenuItem30.Text = "as/am/b-55"
		'
		'MenuItem31
		'
		Me.MenuItem31.Enabled = False
		Me.MenuItem31.Index = 2
		Me.MenuItem31.Text = "d/s/n-50"
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(38, 36)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(96, 16)
		Me.Label1.TabIndex = 3
		Me.Label1.Text = "Character Level"
		'
		'Label2
		'
		Me.Label2.Location = New System.Drawing.Point(38, 116)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(88, 16)
		Me.Label2.TabIndex = 4
		Me.Label2.Text = "Shield Block %"
		'
		'txtLvl
		'
		Me.txtLvl.Location = New System.Drawing.Point(214, 36)
		Me.txtLvl.Name = "txtLvl"
		Me.txtLvl.TabIndex = 0
		Me.txtLvl.Text = ""
		'
		'txtBlock
		'
		Me.txtBlock.Location = New System.Drawing.Point(214, 116)
		Me.txtBlock.Name = "txtBlock"
		Me.txtBlock.TabIndex = 1
		Me.txtBlock.Text = ""
		'
		'lblDex
		'
		Me.lblDex.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblDex.Location = New System.Drawing.Point(68, 228)
		Me.lblDex.Name = "lblDex"
		Me.lblDex.Size = New System.Drawing.Size(216, 40)
		Me.lblDex.TabIndex = 5
		Me.lblDex.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'btnCalc
		'
		Me.btnCalc.Location = New System.Drawing.Point(126, 164)
		Me.btnCalc.Name = "btnCalc"
		Me.btnCalc.TabIndex = 2
		Me.btnCalc.Text = "Calculate"
		'
		'Form5
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.ActiveBorder
		Me.ClientSize = New System.Drawing.Size(352, 305)
		Me.Controls.Add(Me.btnCalc)
		Me.Controls.Add(Me.lblDex)
		Me.Controls.Add(Me.txtBlock)
		Me.Controls.Add(Me.txtLvl)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Menu = Me.MainMenu1
		Me.Name = "Form5"
		Me.Text = "Maximum Blocking Calculation"
		Me.ResumeLayout(False)

	End Sub

#End Region

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
	Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem25 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem14 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem16 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem17 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem18 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem19 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem20 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem21 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem22 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem23 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem24 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem26 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem27 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem28 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem29 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem30 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem31 As System.Windows.Forms.MenuItem
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents txtLvl As System.Windows.Forms.TextBox
	Friend WithEvents txtBlock As System.Windows.Forms.TextBox
	Friend WithEvents lblDex As System.Windows.Forms.Label
	Friend WithEvents btnCalc As System.Windows.Forms.Button

End Class
