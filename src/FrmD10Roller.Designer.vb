<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmD10Roller
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub

	Public ToolTip1 As System.Windows.Forms.ToolTip

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Frame11 = New System.Windows.Forms.GroupBox
		Me.CmdClear = New System.Windows.Forms.Button
		Me.ComboD = New System.Windows.Forms.ComboBox
		Me.Check = New System.Windows.Forms.CheckBox
		Me.Frame10 = New System.Windows.Forms.GroupBox
		Me.Label10S = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Frame9 = New System.Windows.Forms.GroupBox
		Me.Label5S = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Frame8 = New System.Windows.Forms.GroupBox
		Me.Label9S = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Frame7 = New System.Windows.Forms.GroupBox
		Me.Label4S = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Frame6 = New System.Windows.Forms.GroupBox
		Me.Label8S = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Frame5 = New System.Windows.Forms.GroupBox
		Me.Label3S = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Frame4 = New System.Windows.Forms.GroupBox
		Me.Label7S = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me.Label2S = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.Label6S = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.Label1S = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.FraDice = New System.Windows.Forms.GroupBox
		Me.CmdRoll = New System.Windows.Forms.Button
		Me.Opt10 = New System.Windows.Forms.RadioButton
		Me.Opt9 = New System.Windows.Forms.RadioButton
		Me.Opt8 = New System.Windows.Forms.RadioButton
		Me.Opt7 = New System.Windows.Forms.RadioButton
		Me.Opt6 = New System.Windows.Forms.RadioButton
		Me.Opt5 = New System.Windows.Forms.RadioButton
		Me.Opt4 = New System.Windows.Forms.RadioButton
		Me.Opt3 = New System.Windows.Forms.RadioButton
		Me.Opt2 = New System.Windows.Forms.RadioButton
		Me.Opt1 = New System.Windows.Forms.RadioButton
		Me.Frame11.SuspendLayout()
		Me.Frame10.SuspendLayout()
		Me.Frame9.SuspendLayout()
		Me.Frame8.SuspendLayout()
		Me.Frame7.SuspendLayout()
		Me.Frame6.SuspendLayout()
		Me.Frame5.SuspendLayout()
		Me.Frame4.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.FraDice.SuspendLayout()
		Me.SuspendLayout()
		'
		'Frame11
		'
		Me.Frame11.BackColor = System.Drawing.SystemColors.Control
		Me.Frame11.Controls.Add(Me.CmdClear)
		Me.Frame11.Controls.Add(Me.ComboD)
		Me.Frame11.Controls.Add(Me.Check)
		Me.Frame11.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.Frame11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame11.Location = New System.Drawing.Point(2, 65)
		Me.Frame11.Name = "Frame11"
		Me.Frame11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame11.Size = New System.Drawing.Size(319, 52)
		Me.Frame11.TabIndex = 31
		Me.Frame11.TabStop = False
		Me.Frame11.Text = "Difficulty:"
		'
		'CmdClear
		'
		Me.CmdClear.BackColor = System.Drawing.SystemColors.Control
		Me.CmdClear.Cursor = System.Windows.Forms.Cursors.Default
		Me.CmdClear.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.CmdClear.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CmdClear.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdClear.Location = New System.Drawing.Point(240, 16)
		Me.CmdClear.Name = "CmdClear"
		Me.CmdClear.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CmdClear.Size = New System.Drawing.Size(65, 27)
		Me.CmdClear.TabIndex = 33
		Me.CmdClear.Text = "Clear "
		Me.CmdClear.UseVisualStyleBackColor = False
		'
		'ComboD
		'
		Me.ComboD.BackColor = System.Drawing.SystemColors.Window
		Me.ComboD.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboD.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.ComboD.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboD.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboD.Items.AddRange(New Object() {"2", "3", "4", "5", "6", "7", "8", "9"})
		Me.ComboD.Location = New System.Drawing.Point(168, 16)
		Me.ComboD.Name = "ComboD"
		Me.ComboD.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboD.Size = New System.Drawing.Size(33, 22)
		Me.ComboD.TabIndex = 35
		Me.ComboD.Text = "6"
		'
		'Check
		'
		Me.Check.BackColor = System.Drawing.SystemColors.Control
		Me.Check.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.Check.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Check.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.Location = New System.Drawing.Point(8, 16)
		Me.Check.Name = "Check"
		Me.Check.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check.Size = New System.Drawing.Size(153, 17)
		Me.Check.TabIndex = 34
		Me.Check.Text = "Check against a difficulty of:"
		Me.Check.UseVisualStyleBackColor = False
		'
		'Frame10
		'
		Me.Frame10.BackColor = System.Drawing.SystemColors.Control
		Me.Frame10.Controls.Add(Me.Label10S)
		Me.Frame10.Controls.Add(Me.Label10)
		Me.Frame10.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.Frame10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame10.Location = New System.Drawing.Point(260, 181)
		Me.Frame10.Name = "Frame10"
		Me.Frame10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame10.Size = New System.Drawing.Size(63, 65)
		Me.Frame10.TabIndex = 20
		Me.Frame10.TabStop = False
		'
		'Label10S
		'
		Me.Label10S.BackColor = System.Drawing.SystemColors.Control
		Me.Label10S.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10S.Font = New System.Drawing.Font("Arial", 7.0!)
		Me.Label10S.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10S.Location = New System.Drawing.Point(8, 40)
		Me.Label10S.Name = "Label10S"
		Me.Label10S.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10S.Size = New System.Drawing.Size(49, 17)
		Me.Label10S.TabIndex = 45
		Me.Label10S.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(8, 16)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(49, 25)
		Me.Label10.TabIndex = 30
		Me.Label10.Text = "-"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Frame9
		'
		Me.Frame9.BackColor = System.Drawing.SystemColors.Control
		Me.Frame9.Controls.Add(Me.Label5S)
		Me.Frame9.Controls.Add(Me.Label5)
		Me.Frame9.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.Frame9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame9.Location = New System.Drawing.Point(260, 117)
		Me.Frame9.Name = "Frame9"
		Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame9.Size = New System.Drawing.Size(63, 65)
		Me.Frame9.TabIndex = 19
		Me.Frame9.TabStop = False
		'
		'Label5S
		'
		Me.Label5S.BackColor = System.Drawing.SystemColors.Control
		Me.Label5S.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5S.Font = New System.Drawing.Font("Arial", 7.0!)
		Me.Label5S.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5S.Location = New System.Drawing.Point(8, 40)
		Me.Label5S.Name = "Label5S"
		Me.Label5S.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5S.Size = New System.Drawing.Size(49, 17)
		Me.Label5S.TabIndex = 40
		Me.Label5S.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(8, 16)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(49, 25)
		Me.Label5.TabIndex = 25
		Me.Label5.Text = "-"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Frame8
		'
		Me.Frame8.BackColor = System.Drawing.SystemColors.Control
		Me.Frame8.Controls.Add(Me.Label9S)
		Me.Frame8.Controls.Add(Me.Label9)
		Me.Frame8.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.Frame8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame8.Location = New System.Drawing.Point(194, 181)
		Me.Frame8.Name = "Frame8"
		Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame8.Size = New System.Drawing.Size(66, 65)
		Me.Frame8.TabIndex = 18
		Me.Frame8.TabStop = False
		'
		'Label9S
		'
		Me.Label9S.BackColor = System.Drawing.SystemColors.Control
		Me.Label9S.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9S.Font = New System.Drawing.Font("Arial", 7.0!)
		Me.Label9S.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9S.Location = New System.Drawing.Point(8, 40)
		Me.Label9S.Name = "Label9S"
		Me.Label9S.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9S.Size = New System.Drawing.Size(50, 17)
		Me.Label9S.TabIndex = 44
		Me.Label9S.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(8, 16)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(50, 25)
		Me.Label9.TabIndex = 29
		Me.Label9.Text = "-"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Frame7
		'
		Me.Frame7.BackColor = System.Drawing.SystemColors.Control
		Me.Frame7.Controls.Add(Me.Label4S)
		Me.Frame7.Controls.Add(Me.Label4)
		Me.Frame7.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.Frame7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame7.Location = New System.Drawing.Point(194, 117)
		Me.Frame7.Name = "Frame7"
		Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame7.Size = New System.Drawing.Size(66, 65)
		Me.Frame7.TabIndex = 17
		Me.Frame7.TabStop = False
		'
		'Label4S
		'
		Me.Label4S.BackColor = System.Drawing.SystemColors.Control
		Me.Label4S.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4S.Font = New System.Drawing.Font("Arial", 7.0!)
		Me.Label4S.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4S.Location = New System.Drawing.Point(8, 40)
		Me.Label4S.Name = "Label4S"
		Me.Label4S.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4S.Size = New System.Drawing.Size(50, 17)
		Me.Label4S.TabIndex = 39
		Me.Label4S.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(8, 16)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(52, 25)
		Me.Label4.TabIndex = 24
		Me.Label4.Text = "-"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Frame6
		'
		Me.Frame6.BackColor = System.Drawing.SystemColors.Control
		Me.Frame6.Controls.Add(Me.Label8S)
		Me.Frame6.Controls.Add(Me.Label8)
		Me.Frame6.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.Frame6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame6.Location = New System.Drawing.Point(130, 181)
		Me.Frame6.Name = "Frame6"
		Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame6.Size = New System.Drawing.Size(66, 65)
		Me.Frame6.TabIndex = 16
		Me.Frame6.TabStop = False
		'
		'Label8S
		'
		Me.Label8S.BackColor = System.Drawing.SystemColors.Control
		Me.Label8S.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8S.Font = New System.Drawing.Font("Arial", 7.0!)
		Me.Label8S.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8S.Location = New System.Drawing.Point(8, 40)
		Me.Label8S.Name = "Label8S"
		Me.Label8S.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8S.Size = New System.Drawing.Size(49, 17)
		Me.Label8S.TabIndex = 43
		Me.Label8S.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(8, 16)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(49, 25)
		Me.Label8.TabIndex = 28
		Me.Label8.Text = "-"
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Frame5
		'
		Me.Frame5.BackColor = System.Drawing.SystemColors.Control
		Me.Frame5.Controls.Add(Me.Label3S)
		Me.Frame5.Controls.Add(Me.Label3)
		Me.Frame5.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.Frame5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame5.Location = New System.Drawing.Point(130, 117)
		Me.Frame5.Name = "Frame5"
		Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame5.Size = New System.Drawing.Size(66, 65)
		Me.Frame5.TabIndex = 15
		Me.Frame5.TabStop = False
		'
		'Label3S
		'
		Me.Label3S.BackColor = System.Drawing.SystemColors.Control
		Me.Label3S.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3S.Font = New System.Drawing.Font("Arial", 7.0!)
		Me.Label3S.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3S.Location = New System.Drawing.Point(8, 40)
		Me.Label3S.Name = "Label3S"
		Me.Label3S.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3S.Size = New System.Drawing.Size(49, 17)
		Me.Label3S.TabIndex = 38
		Me.Label3S.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(8, 16)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(49, 25)
		Me.Label3.TabIndex = 23
		Me.Label3.Text = "-"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Frame4
		'
		Me.Frame4.BackColor = System.Drawing.SystemColors.Control
		Me.Frame4.Controls.Add(Me.Label7S)
		Me.Frame4.Controls.Add(Me.Label7)
		Me.Frame4.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.Frame4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame4.Location = New System.Drawing.Point(66, 181)
		Me.Frame4.Name = "Frame4"
		Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame4.Size = New System.Drawing.Size(66, 65)
		Me.Frame4.TabIndex = 14
		Me.Frame4.TabStop = False
		'
		'Label7S
		'
		Me.Label7S.BackColor = System.Drawing.SystemColors.Control
		Me.Label7S.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7S.Font = New System.Drawing.Font("Arial", 7.0!)
		Me.Label7S.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7S.Location = New System.Drawing.Point(8, 40)
		Me.Label7S.Name = "Label7S"
		Me.Label7S.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7S.Size = New System.Drawing.Size(50, 17)
		Me.Label7S.TabIndex = 42
		Me.Label7S.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(8, 16)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(50, 25)
		Me.Label7.TabIndex = 27
		Me.Label7.Text = "-"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Frame3
		'
		Me.Frame3.BackColor = System.Drawing.SystemColors.Control
		Me.Frame3.Controls.Add(Me.Label2S)
		Me.Frame3.Controls.Add(Me.Label2)
		Me.Frame3.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.Frame3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame3.Location = New System.Drawing.Point(66, 117)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(66, 65)
		Me.Frame3.TabIndex = 13
		Me.Frame3.TabStop = False
		'
		'Label2S
		'
		Me.Label2S.BackColor = System.Drawing.SystemColors.Control
		Me.Label2S.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2S.Font = New System.Drawing.Font("Arial", 7.0!)
		Me.Label2S.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2S.Location = New System.Drawing.Point(8, 40)
		Me.Label2S.Name = "Label2S"
		Me.Label2S.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2S.Size = New System.Drawing.Size(50, 17)
		Me.Label2S.TabIndex = 37
		Me.Label2S.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(8, 16)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(50, 25)
		Me.Label2.TabIndex = 22
		Me.Label2.Text = "-"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(Me.Label6S)
		Me.Frame2.Controls.Add(Me.Label6)
		Me.Frame2.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.Frame2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(2, 181)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(65, 65)
		Me.Frame2.TabIndex = 12
		Me.Frame2.TabStop = False
		'
		'Label6S
		'
		Me.Label6S.BackColor = System.Drawing.SystemColors.Control
		Me.Label6S.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6S.Font = New System.Drawing.Font("Arial", 7.0!)
		Me.Label6S.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6S.Location = New System.Drawing.Point(8, 40)
		Me.Label6S.Name = "Label6S"
		Me.Label6S.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6S.Size = New System.Drawing.Size(50, 17)
		Me.Label6S.TabIndex = 41
		Me.Label6S.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(8, 16)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(50, 25)
		Me.Label6.TabIndex = 26
		Me.Label6.Text = "-"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.Label1S)
		Me.Frame1.Controls.Add(Me.Label1)
		Me.Frame1.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.Frame1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(2, 117)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(65, 65)
		Me.Frame1.TabIndex = 11
		Me.Frame1.TabStop = False
		'
		'Label1S
		'
		Me.Label1S.BackColor = System.Drawing.SystemColors.Control
		Me.Label1S.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1S.Font = New System.Drawing.Font("Arial", 7.0!)
		Me.Label1S.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1S.Location = New System.Drawing.Point(6, 40)
		Me.Label1S.Name = "Label1S"
		Me.Label1S.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1S.Size = New System.Drawing.Size(52, 17)
		Me.Label1S.TabIndex = 36
		Me.Label1S.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(8, 16)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(50, 25)
		Me.Label1.TabIndex = 21
		Me.Label1.Text = "-"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'FraDice
		'
		Me.FraDice.BackColor = System.Drawing.SystemColors.Control
		Me.FraDice.Controls.Add(Me.CmdRoll)
		Me.FraDice.Controls.Add(Me.Opt10)
		Me.FraDice.Controls.Add(Me.Opt9)
		Me.FraDice.Controls.Add(Me.Opt8)
		Me.FraDice.Controls.Add(Me.Opt7)
		Me.FraDice.Controls.Add(Me.Opt6)
		Me.FraDice.Controls.Add(Me.Opt5)
		Me.FraDice.Controls.Add(Me.Opt4)
		Me.FraDice.Controls.Add(Me.Opt3)
		Me.FraDice.Controls.Add(Me.Opt2)
		Me.FraDice.Controls.Add(Me.Opt1)
		Me.FraDice.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.FraDice.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FraDice.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FraDice.Location = New System.Drawing.Point(2, 2)
		Me.FraDice.Name = "FraDice"
		Me.FraDice.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FraDice.Size = New System.Drawing.Size(319, 62)
		Me.FraDice.TabIndex = 0
		Me.FraDice.TabStop = False
		Me.FraDice.Text = "Dice to roll:"
		Me.FraDice.UseCompatibleTextRendering = True
		'
		'CmdRoll
		'
		Me.CmdRoll.BackColor = System.Drawing.SystemColors.Control
		Me.CmdRoll.Cursor = System.Windows.Forms.Cursors.Default
		Me.CmdRoll.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.CmdRoll.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CmdRoll.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdRoll.Location = New System.Drawing.Point(240, 16)
		Me.CmdRoll.Name = "CmdRoll"
		Me.CmdRoll.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CmdRoll.Size = New System.Drawing.Size(65, 41)
		Me.CmdRoll.TabIndex = 32
		Me.CmdRoll.Text = "Roll "
		Me.CmdRoll.UseVisualStyleBackColor = False
		'
		'Opt10
		'
		Me.Opt10.BackColor = System.Drawing.SystemColors.Control
		Me.Opt10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Opt10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Opt10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Opt10.Location = New System.Drawing.Point(168, 40)
		Me.Opt10.Name = "Opt10"
		Me.Opt10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Opt10.Size = New System.Drawing.Size(46, 17)
		Me.Opt10.TabIndex = 10
		Me.Opt10.TabStop = True
		Me.Opt10.Text = "10"
		Me.Opt10.UseVisualStyleBackColor = False
		'
		'Opt9
		'
		Me.Opt9.BackColor = System.Drawing.SystemColors.Control
		Me.Opt9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Opt9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Opt9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Opt9.Location = New System.Drawing.Point(168, 16)
		Me.Opt9.Name = "Opt9"
		Me.Opt9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Opt9.Size = New System.Drawing.Size(46, 17)
		Me.Opt9.TabIndex = 9
		Me.Opt9.TabStop = True
		Me.Opt9.Text = " 9"
		Me.Opt9.UseVisualStyleBackColor = False
		'
		'Opt8
		'
		Me.Opt8.BackColor = System.Drawing.SystemColors.Control
		Me.Opt8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Opt8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Opt8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Opt8.Location = New System.Drawing.Point(128, 40)
		Me.Opt8.Name = "Opt8"
		Me.Opt8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Opt8.Size = New System.Drawing.Size(57, 17)
		Me.Opt8.TabIndex = 8
		Me.Opt8.TabStop = True
		Me.Opt8.Text = " 8"
		Me.Opt8.UseVisualStyleBackColor = False
		'
		'Opt7
		'
		Me.Opt7.BackColor = System.Drawing.SystemColors.Control
		Me.Opt7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Opt7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Opt7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Opt7.Location = New System.Drawing.Point(128, 16)
		Me.Opt7.Name = "Opt7"
		Me.Opt7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Opt7.Size = New System.Drawing.Size(49, 17)
		Me.Opt7.TabIndex = 7
		Me.Opt7.TabStop = True
		Me.Opt7.Text = " 7"
		Me.Opt7.UseVisualStyleBackColor = False
		'
		'Opt6
		'
		Me.Opt6.BackColor = System.Drawing.SystemColors.Control
		Me.Opt6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Opt6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Opt6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Opt6.Location = New System.Drawing.Point(88, 40)
		Me.Opt6.Name = "Opt6"
		Me.Opt6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Opt6.Size = New System.Drawing.Size(49, 17)
		Me.Opt6.TabIndex = 6
		Me.Opt6.TabStop = True
		Me.Opt6.Text = " 6"
		Me.Opt6.UseVisualStyleBackColor = False
		'
		'Opt5
		'
		Me.Opt5.BackColor = System.Drawing.SystemColors.Control
		Me.Opt5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Opt5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Opt5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Opt5.Location = New System.Drawing.Point(88, 16)
		Me.Opt5.Name = "Opt5"
		Me.Opt5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Opt5.Size = New System.Drawing.Size(49, 17)
		Me.Opt5.TabIndex = 5
		Me.Opt5.TabStop = True
		Me.Opt5.Text = " 5"
		Me.Opt5.UseVisualStyleBackColor = False
		'
		'Opt4
		'
		Me.Opt4.BackColor = System.Drawing.SystemColors.Control
		Me.Opt4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Opt4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Opt4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Opt4.Location = New System.Drawing.Point(48, 40)
		Me.Opt4.Name = "Opt4"
		Me.Opt4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Opt4.Size = New System.Drawing.Size(57, 17)
		Me.Opt4.TabIndex = 4
		Me.Opt4.TabStop = True
		Me.Opt4.Text = " 4"
		Me.Opt4.UseVisualStyleBackColor = False
		'
		'Opt3
		'
		Me.Opt3.BackColor = System.Drawing.SystemColors.Control
		Me.Opt3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Opt3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Opt3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Opt3.Location = New System.Drawing.Point(48, 16)
		Me.Opt3.Name = "Opt3"
		Me.Opt3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Opt3.Size = New System.Drawing.Size(49, 17)
		Me.Opt3.TabIndex = 3
		Me.Opt3.TabStop = True
		Me.Opt3.Text = " 3"
		Me.Opt3.UseVisualStyleBackColor = False
		'
		'Opt2
		'
		Me.Opt2.BackColor = System.Drawing.SystemColors.Control
		Me.Opt2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Opt2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Opt2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Opt2.Location = New System.Drawing.Point(8, 40)
		Me.Opt2.Name = "Opt2"
		Me.Opt2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Opt2.Size = New System.Drawing.Size(57, 17)
		Me.Opt2.TabIndex = 2
		Me.Opt2.TabStop = True
		Me.Opt2.Text = " 2"
		Me.Opt2.UseVisualStyleBackColor = False
		'
		'Opt1
		'
		Me.Opt1.BackColor = System.Drawing.SystemColors.Control
		Me.Opt1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Opt1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Opt1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Opt1.Location = New System.Drawing.Point(8, 16)
		Me.Opt1.Name = "Opt1"
		Me.Opt1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Opt1.Size = New System.Drawing.Size(57, 17)
		Me.Opt1.TabIndex = 1
		Me.Opt1.TabStop = True
		Me.Opt1.Text = " 1"
		Me.Opt1.UseVisualStyleBackColor = False
		'
		'FrmD10Roller
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(326, 249)
		Me.Controls.Add(Me.Frame11)
		Me.Controls.Add(Me.Frame10)
		Me.Controls.Add(Me.Frame9)
		Me.Controls.Add(Me.Frame8)
		Me.Controls.Add(Me.Frame7)
		Me.Controls.Add(Me.Frame6)
		Me.Controls.Add(Me.Frame5)
		Me.Controls.Add(Me.Frame4)
		Me.Controls.Add(Me.Frame3)
		Me.Controls.Add(Me.Frame2)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.FraDice)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(-47, -10)
		Me.MaximizeBox = False
		Me.Name = "FrmD10Roller"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
		Me.Text = "Seltetro's d10 Roller"
		Me.Frame11.ResumeLayout(False)
		Me.Frame10.ResumeLayout(False)
		Me.Frame9.ResumeLayout(False)
		Me.Frame8.ResumeLayout(False)
		Me.Frame7.ResumeLayout(False)
		Me.Frame6.ResumeLayout(False)
		Me.Frame5.ResumeLayout(False)
		Me.Frame4.ResumeLayout(False)
		Me.Frame3.ResumeLayout(False)
		Me.Frame2.ResumeLayout(False)
		Me.Frame1.ResumeLayout(False)
		Me.FraDice.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Public WithEvents ComboD As System.Windows.Forms.ComboBox
	Public WithEvents Check As System.Windows.Forms.CheckBox
	Public WithEvents Frame11 As System.Windows.Forms.GroupBox
	Public WithEvents Label10S As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Frame10 As System.Windows.Forms.GroupBox
	Public WithEvents Label5S As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Frame9 As System.Windows.Forms.GroupBox
	Public WithEvents Label9S As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Frame8 As System.Windows.Forms.GroupBox
	Public WithEvents Label4S As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Frame7 As System.Windows.Forms.GroupBox
	Public WithEvents Label8S As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Frame6 As System.Windows.Forms.GroupBox
	Public WithEvents Label3S As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Frame5 As System.Windows.Forms.GroupBox
	Public WithEvents Label7S As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Frame4 As System.Windows.Forms.GroupBox
	Public WithEvents Label2S As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents Label6S As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents Label1S As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents CmdClear As System.Windows.Forms.Button
	Public WithEvents CmdRoll As System.Windows.Forms.Button
	Public WithEvents Opt10 As System.Windows.Forms.RadioButton
	Public WithEvents Opt9 As System.Windows.Forms.RadioButton
	Public WithEvents Opt8 As System.Windows.Forms.RadioButton
	Public WithEvents Opt7 As System.Windows.Forms.RadioButton
	Public WithEvents Opt6 As System.Windows.Forms.RadioButton
	Public WithEvents Opt5 As System.Windows.Forms.RadioButton
	Public WithEvents Opt4 As System.Windows.Forms.RadioButton
	Public WithEvents Opt3 As System.Windows.Forms.RadioButton
	Public WithEvents Opt2 As System.Windows.Forms.RadioButton
	Public WithEvents Opt1 As System.Windows.Forms.RadioButton
	Public WithEvents FraDice As System.Windows.Forms.GroupBox
End Class
