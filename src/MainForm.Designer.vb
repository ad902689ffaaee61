<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class MainForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Text2 As System.Windows.Forms.TextBox
	Public WithEvents _FromBinOpt_1 As System.Windows.Forms.RadioButton
	Public WithEvents _FromOctOpt_0 As System.Windows.Forms.RadioButton
	Public WithEvents _FromDecOpt_0 As System.Windows.Forms.RadioButton
	Public WithEvents _FromHexOpt_0 As System.Windows.Forms.RadioButton
	Public WithEvents _FromCustomOpt_0 As System.Windows.Forms.RadioButton
	Public WithEvents BaseFrom_Text As System.Windows.Forms.TextBox
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents BaseTo_Text As System.Windows.Forms.TextBox
	Public WithEvents _ToCustomOpt_4 As System.Windows.Forms.RadioButton
	Public WithEvents _ToHexOpt_3 As System.Windows.Forms.RadioButton
	Public WithEvents _ToDecOpt_2 As System.Windows.Forms.RadioButton
	Public WithEvents _ToOctOpt_1 As System.Windows.Forms.RadioButton
	Public WithEvents _ToBinOpt_0 As System.Windows.Forms.RadioButton
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Result As System.Windows.Forms.TextBox
	Public WithEvents Number_Text As System.Windows.Forms.TextBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents FromBinOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents FromCustomOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents FromDecOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents FromHexOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents FromOctOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents ToBinOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents ToCustomOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents ToDecOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents ToHexOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents ToOctOpt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Text2 = New System.Windows.Forms.TextBox
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me._FromBinOpt_1 = New System.Windows.Forms.RadioButton
        Me._FromOctOpt_0 = New System.Windows.Forms.RadioButton
        Me._FromDecOpt_0 = New System.Windows.Forms.RadioButton
        Me._FromHexOpt_0 = New System.Windows.Forms.RadioButton
        Me._FromCustomOpt_0 = New System.Windows.Forms.RadioButton
        Me.BaseFrom_Text = New System.Windows.Forms.TextBox
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.BaseTo_Text = New System.Windows.Forms.TextBox
        Me._ToCustomOpt_4 = New System.Windows.Forms.RadioButton
        Me._ToHexOpt_3 = New System.Windows.Forms.RadioButton
        Me._ToDecOpt_2 = New System.Windows.Forms.RadioButton
        Me._ToOctOpt_1 = New System.Windows.Forms.RadioButton
        Me._ToBinOpt_0 = New System.Windows.Forms.RadioButton
        Me.Command1 = New System.Windows.Forms.Button
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.Result = New System.Windows.Forms.TextBox
        Me.Number_Text = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.FromBinOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.FromCustomOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.FromDecOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.FromHexOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.FromOctOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.ToBinOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.ToCustomOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.ToDecOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.ToHexOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.ToOctOpt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.FromBinOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromCustomOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromDecOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromHexOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromOctOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToBinOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToCustomOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToDecOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToHexOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToOctOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Text2
        '
        Me.Text2.AcceptsReturn = True
        Me.Text2.BackColor = System.Drawing.Color.White
        Me.Text2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.Location = New System.Drawing.Point(34, 251)
        Me.Text2.MaxLength = 0
        Me.Text2.Multiline = True
        Me.Text2.Name = "Text2"
        Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text2.Size = New System.Drawing.Size(217, 49)
        Me.Text2.TabIndex = 22
        Me.Text2.Text = "Number / From Base Mismatch:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     Insure the ""From Base"" is high enough" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     for the ""Number Entered""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Text2.Visible = False
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.Transparent
        Me.Frame2.Controls.Add(Me._FromBinOpt_1)
        Me.Frame2.Controls.Add(Me._FromOctOpt_0)
        Me.Frame2.Controls.Add(Me._FromDecOpt_0)
        Me.Frame2.Controls.Add(Me._FromHexOpt_0)
        Me.Frame2.Controls.Add(Me._FromCustomOpt_0)
        Me.Frame2.Controls.Add(Me.BaseFrom_Text)
        Me.Frame2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(11, 95)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(113, 145)
        Me.Frame2.TabIndex = 15
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "From Base"
        '
        '_FromBinOpt_1
        '
        Me._FromBinOpt_1.BackColor = System.Drawing.Color.Transparent
        Me._FromBinOpt_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._FromBinOpt_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FromBinOpt_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FromBinOpt.SetIndex(Me._FromBinOpt_1, CType(1, Short))
        Me._FromBinOpt_1.Location = New System.Drawing.Point(24, 48)
        Me._FromBinOpt_1.Name = "_FromBinOpt_1"
        Me._FromBinOpt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FromBinOpt_1.Size = New System.Drawing.Size(65, 17)
        Me._FromBinOpt_1.TabIndex = 21
        Me._FromBinOpt_1.TabStop = True
        Me._FromBinOpt_1.Text = "Binary"
        Me._FromBinOpt_1.UseVisualStyleBackColor = False
        '
        '_FromOctOpt_0
        '
        Me._FromOctOpt_0.BackColor = System.Drawing.Color.Transparent
        Me._FromOctOpt_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._FromOctOpt_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FromOctOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FromOctOpt.SetIndex(Me._FromOctOpt_0, CType(0, Short))
        Me._FromOctOpt_0.Location = New System.Drawing.Point(24, 64)
        Me._FromOctOpt_0.Name = "_FromOctOpt_0"
        Me._FromOctOpt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FromOctOpt_0.Size = New System.Drawing.Size(65, 17)
        Me._FromOctOpt_0.TabIndex = 20
        Me._FromOctOpt_0.TabStop = True
        Me._FromOctOpt_0.Text = "Oct"
        Me._FromOctOpt_0.UseVisualStyleBackColor = False
        '
        '_FromDecOpt_0
        '
        Me._FromDecOpt_0.BackColor = System.Drawing.Color.Transparent
        Me._FromDecOpt_0.Checked = True
        Me._FromDecOpt_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._FromDecOpt_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FromDecOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FromDecOpt.SetIndex(Me._FromDecOpt_0, CType(0, Short))
        Me._FromDecOpt_0.Location = New System.Drawing.Point(24, 80)
        Me._FromDecOpt_0.Name = "_FromDecOpt_0"
        Me._FromDecOpt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FromDecOpt_0.Size = New System.Drawing.Size(65, 17)
        Me._FromDecOpt_0.TabIndex = 19
        Me._FromDecOpt_0.TabStop = True
        Me._FromDecOpt_0.Text = "Dec"
        Me._FromDecOpt_0.UseVisualStyleBackColor = False
        '
        '_FromHexOpt_0
        '
        Me._FromHexOpt_0.BackColor = System.Drawing.Color.Transparent
        Me._FromHexOpt_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._FromHexOpt_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FromHexOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FromHexOpt.SetIndex(Me._FromHexOpt_0, CType(0, Short))
        Me._FromHexOpt_0.Location = New System.Drawing.Point(24, 96)
        Me._FromHexOpt_0.Name = "_FromHexOpt_0"
        Me._FromHexOpt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FromHexOpt_0.Size = New System.Drawing.Size(65, 17)
        Me._FromHexOpt_0.TabIndex = 18
        Me._FromHexOpt_0.TabStop = True
        Me._FromHexOpt_0.Text = "Hex"
        Me._FromHexOpt_0.UseVisualStyleBackColor = False
        '
        '_FromCustomOpt_0
        '
        Me._FromCustomOpt_0.BackColor = System.Drawing.Color.Transparent
        Me._FromCustomOpt_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._FromCustomOpt_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FromCustomOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FromCustomOpt.SetIndex(Me._FromCustomOpt_0, CType(0, Short))
        Me._FromCustomOpt_0.Location = New System.Drawing.Point(24, 112)
        Me._FromCustomOpt_0.Name = "_FromCustomOpt_0"
        Me._FromCustomOpt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FromCustomOpt_0.Size = New System.Drawing.Size(65, 17)
        Me._FromCustomOpt_0.TabIndex = 17
        Me._FromCustomOpt_0.TabStop = True
        Me._FromCustomOpt_0.Text = "Custom"
        Me._FromCustomOpt_0.UseVisualStyleBackColor = False
        '
        'BaseFrom_Text
        '
        Me.BaseFrom_Text.AcceptsReturn = True
        Me.BaseFrom_Text.BackColor = System.Drawing.SystemColors.Window
        Me.BaseFrom_Text.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BaseFrom_Text.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BaseFrom_Text.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaseFrom_Text.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BaseFrom_Text.Location = New System.Drawing.Point(32, 24)
        Me.BaseFrom_Text.MaxLength = 0
        Me.BaseFrom_Text.Name = "BaseFrom_Text"
        Me.BaseFrom_Text.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BaseFrom_Text.Size = New System.Drawing.Size(49, 20)
        Me.BaseFrom_Text.TabIndex = 16
        Me.BaseFrom_Text.Text = "10"
        Me.BaseFrom_Text.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.Transparent
        Me.Frame1.Controls.Add(Me.BaseTo_Text)
        Me.Frame1.Controls.Add(Me._ToCustomOpt_4)
        Me.Frame1.Controls.Add(Me._ToHexOpt_3)
        Me.Frame1.Controls.Add(Me._ToDecOpt_2)
        Me.Frame1.Controls.Add(Me._ToOctOpt_1)
        Me.Frame1.Controls.Add(Me._ToBinOpt_0)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(155, 95)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(113, 145)
        Me.Frame1.TabIndex = 8
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "To Base"
        '
        'BaseTo_Text
        '
        Me.BaseTo_Text.AcceptsReturn = True
        Me.BaseTo_Text.BackColor = System.Drawing.SystemColors.Window
        Me.BaseTo_Text.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BaseTo_Text.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BaseTo_Text.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaseTo_Text.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BaseTo_Text.Location = New System.Drawing.Point(32, 24)
        Me.BaseTo_Text.MaxLength = 0
        Me.BaseTo_Text.Name = "BaseTo_Text"
        Me.BaseTo_Text.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BaseTo_Text.Size = New System.Drawing.Size(49, 20)
        Me.BaseTo_Text.TabIndex = 14
        Me.BaseTo_Text.Text = "2"
        Me.BaseTo_Text.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_ToCustomOpt_4
        '
        Me._ToCustomOpt_4.BackColor = System.Drawing.Color.Transparent
        Me._ToCustomOpt_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._ToCustomOpt_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ToCustomOpt_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToCustomOpt.SetIndex(Me._ToCustomOpt_4, CType(4, Short))
        Me._ToCustomOpt_4.Location = New System.Drawing.Point(24, 112)
        Me._ToCustomOpt_4.Name = "_ToCustomOpt_4"
        Me._ToCustomOpt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ToCustomOpt_4.Size = New System.Drawing.Size(65, 17)
        Me._ToCustomOpt_4.TabIndex = 13
        Me._ToCustomOpt_4.TabStop = True
        Me._ToCustomOpt_4.Text = "Custom"
        Me._ToCustomOpt_4.UseVisualStyleBackColor = False
        '
        '_ToHexOpt_3
        '
        Me._ToHexOpt_3.BackColor = System.Drawing.Color.Transparent
        Me._ToHexOpt_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._ToHexOpt_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ToHexOpt_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToHexOpt.SetIndex(Me._ToHexOpt_3, CType(3, Short))
        Me._ToHexOpt_3.Location = New System.Drawing.Point(24, 96)
        Me._ToHexOpt_3.Name = "_ToHexOpt_3"
        Me._ToHexOpt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ToHexOpt_3.Size = New System.Drawing.Size(65, 17)
        Me._ToHexOpt_3.TabIndex = 12
        Me._ToHexOpt_3.TabStop = True
        Me._ToHexOpt_3.Text = "Hex"
        Me._ToHexOpt_3.UseVisualStyleBackColor = False
        '
        '_ToDecOpt_2
        '
        Me._ToDecOpt_2.BackColor = System.Drawing.Color.Transparent
        Me._ToDecOpt_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._ToDecOpt_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ToDecOpt_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToDecOpt.SetIndex(Me._ToDecOpt_2, CType(2, Short))
        Me._ToDecOpt_2.Location = New System.Drawing.Point(24, 80)
        Me._ToDecOpt_2.Name = "_ToDecOpt_2"
        Me._ToDecOpt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ToDecOpt_2.Size = New System.Drawing.Size(65, 17)
        Me._ToDecOpt_2.TabIndex = 11
        Me._ToDecOpt_2.TabStop = True
        Me._ToDecOpt_2.Text = "Dec"
        Me._ToDecOpt_2.UseVisualStyleBackColor = False
        '
        '_ToOctOpt_1
        '
        Me._ToOctOpt_1.BackColor = System.Drawing.Color.Transparent
        Me._ToOctOpt_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._ToOctOpt_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ToOctOpt_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToOctOpt.SetIndex(Me._ToOctOpt_1, CType(1, Short))
        Me._ToOctOpt_1.Location = New System.Drawing.Point(24, 64)
        Me._ToOctOpt_1.Name = "_ToOctOpt_1"
        Me._ToOctOpt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ToOctOpt_1.Size = New System.Drawing.Size(65, 17)
        Me._ToOctOpt_1.TabIndex = 10
        Me._ToOctOpt_1.TabStop = True
        Me._ToOctOpt_1.Text = "Oct"
        Me._ToOctOpt_1.UseVisualStyleBackColor = False
        '
        '_ToBinOpt_0
        '
        Me._ToBinOpt_0.BackColor = System.Drawing.Color.Transparent
        Me._ToBinOpt_0.Checked = True
        Me._ToBinOpt_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._ToBinOpt_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ToBinOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToBinOpt.SetIndex(Me._ToBinOpt_0, CType(0, Short))
        Me._ToBinOpt_0.Location = New System.Drawing.Point(24, 48)
        Me._ToBinOpt_0.Name = "_ToBinOpt_0"
        Me._ToBinOpt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ToBinOpt_0.Size = New System.Drawing.Size(65, 17)
        Me._ToBinOpt_0.TabIndex = 9
        Me._ToBinOpt_0.TabStop = True
        Me._ToBinOpt_0.Text = "Binary"
        Me._ToBinOpt_0.UseVisualStyleBackColor = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(98, 311)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(89, 25)
        Me.Command1.TabIndex = 7
        Me.Command1.Text = "Convert"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.Color.White
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(34, 251)
        Me.Text1.MaxLength = 0
        Me.Text1.Multiline = True
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(217, 49)
        Me.Text1.TabIndex = 6
        Me.Text1.Text = "Enter Valid Text:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     Decimal:  0 to 1,000,000,000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     Base:      2 to 37" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Result
        '
        Me.Result.AcceptsReturn = True
        Me.Result.BackColor = System.Drawing.SystemColors.Window
        Me.Result.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Result.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Result.Enabled = False
        Me.Result.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Result.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Result.Location = New System.Drawing.Point(38, 255)
        Me.Result.MaxLength = 0
        Me.Result.Name = "Result"
        Me.Result.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Result.Size = New System.Drawing.Size(209, 14)
        Me.Result.TabIndex = 1
        Me.Result.TabStop = False
        Me.Result.Text = "0000"
        Me.Result.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Number_Text
        '
        Me.Number_Text.AcceptsReturn = True
        Me.Number_Text.BackColor = System.Drawing.SystemColors.Window
        Me.Number_Text.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number_Text.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Number_Text.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Number_Text.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Number_Text.Location = New System.Drawing.Point(38, 55)
        Me.Number_Text.MaxLength = 0
        Me.Number_Text.Name = "Number_Text"
        Me.Number_Text.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Number_Text.Size = New System.Drawing.Size(209, 20)
        Me.Number_Text.TabIndex = 0
        Me.Number_Text.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(119, 279)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(47, 16)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Result"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(95, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(95, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Enter Number"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(284, 24)
        Me.MenuStrip1.TabIndex = 23
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(284, 345)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Result)
        Me.Controls.Add(Me.Number_Text)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(4, 23)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MainForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "AnyBase Converter"
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        CType(Me.FromBinOpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromCustomOpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromDecOpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromHexOpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromOctOpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToBinOpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToCustomOpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToDecOpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToHexOpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToOctOpt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
#End Region 
End Class
