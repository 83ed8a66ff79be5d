<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ValuesForm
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
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents Label39 As System.Windows.Forms.Label
	Public WithEvents Label41 As System.Windows.Forms.Label
	Public WithEvents Label42 As System.Windows.Forms.Label
	Public WithEvents Label38 As System.Windows.Forms.Label
	Public WithEvents tb2 As System.Windows.Forms.TextBox
	Public WithEvents tb0 As System.Windows.Forms.TextBox
	Public WithEvents tb3 As System.Windows.Forms.TextBox
	Public WithEvents tb1 As System.Windows.Forms.TextBox
	Public WithEvents cmdSave As System.Windows.Forms.Button
	Public WithEvents tb5 As System.Windows.Forms.TextBox
	Public WithEvents tb6 As System.Windows.Forms.TextBox
	Public WithEvents tb7 As System.Windows.Forms.TextBox
	Public WithEvents tb8 As System.Windows.Forms.TextBox
	Public WithEvents tb4 As System.Windows.Forms.TextBox
	Public WithEvents _SSTab1_TabPage0 As System.Windows.Forms.TabPage
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents _Label3_100 As System.Windows.Forms.Label
	Public WithEvents Label25 As System.Windows.Forms.Label
	Public WithEvents Label24 As System.Windows.Forms.Label
	Public WithEvents Label21 As System.Windows.Forms.Label
	Public WithEvents Label19 As System.Windows.Forms.Label
	Public WithEvents Label26 As System.Windows.Forms.Label
	Public WithEvents Label23 As System.Windows.Forms.Label
	Public WithEvents Label22 As System.Windows.Forms.Label
	Public WithEvents Label20 As System.Windows.Forms.Label
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents Label27 As System.Windows.Forms.Label
	Public WithEvents tb16 As System.Windows.Forms.TextBox
	Public WithEvents tb15 As System.Windows.Forms.TextBox
	Public WithEvents tb10 As System.Windows.Forms.TextBox
	Public WithEvents tb9 As System.Windows.Forms.TextBox
	Public WithEvents tb14 As System.Windows.Forms.TextBox
	Public WithEvents tb13 As System.Windows.Forms.TextBox
	Public WithEvents tb12 As System.Windows.Forms.TextBox
	Public WithEvents tb20 As System.Windows.Forms.TextBox
	Public WithEvents tb19 As System.Windows.Forms.TextBox
	Public WithEvents tb18 As System.Windows.Forms.TextBox
	Public WithEvents tb11 As System.Windows.Forms.TextBox
	Public WithEvents tb17 As System.Windows.Forms.TextBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents _SSTab1_TabPage1 As System.Windows.Forms.TabPage
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label28 As System.Windows.Forms.Label
	Public WithEvents Label29 As System.Windows.Forms.Label
	Public WithEvents Label30 As System.Windows.Forms.Label
	Public WithEvents Label31 As System.Windows.Forms.Label
	Public WithEvents Label32 As System.Windows.Forms.Label
	Public WithEvents Label33 As System.Windows.Forms.Label
	Public WithEvents Label34 As System.Windows.Forms.Label
	Public WithEvents Label35 As System.Windows.Forms.Label
	Public WithEvents Label36 As System.Windows.Forms.Label
	Public WithEvents Label37 As System.Windows.Forms.Label
	Public WithEvents tb21 As System.Windows.Forms.TextBox
	Public WithEvents tb22 As System.Windows.Forms.TextBox
	Public WithEvents tb23 As System.Windows.Forms.TextBox
	Public WithEvents tb24 As System.Windows.Forms.TextBox
	Public WithEvents tb25 As System.Windows.Forms.TextBox
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents _SSTab1_TabPage2 As System.Windows.Forms.TabPage
	Public WithEvents chkSkipResidualS As System.Windows.Forms.CheckBox
	Public WithEvents tb30 As System.Windows.Forms.TextBox
	Public WithEvents Command3 As System.Windows.Forms.Button
	Public WithEvents ckSLAdvection As System.Windows.Forms.CheckBox
	Public WithEvents ckVaporAdvection As System.Windows.Forms.CheckBox
	Public WithEvents ckSolidification As System.Windows.Forms.CheckBox
	Public WithEvents tb26 As System.Windows.Forms.TextBox
	Public WithEvents tb27 As System.Windows.Forms.TextBox
	Public WithEvents tb28 As System.Windows.Forms.TextBox
	Public WithEvents tb29 As System.Windows.Forms.TextBox
	Public WithEvents Label43 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents _SSTab1_TabPage3 As System.Windows.Forms.TabPage
	Public WithEvents SSTab1 As System.Windows.Forms.TabControl
	Public WithEvents Label40 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ValuesForm))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.tb2 = New System.Windows.Forms.TextBox
        Me.tb0 = New System.Windows.Forms.TextBox
        Me.tb3 = New System.Windows.Forms.TextBox
        Me.tb1 = New System.Windows.Forms.TextBox
        Me.cmdSave = New System.Windows.Forms.Button
        Me.tb5 = New System.Windows.Forms.TextBox
        Me.tb6 = New System.Windows.Forms.TextBox
        Me.tb7 = New System.Windows.Forms.TextBox
        Me.tb8 = New System.Windows.Forms.TextBox
        Me.tb4 = New System.Windows.Forms.TextBox
        Me.tb16 = New System.Windows.Forms.TextBox
        Me.tb15 = New System.Windows.Forms.TextBox
        Me.tb10 = New System.Windows.Forms.TextBox
        Me.tb9 = New System.Windows.Forms.TextBox
        Me.tb14 = New System.Windows.Forms.TextBox
        Me.tb13 = New System.Windows.Forms.TextBox
        Me.tb12 = New System.Windows.Forms.TextBox
        Me.tb20 = New System.Windows.Forms.TextBox
        Me.tb19 = New System.Windows.Forms.TextBox
        Me.tb18 = New System.Windows.Forms.TextBox
        Me.tb11 = New System.Windows.Forms.TextBox
        Me.tb17 = New System.Windows.Forms.TextBox
        Me.Command1 = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.tb21 = New System.Windows.Forms.TextBox
        Me.tb22 = New System.Windows.Forms.TextBox
        Me.tb23 = New System.Windows.Forms.TextBox
        Me.tb24 = New System.Windows.Forms.TextBox
        Me.tb25 = New System.Windows.Forms.TextBox
        Me.Command2 = New System.Windows.Forms.Button
        Me.tb30 = New System.Windows.Forms.TextBox
        Me.Command3 = New System.Windows.Forms.Button
        Me.ckSLAdvection = New System.Windows.Forms.CheckBox
        Me.ckVaporAdvection = New System.Windows.Forms.CheckBox
        Me.ckSolidification = New System.Windows.Forms.CheckBox
        Me.tb26 = New System.Windows.Forms.TextBox
        Me.tb27 = New System.Windows.Forms.TextBox
        Me.tb28 = New System.Windows.Forms.TextBox
        Me.tb29 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.tb31 = New System.Windows.Forms.TextBox
        Me.tb32 = New System.Windows.Forms.TextBox
        Me.SSTab1 = New System.Windows.Forms.TabControl
        Me._SSTab1_TabPage0 = New System.Windows.Forms.TabPage
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me._SSTab1_TabPage1 = New System.Windows.Forms.TabPage
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me._Label3_100 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me._SSTab1_TabPage2 = New System.Windows.Forms.TabPage
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me._SSTab1_TabPage3 = New System.Windows.Forms.TabPage
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.chkSkipResidualS = New System.Windows.Forms.CheckBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.SSTab1.SuspendLayout()
        Me._SSTab1_TabPage0.SuspendLayout()
        Me._SSTab1_TabPage1.SuspendLayout()
        Me._SSTab1_TabPage2.SuspendLayout()
        Me._SSTab1_TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(84, 121)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(105, 17)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "Co(S) in magma"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label10, "Initial concentration of sulfur in magma")
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(84, 35)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(105, 17)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "Co(H2O) in magma"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label9, "Initial concentration of water in magma")
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(84, 147)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(145, 17)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Sulfide sat. in liquid"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label2, "Sulfur concentration at sulfide saturation in magma")
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(84, 61)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(137, 17)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Vapor sat. in liquid"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label1, "Water saturation concentration in magma")
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(298, 35)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(121, 17)
        Me.Label11.TabIndex = 55
        Me.Label11.Text = "Co(Pd) in magma - ppb"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label11, "Initial conc. of Pd in magma in ppb")
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(298, 59)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(121, 17)
        Me.Label14.TabIndex = 56
        Me.Label14.Text = "Pd saturation  - ppb"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label14, "Concentration at which Pd metal will precipitate ")
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(84, 169)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(122, 32)
        Me.Label38.TabIndex = 79
        Me.Label38.Text = "C(S) in sulfide-saturate vapor"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label38, "Concentration of S in a sulfide saturated fluid")
        '
        'tb2
        '
        Me.tb2.AcceptsReturn = True
        Me.tb2.BackColor = System.Drawing.SystemColors.Window
        Me.tb2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb2.Location = New System.Drawing.Point(12, 121)
        Me.tb2.MaxLength = 0
        Me.tb2.Name = "tb2"
        Me.tb2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb2.Size = New System.Drawing.Size(65, 20)
        Me.tb2.TabIndex = 2
        Me.tb2.Text = "0.00035"
        Me.tb2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb2, "Permissible range: 0.000001 to 0.01")
        '
        'tb0
        '
        Me.tb0.AcceptsReturn = True
        Me.tb0.BackColor = System.Drawing.SystemColors.Window
        Me.tb0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb0.HideSelection = False
        Me.tb0.Location = New System.Drawing.Point(12, 35)
        Me.tb0.MaxLength = 0
        Me.tb0.Name = "tb0"
        Me.tb0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb0.Size = New System.Drawing.Size(65, 20)
        Me.tb0.TabIndex = 0
        Me.tb0.Text = "0.0100"
        Me.tb0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb0, "Permissible range: 0.0 to 0.1")
        '
        'tb3
        '
        Me.tb3.AcceptsReturn = True
        Me.tb3.BackColor = System.Drawing.SystemColors.Window
        Me.tb3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb3.Location = New System.Drawing.Point(12, 147)
        Me.tb3.MaxLength = 0
        Me.tb3.Name = "tb3"
        Me.tb3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb3.Size = New System.Drawing.Size(65, 20)
        Me.tb3.TabIndex = 3
        Me.tb3.Text = "0.00040"
        Me.tb3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb3, "Permissible range: 0.0001 to 0.001")
        '
        'tb1
        '
        Me.tb1.AcceptsReturn = True
        Me.tb1.BackColor = System.Drawing.SystemColors.Window
        Me.tb1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb1.Location = New System.Drawing.Point(12, 61)
        Me.tb1.MaxLength = 0
        Me.tb1.Name = "tb1"
        Me.tb1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb1.Size = New System.Drawing.Size(65, 20)
        Me.tb1.TabIndex = 1
        Me.tb1.Text = "0.0500"
        Me.tb1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb1, "Permissible range: 0.005 to 0.1")
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSave.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSave.Location = New System.Drawing.Point(307, 170)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSave.Size = New System.Drawing.Size(81, 25)
        Me.cmdSave.TabIndex = 9
        Me.cmdSave.Text = "Save"
        Me.ToolTip1.SetToolTip(Me.cmdSave, "Saves paramters as default ")
        Me.cmdSave.UseVisualStyleBackColor = False
        '
        'tb5
        '
        Me.tb5.AcceptsReturn = True
        Me.tb5.BackColor = System.Drawing.SystemColors.Window
        Me.tb5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb5.Location = New System.Drawing.Point(226, 35)
        Me.tb5.MaxLength = 0
        Me.tb5.Name = "tb5"
        Me.tb5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb5.Size = New System.Drawing.Size(65, 20)
        Me.tb5.TabIndex = 5
        Me.tb5.Text = "10.000"
        Me.tb5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb5, "Permissible range: 0.00 to 100.0")
        '
        'tb6
        '
        Me.tb6.AcceptsReturn = True
        Me.tb6.BackColor = System.Drawing.SystemColors.Window
        Me.tb6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb6.Location = New System.Drawing.Point(226, 59)
        Me.tb6.MaxLength = 0
        Me.tb6.Name = "tb6"
        Me.tb6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb6.Size = New System.Drawing.Size(65, 20)
        Me.tb6.TabIndex = 6
        Me.tb6.Text = "500.000"
        Me.tb6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb6, "Permissible range: 100 to 10,000")
        '
        'tb7
        '
        Me.tb7.AcceptsReturn = True
        Me.tb7.BackColor = System.Drawing.SystemColors.Window
        Me.tb7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb7.Location = New System.Drawing.Point(226, 85)
        Me.tb7.MaxLength = 0
        Me.tb7.Name = "tb7"
        Me.tb7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb7.Size = New System.Drawing.Size(65, 20)
        Me.tb7.TabIndex = 7
        Me.tb7.Text = "1000.00"
        Me.tb7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb7, "Permissible range: 100 to 10,000")
        '
        'tb8
        '
        Me.tb8.AcceptsReturn = True
        Me.tb8.BackColor = System.Drawing.SystemColors.Window
        Me.tb8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb8.Location = New System.Drawing.Point(226, 109)
        Me.tb8.MaxLength = 0
        Me.tb8.Name = "tb8"
        Me.tb8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb8.Size = New System.Drawing.Size(65, 20)
        Me.tb8.TabIndex = 8
        Me.tb8.Text = "500.000"
        Me.tb8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb8, "Permissible range: 100 to 10,000")
        '
        'tb4
        '
        Me.tb4.AcceptsReturn = True
        Me.tb4.BackColor = System.Drawing.SystemColors.Window
        Me.tb4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb4.Location = New System.Drawing.Point(12, 175)
        Me.tb4.MaxLength = 0
        Me.tb4.Name = "tb4"
        Me.tb4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb4.Size = New System.Drawing.Size(65, 20)
        Me.tb4.TabIndex = 4
        Me.tb4.Text = "0.2000"
        Me.tb4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb4, "Permissible range: 100 to 10,000")
        '
        'tb16
        '
        Me.tb16.AcceptsReturn = True
        Me.tb16.BackColor = System.Drawing.SystemColors.Window
        Me.tb16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb16.Location = New System.Drawing.Point(184, 49)
        Me.tb16.MaxLength = 0
        Me.tb16.Name = "tb16"
        Me.tb16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb16.Size = New System.Drawing.Size(65, 20)
        Me.tb16.TabIndex = 17
        Me.tb16.Text = "700.00"
        Me.tb16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb16, "Permissible range: 0.0 to 1,000")
        '
        'tb15
        '
        Me.tb15.AcceptsReturn = True
        Me.tb15.BackColor = System.Drawing.SystemColors.Window
        Me.tb15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb15.Location = New System.Drawing.Point(184, 25)
        Me.tb15.MaxLength = 0
        Me.tb15.Name = "tb15"
        Me.tb15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb15.Size = New System.Drawing.Size(65, 20)
        Me.tb15.TabIndex = 16
        Me.tb15.Text = "100.00"
        Me.tb15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb15, "Permissible range: 0.0 to 10,000")
        '
        'tb10
        '
        Me.tb10.AcceptsReturn = True
        Me.tb10.BackColor = System.Drawing.SystemColors.Window
        Me.tb10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb10.Location = New System.Drawing.Point(16, 49)
        Me.tb10.MaxLength = 0
        Me.tb10.Name = "tb10"
        Me.tb10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb10.Size = New System.Drawing.Size(65, 20)
        Me.tb10.TabIndex = 11
        Me.tb10.Text = "10000.00"
        Me.tb10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb10, "Permissible range: 0.00 to 100,000")
        '
        'tb9
        '
        Me.tb9.AcceptsReturn = True
        Me.tb9.BackColor = System.Drawing.SystemColors.Window
        Me.tb9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb9.Location = New System.Drawing.Point(16, 25)
        Me.tb9.MaxLength = 0
        Me.tb9.Name = "tb9"
        Me.tb9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb9.Size = New System.Drawing.Size(65, 20)
        Me.tb9.TabIndex = 10
        Me.tb9.Text = "100.00"
        Me.tb9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb9, "Permissible range: 0.00 to 10,000")
        '
        'tb14
        '
        Me.tb14.AcceptsReturn = True
        Me.tb14.BackColor = System.Drawing.SystemColors.Window
        Me.tb14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb14.Location = New System.Drawing.Point(16, 164)
        Me.tb14.MaxLength = 0
        Me.tb14.Name = "tb14"
        Me.tb14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb14.Size = New System.Drawing.Size(65, 20)
        Me.tb14.TabIndex = 15
        Me.tb14.Text = "1.00"
        Me.tb14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb14, "Permissible range: 0.0 to 1,000")
        '
        'tb13
        '
        Me.tb13.AcceptsReturn = True
        Me.tb13.BackColor = System.Drawing.SystemColors.Window
        Me.tb13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb13.Location = New System.Drawing.Point(16, 140)
        Me.tb13.MaxLength = 0
        Me.tb13.Name = "tb13"
        Me.tb13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb13.Size = New System.Drawing.Size(65, 20)
        Me.tb13.TabIndex = 14
        Me.tb13.Text = "10000.00"
        Me.tb13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb13, "Permissible range: 0.0 to 100,000")
        '
        'tb12
        '
        Me.tb12.AcceptsReturn = True
        Me.tb12.BackColor = System.Drawing.SystemColors.Window
        Me.tb12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb12.Location = New System.Drawing.Point(16, 116)
        Me.tb12.MaxLength = 0
        Me.tb12.Name = "tb12"
        Me.tb12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb12.Size = New System.Drawing.Size(65, 20)
        Me.tb12.TabIndex = 13
        Me.tb12.Text = "10.000"
        Me.tb12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb12, "Permissible range: 0.0 to 10,000")
        '
        'tb20
        '
        Me.tb20.AcceptsReturn = True
        Me.tb20.BackColor = System.Drawing.SystemColors.Window
        Me.tb20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb20.Location = New System.Drawing.Point(184, 164)
        Me.tb20.MaxLength = 0
        Me.tb20.Name = "tb20"
        Me.tb20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb20.Size = New System.Drawing.Size(65, 20)
        Me.tb20.TabIndex = 21
        Me.tb20.Text = "7.00"
        Me.tb20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb20, "Permissible range: 0.0 to 100.0")
        '
        'tb19
        '
        Me.tb19.AcceptsReturn = True
        Me.tb19.BackColor = System.Drawing.SystemColors.Window
        Me.tb19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb19.Location = New System.Drawing.Point(184, 140)
        Me.tb19.MaxLength = 0
        Me.tb19.Name = "tb19"
        Me.tb19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb19.Size = New System.Drawing.Size(65, 20)
        Me.tb19.TabIndex = 20
        Me.tb19.Text = "275.00"
        Me.tb19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb19, "Permissible range: 0.0 to 1,000")
        '
        'tb18
        '
        Me.tb18.AcceptsReturn = True
        Me.tb18.BackColor = System.Drawing.SystemColors.Window
        Me.tb18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb18.Location = New System.Drawing.Point(184, 116)
        Me.tb18.MaxLength = 0
        Me.tb18.Name = "tb18"
        Me.tb18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb18.Size = New System.Drawing.Size(65, 20)
        Me.tb18.TabIndex = 19
        Me.tb18.Text = "100.00"
        Me.tb18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb18, "Permissible range: 0.0 to 1,000")
        '
        'tb11
        '
        Me.tb11.AcceptsReturn = True
        Me.tb11.BackColor = System.Drawing.SystemColors.Window
        Me.tb11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb11.Location = New System.Drawing.Point(16, 73)
        Me.tb11.MaxLength = 0
        Me.tb11.Name = "tb11"
        Me.tb11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb11.Size = New System.Drawing.Size(65, 20)
        Me.tb11.TabIndex = 12
        Me.tb11.Text = "0.00"
        Me.tb11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb11, "Permissible range: 0 to 100.0")
        '
        'tb17
        '
        Me.tb17.AcceptsReturn = True
        Me.tb17.BackColor = System.Drawing.SystemColors.Window
        Me.tb17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb17.Location = New System.Drawing.Point(184, 73)
        Me.tb17.MaxLength = 0
        Me.tb17.Name = "tb17"
        Me.tb17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb17.Size = New System.Drawing.Size(65, 20)
        Me.tb17.TabIndex = 18
        Me.tb17.Text = "0.00"
        Me.tb17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb17, "Permissible range: 0.0 to 100")
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(304, 183)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(81, 25)
        Me.Command1.TabIndex = 22
        Me.Command1.Text = "Save"
        Me.ToolTip1.SetToolTip(Me.Command1, "Saves paramters as default ")
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(88, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(134, 17)
        Me.Label8.TabIndex = 50
        Me.Label8.Text = "V deposition (non-dim.)"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label8, "Growth rate of crystal pile, scaled by Characteristic velocity")
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(88, 42)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(121, 17)
        Me.Label28.TabIndex = 59
        Me.Label28.Text = "Liquid viscosity (Pa s)"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label28, "Viscosity of the liquid")
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(88, 66)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(161, 17)
        Me.Label29.TabIndex = 60
        Me.Label29.Text = "Matrix (solid) viscosity (Pa s)"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label29, "Effective bulk viscosity of the solid matrix")
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(88, 90)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(145, 17)
        Me.Label30.TabIndex = 61
        Me.Label30.Text = "Permability Constant, Ko"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label30, "Total height of the magma cahmber")
        '
        'tb21
        '
        Me.tb21.AcceptsReturn = True
        Me.tb21.BackColor = System.Drawing.SystemColors.Window
        Me.tb21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb21.Location = New System.Drawing.Point(16, 18)
        Me.tb21.MaxLength = 0
        Me.tb21.Name = "tb21"
        Me.tb21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb21.Size = New System.Drawing.Size(65, 20)
        Me.tb21.TabIndex = 23
        Me.tb21.Text = "0.50"
        Me.tb21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb21, "Permissible range: 0.01 to 10.0")
        '
        'tb22
        '
        Me.tb22.AcceptsReturn = True
        Me.tb22.BackColor = System.Drawing.SystemColors.Window
        Me.tb22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb22.Location = New System.Drawing.Point(16, 42)
        Me.tb22.MaxLength = 0
        Me.tb22.Name = "tb22"
        Me.tb22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb22.Size = New System.Drawing.Size(65, 20)
        Me.tb22.TabIndex = 24
        Me.tb22.Text = "10."
        Me.tb22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb22, "Permissible range: 0.01 to 10.0")
        '
        'tb23
        '
        Me.tb23.AcceptsReturn = True
        Me.tb23.BackColor = System.Drawing.SystemColors.Window
        Me.tb23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb23.Location = New System.Drawing.Point(16, 66)
        Me.tb23.MaxLength = 0
        Me.tb23.Name = "tb23"
        Me.tb23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb23.Size = New System.Drawing.Size(65, 20)
        Me.tb23.TabIndex = 25
        Me.tb23.Text = "5e14"
        Me.tb23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb23, "Permissible range: 1e10 to 1e20")
        '
        'tb24
        '
        Me.tb24.AcceptsReturn = True
        Me.tb24.BackColor = System.Drawing.SystemColors.Window
        Me.tb24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb24.Location = New System.Drawing.Point(16, 90)
        Me.tb24.MaxLength = 0
        Me.tb24.Name = "tb24"
        Me.tb24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb24.Size = New System.Drawing.Size(65, 20)
        Me.tb24.TabIndex = 26
        Me.tb24.Text = "0.0015"
        Me.tb24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb24, "Permissible range: 0.000001 to 0.1")
        '
        'tb25
        '
        Me.tb25.AcceptsReturn = True
        Me.tb25.BackColor = System.Drawing.SystemColors.Window
        Me.tb25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb25.Location = New System.Drawing.Point(234, 18)
        Me.tb25.MaxLength = 0
        Me.tb25.Name = "tb25"
        Me.tb25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb25.Size = New System.Drawing.Size(65, 20)
        Me.tb25.TabIndex = 27
        Me.tb25.Text = "1000.00"
        Me.tb25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb25, "Permissible range: 10 to 10,000")
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(304, 181)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(81, 25)
        Me.Command2.TabIndex = 28
        Me.Command2.Text = "Save"
        Me.ToolTip1.SetToolTip(Me.Command2, "Saves paramters as default ")
        Me.Command2.UseVisualStyleBackColor = False
        '
        'tb30
        '
        Me.tb30.AcceptsReturn = True
        Me.tb30.BackColor = System.Drawing.SystemColors.Window
        Me.tb30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb30.Location = New System.Drawing.Point(31, 111)
        Me.tb30.MaxLength = 0
        Me.tb30.Name = "tb30"
        Me.tb30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb30.Size = New System.Drawing.Size(65, 20)
        Me.tb30.TabIndex = 33
        Me.tb30.Text = ".00001"
        Me.tb30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb30, "Permissible range: 100 to 10,000")
        '
        'Command3
        '
        Me.Command3.BackColor = System.Drawing.SystemColors.Control
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Location = New System.Drawing.Point(298, 172)
        Me.Command3.Name = "Command3"
        Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.Size = New System.Drawing.Size(81, 25)
        Me.Command3.TabIndex = 34
        Me.Command3.Text = "Save"
        Me.ToolTip1.SetToolTip(Me.Command3, "Saves paramters as default ")
        Me.Command3.UseVisualStyleBackColor = False
        '
        'ckSLAdvection
        '
        Me.ckSLAdvection.BackColor = System.Drawing.SystemColors.Control
        Me.ckSLAdvection.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckSLAdvection.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckSLAdvection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ckSLAdvection.Location = New System.Drawing.Point(250, 36)
        Me.ckSLAdvection.Name = "ckSLAdvection"
        Me.ckSLAdvection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ckSLAdvection.Size = New System.Drawing.Size(176, 17)
        Me.ckSLAdvection.TabIndex = 53
        Me.ckSLAdvection.Text = "Skip S and L advection"
        Me.ToolTip1.SetToolTip(Me.ckSLAdvection, "When checked, pile grows without compaction")
        Me.ckSLAdvection.UseVisualStyleBackColor = False
        '
        'ckVaporAdvection
        '
        Me.ckVaporAdvection.BackColor = System.Drawing.SystemColors.Control
        Me.ckVaporAdvection.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckVaporAdvection.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckVaporAdvection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ckVaporAdvection.Location = New System.Drawing.Point(250, 60)
        Me.ckVaporAdvection.Name = "ckVaporAdvection"
        Me.ckVaporAdvection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ckVaporAdvection.Size = New System.Drawing.Size(163, 17)
        Me.ckVaporAdvection.TabIndex = 52
        Me.ckVaporAdvection.Text = "Skip vapor advection"
        Me.ToolTip1.SetToolTip(Me.ckVaporAdvection, "When checked, there is not advection of mass")
        Me.ckVaporAdvection.UseVisualStyleBackColor = False
        '
        'ckSolidification
        '
        Me.ckSolidification.BackColor = System.Drawing.SystemColors.Control
        Me.ckSolidification.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckSolidification.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckSolidification.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ckSolidification.Location = New System.Drawing.Point(250, 84)
        Me.ckSolidification.Name = "ckSolidification"
        Me.ckSolidification.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ckSolidification.Size = New System.Drawing.Size(113, 17)
        Me.ckSolidification.TabIndex = 51
        Me.ckSolidification.Text = "Skip Solidfication"
        Me.ToolTip1.SetToolTip(Me.ckSolidification, "When checked, thermal diffusion is skipped")
        Me.ckSolidification.UseVisualStyleBackColor = False
        '
        'tb26
        '
        Me.tb26.AcceptsReturn = True
        Me.tb26.BackColor = System.Drawing.SystemColors.Window
        Me.tb26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb26.Location = New System.Drawing.Point(31, 15)
        Me.tb26.MaxLength = 0
        Me.tb26.Name = "tb26"
        Me.tb26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb26.Size = New System.Drawing.Size(65, 20)
        Me.tb26.TabIndex = 29
        Me.tb26.Text = "3.00"
        Me.tb26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb26, "Permissible range: 0.01 to 100.0")
        '
        'tb27
        '
        Me.tb27.AcceptsReturn = True
        Me.tb27.BackColor = System.Drawing.SystemColors.Window
        Me.tb27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb27.Location = New System.Drawing.Point(31, 39)
        Me.tb27.MaxLength = 0
        Me.tb27.Name = "tb27"
        Me.tb27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb27.Size = New System.Drawing.Size(65, 20)
        Me.tb27.TabIndex = 30
        Me.tb27.Text = "-1.00"
        Me.tb27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb27, "Permissible range: -100.0 to -0.01")
        '
        'tb28
        '
        Me.tb28.AcceptsReturn = True
        Me.tb28.BackColor = System.Drawing.SystemColors.Window
        Me.tb28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb28.Location = New System.Drawing.Point(31, 63)
        Me.tb28.MaxLength = 0
        Me.tb28.Name = "tb28"
        Me.tb28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb28.Size = New System.Drawing.Size(65, 20)
        Me.tb28.TabIndex = 31
        Me.tb28.Text = "0.01"
        Me.tb28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb28, "Permissible range: 0.0001 to 0.1")
        '
        'tb29
        '
        Me.tb29.AcceptsReturn = True
        Me.tb29.BackColor = System.Drawing.SystemColors.Window
        Me.tb29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb29.Location = New System.Drawing.Point(31, 87)
        Me.tb29.MaxLength = 0
        Me.tb29.Name = "tb29"
        Me.tb29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb29.Size = New System.Drawing.Size(65, 20)
        Me.tb29.TabIndex = 32
        Me.tb29.Text = "0.001"
        Me.tb29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb29, "Permissible range: 0.0001 to 0.1")
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(103, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(113, 23)
        Me.Label7.TabIndex = 49
        Me.Label7.Text = "V(vapor) mult"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label7, "Vapor velocity = multiplier x characteristic velocity")
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(103, 40)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(105, 19)
        Me.Label16.TabIndex = 48
        Me.Label16.Text = "Cooling rate (C/yr)"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label16, "Cooling rate constant")
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(103, 63)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(113, 20)
        Me.Label17.TabIndex = 47
        Me.Label17.Text = "F(Compact) bottom"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label17, "Minimum liquid fraction for compaction")
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(103, 88)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(89, 19)
        Me.Label18.TabIndex = 46
        Me.Label18.Text = "F(Solid) bottom"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label18, "Minimum liquid fraction for solidifcation")
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(344, 192)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(97, 17)
        Me.Label40.TabIndex = 75
        Me.Label40.Text = "Pd saturation  - ppb"
        Me.ToolTip1.SetToolTip(Me.Label40, "Concentration at which Pd metal will precipitate ")
        '
        'tb31
        '
        Me.tb31.AcceptsReturn = True
        Me.tb31.BackColor = System.Drawing.SystemColors.Window
        Me.tb31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb31.Location = New System.Drawing.Point(31, 137)
        Me.tb31.MaxLength = 0
        Me.tb31.Name = "tb31"
        Me.tb31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb31.Size = New System.Drawing.Size(65, 20)
        Me.tb31.TabIndex = 83
        Me.tb31.Text = "1"
        Me.tb31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb31, "Permissible range: 100 to 10,000")
        '
        'tb32
        '
        Me.tb32.AcceptsReturn = True
        Me.tb32.BackColor = System.Drawing.SystemColors.Window
        Me.tb32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb32.Location = New System.Drawing.Point(31, 163)
        Me.tb32.MaxLength = 0
        Me.tb32.Name = "tb32"
        Me.tb32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb32.Size = New System.Drawing.Size(65, 20)
        Me.tb32.TabIndex = 85
        Me.tb32.Text = "0"
        Me.tb32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.tb32, "Permissible range: 100 to 10,000")
        '
        'SSTab1
        '
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage0)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage1)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage2)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage3)
        Me.SSTab1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSTab1.ItemSize = New System.Drawing.Size(42, 18)
        Me.SSTab1.Location = New System.Drawing.Point(4, 0)
        Me.SSTab1.Name = "SSTab1"
        Me.SSTab1.SelectedIndex = 0
        Me.SSTab1.Size = New System.Drawing.Size(437, 241)
        Me.SSTab1.TabIndex = 27
        '
        '_SSTab1_TabPage0
        '
        Me._SSTab1_TabPage0.Controls.Add(Me.Label10)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label9)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label2)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label1)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label11)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label14)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label39)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label41)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label42)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label38)
        Me._SSTab1_TabPage0.Controls.Add(Me.tb2)
        Me._SSTab1_TabPage0.Controls.Add(Me.tb0)
        Me._SSTab1_TabPage0.Controls.Add(Me.tb3)
        Me._SSTab1_TabPage0.Controls.Add(Me.tb1)
        Me._SSTab1_TabPage0.Controls.Add(Me.cmdSave)
        Me._SSTab1_TabPage0.Controls.Add(Me.tb5)
        Me._SSTab1_TabPage0.Controls.Add(Me.tb6)
        Me._SSTab1_TabPage0.Controls.Add(Me.tb7)
        Me._SSTab1_TabPage0.Controls.Add(Me.tb8)
        Me._SSTab1_TabPage0.Controls.Add(Me.tb4)
        Me._SSTab1_TabPage0.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage0.Name = "_SSTab1_TabPage0"
        Me._SSTab1_TabPage0.Size = New System.Drawing.Size(429, 215)
        Me._SSTab1_TabPage0.TabIndex = 0
        Me._SSTab1_TabPage0.Text = "Initial Magma"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.SystemColors.Control
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(16, 16)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(97, 17)
        Me.Label39.TabIndex = 72
        Me.Label39.Text = "Wt. Fraction:"
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.SystemColors.Control
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(298, 85)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(73, 17)
        Me.Label41.TabIndex = 76
        Me.Label41.Text = "Co (Ni - ppm)"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.SystemColors.Control
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(298, 109)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(81, 17)
        Me.Label42.TabIndex = 77
        Me.Label42.Text = "Co (Cu - ppm)"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_SSTab1_TabPage1
        '
        Me._SSTab1_TabPage1.Controls.Add(Me.Label13)
        Me._SSTab1_TabPage1.Controls.Add(Me.Label12)
        Me._SSTab1_TabPage1.Controls.Add(Me.Label6)
        Me._SSTab1_TabPage1.Controls.Add(Me.Label5)
        Me._SSTab1_TabPage1.Controls.Add(Me.Label4)
        Me._SSTab1_TabPage1.Controls.Add(Me._Label3_100)
        Me._SSTab1_TabPage1.Controls.Add(Me.Label25)
        Me._SSTab1_TabPage1.Controls.Add(Me.Label24)
        Me._SSTab1_TabPage1.Controls.Add(Me.Label21)
        Me._SSTab1_TabPage1.Controls.Add(Me.Label19)
        Me._SSTab1_TabPage1.Controls.Add(Me.Label26)
        Me._SSTab1_TabPage1.Controls.Add(Me.Label23)
        Me._SSTab1_TabPage1.Controls.Add(Me.Label22)
        Me._SSTab1_TabPage1.Controls.Add(Me.Label20)
        Me._SSTab1_TabPage1.Controls.Add(Me.Label15)
        Me._SSTab1_TabPage1.Controls.Add(Me.Label27)
        Me._SSTab1_TabPage1.Controls.Add(Me.tb16)
        Me._SSTab1_TabPage1.Controls.Add(Me.tb15)
        Me._SSTab1_TabPage1.Controls.Add(Me.tb10)
        Me._SSTab1_TabPage1.Controls.Add(Me.tb9)
        Me._SSTab1_TabPage1.Controls.Add(Me.tb14)
        Me._SSTab1_TabPage1.Controls.Add(Me.tb13)
        Me._SSTab1_TabPage1.Controls.Add(Me.tb12)
        Me._SSTab1_TabPage1.Controls.Add(Me.tb20)
        Me._SSTab1_TabPage1.Controls.Add(Me.tb19)
        Me._SSTab1_TabPage1.Controls.Add(Me.tb18)
        Me._SSTab1_TabPage1.Controls.Add(Me.tb11)
        Me._SSTab1_TabPage1.Controls.Add(Me.tb17)
        Me._SSTab1_TabPage1.Controls.Add(Me.Command1)
        Me._SSTab1_TabPage1.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage1.Name = "_SSTab1_TabPage1"
        Me._SSTab1_TabPage1.Size = New System.Drawing.Size(429, 215)
        Me._SSTab1_TabPage1.TabIndex = 1
        Me._SSTab1_TabPage1.Text = "Partition Coefs."
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(184, 7)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(41, 17)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "Cu"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(16, 7)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(81, 17)
        Me.Label12.TabIndex = 33
        Me.Label12.Text = "Pd"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(256, 49)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(97, 17)
        Me.Label6.TabIndex = 34
        Me.Label6.Text = "Sulfide/Liquid"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(256, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(89, 17)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "Vapor/Liquid"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(88, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(81, 17)
        Me.Label4.TabIndex = 36
        Me.Label4.Text = "Sulfide/Liquid"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label3_100
        '
        Me._Label3_100.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_100.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_100.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_100.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_100.Location = New System.Drawing.Point(88, 25)
        Me._Label3_100.Name = "_Label3_100"
        Me._Label3_100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_100.Size = New System.Drawing.Size(81, 17)
        Me._Label3_100.TabIndex = 37
        Me._Label3_100.Text = "Vapor/Liquid"
        Me._Label3_100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(88, 164)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(89, 17)
        Me.Label25.TabIndex = 38
        Me.Label25.Text = "Xtl/Liquid"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(88, 140)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(89, 17)
        Me.Label24.TabIndex = 39
        Me.Label24.Text = "Sulfide/Liquid"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(88, 116)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(89, 17)
        Me.Label21.TabIndex = 40
        Me.Label21.Text = "Vapor/Liquid"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(16, 97)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(25, 17)
        Me.Label19.TabIndex = 41
        Me.Label19.Text = "Ir"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(256, 164)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(89, 17)
        Me.Label26.TabIndex = 42
        Me.Label26.Text = "Xtl/Liquid"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(256, 140)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(89, 17)
        Me.Label23.TabIndex = 43
        Me.Label23.Text = "Sulfide/Liquid"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(256, 116)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(89, 17)
        Me.Label22.TabIndex = 44
        Me.Label22.Text = "Vapor/Liquid"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(184, 97)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(25, 17)
        Me.Label20.TabIndex = 45
        Me.Label20.Text = "Ni"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(88, 73)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(73, 17)
        Me.Label15.TabIndex = 57
        Me.Label15.Text = "Xtl/Liquid"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(256, 73)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(97, 17)
        Me.Label27.TabIndex = 58
        Me.Label27.Text = "Xtl/Liquid"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_SSTab1_TabPage2
        '
        Me._SSTab1_TabPage2.Controls.Add(Me.Label8)
        Me._SSTab1_TabPage2.Controls.Add(Me.Label28)
        Me._SSTab1_TabPage2.Controls.Add(Me.Label29)
        Me._SSTab1_TabPage2.Controls.Add(Me.Label30)
        Me._SSTab1_TabPage2.Controls.Add(Me.Label31)
        Me._SSTab1_TabPage2.Controls.Add(Me.Label32)
        Me._SSTab1_TabPage2.Controls.Add(Me.Label33)
        Me._SSTab1_TabPage2.Controls.Add(Me.Label34)
        Me._SSTab1_TabPage2.Controls.Add(Me.Label35)
        Me._SSTab1_TabPage2.Controls.Add(Me.Label36)
        Me._SSTab1_TabPage2.Controls.Add(Me.Label37)
        Me._SSTab1_TabPage2.Controls.Add(Me.tb21)
        Me._SSTab1_TabPage2.Controls.Add(Me.tb22)
        Me._SSTab1_TabPage2.Controls.Add(Me.tb23)
        Me._SSTab1_TabPage2.Controls.Add(Me.tb24)
        Me._SSTab1_TabPage2.Controls.Add(Me.tb25)
        Me._SSTab1_TabPage2.Controls.Add(Me.Command2)
        Me._SSTab1_TabPage2.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage2.Name = "_SSTab1_TabPage2"
        Me._SSTab1_TabPage2.Size = New System.Drawing.Size(429, 215)
        Me._SSTab1_TabPage2.TabIndex = 2
        Me._SSTab1_TabPage2.Text = "Compaction "
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(306, 18)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(113, 17)
        Me.Label31.TabIndex = 62
        Me.Label31.Text = "Column Height (m)"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Red
        Me.Label32.Location = New System.Drawing.Point(22, 123)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(57, 17)
        Me.Label32.TabIndex = 63
        Me.Label32.Text = "0.00"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Red
        Me.Label33.Location = New System.Drawing.Point(14, 147)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(65, 17)
        Me.Label33.TabIndex = 64
        Me.Label33.Text = "0.00"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.Control
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(86, 123)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(183, 17)
        Me.Label34.TabIndex = 65
        Me.Label34.Text = "Characteristic distance (m)"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(86, 147)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(169, 17)
        Me.Label35.TabIndex = 66
        Me.Label35.Text = "Characteristic time (yr)"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Red
        Me.Label36.Location = New System.Drawing.Point(14, 171)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(65, 17)
        Me.Label36.TabIndex = 67
        Me.Label36.Text = "0.00"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(86, 171)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(169, 17)
        Me.Label37.TabIndex = 68
        Me.Label37.Text = "Characteristic velocity (m/yr)"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_SSTab1_TabPage3
        '
        Me._SSTab1_TabPage3.Controls.Add(Me.Label44)
        Me._SSTab1_TabPage3.Controls.Add(Me.tb32)
        Me._SSTab1_TabPage3.Controls.Add(Me.Label3)
        Me._SSTab1_TabPage3.Controls.Add(Me.tb31)
        Me._SSTab1_TabPage3.Controls.Add(Me.chkSkipResidualS)
        Me._SSTab1_TabPage3.Controls.Add(Me.tb30)
        Me._SSTab1_TabPage3.Controls.Add(Me.Command3)
        Me._SSTab1_TabPage3.Controls.Add(Me.ckSLAdvection)
        Me._SSTab1_TabPage3.Controls.Add(Me.ckVaporAdvection)
        Me._SSTab1_TabPage3.Controls.Add(Me.ckSolidification)
        Me._SSTab1_TabPage3.Controls.Add(Me.tb26)
        Me._SSTab1_TabPage3.Controls.Add(Me.tb27)
        Me._SSTab1_TabPage3.Controls.Add(Me.tb28)
        Me._SSTab1_TabPage3.Controls.Add(Me.tb29)
        Me._SSTab1_TabPage3.Controls.Add(Me.Label43)
        Me._SSTab1_TabPage3.Controls.Add(Me.Label7)
        Me._SSTab1_TabPage3.Controls.Add(Me.Label16)
        Me._SSTab1_TabPage3.Controls.Add(Me.Label17)
        Me._SSTab1_TabPage3.Controls.Add(Me.Label18)
        Me._SSTab1_TabPage3.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage3.Name = "_SSTab1_TabPage3"
        Me._SSTab1_TabPage3.Size = New System.Drawing.Size(429, 215)
        Me._SSTab1_TabPage3.TabIndex = 3
        Me._SSTab1_TabPage3.Text = "Other"
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.SystemColors.Control
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(105, 164)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(105, 20)
        Me.Label44.TabIndex = 86
        Me.Label44.Text = "Trapping node"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(103, 137)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(105, 20)
        Me.Label3.TabIndex = 84
        Me.Label3.Text = "# Vapor mixing nodes"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSkipResidualS
        '
        Me.chkSkipResidualS.BackColor = System.Drawing.SystemColors.Control
        Me.chkSkipResidualS.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSkipResidualS.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSkipResidualS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSkipResidualS.Location = New System.Drawing.Point(250, 108)
        Me.chkSkipResidualS.Name = "chkSkipResidualS"
        Me.chkSkipResidualS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSkipResidualS.Size = New System.Drawing.Size(137, 17)
        Me.chkSkipResidualS.TabIndex = 82
        Me.chkSkipResidualS.Text = "Skip trapped sulfide"
        Me.chkSkipResidualS.UseVisualStyleBackColor = False
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.SystemColors.Control
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(103, 111)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(105, 20)
        Me.Label43.TabIndex = 81
        Me.Label43.Text = "Residual sulfide"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ValuesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(450, 239)
        Me.Controls.Add(Me.SSTab1)
        Me.Controls.Add(Me.Label40)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(92, 48)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ValuesForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Palladium - Input Parameters"
        Me.SSTab1.ResumeLayout(False)
        Me._SSTab1_TabPage0.ResumeLayout(False)
        Me._SSTab1_TabPage0.PerformLayout()
        Me._SSTab1_TabPage1.ResumeLayout(False)
        Me._SSTab1_TabPage1.PerformLayout()
        Me._SSTab1_TabPage2.ResumeLayout(False)
        Me._SSTab1_TabPage2.PerformLayout()
        Me._SSTab1_TabPage3.ResumeLayout(False)
        Me._SSTab1_TabPage3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents tb31 As System.Windows.Forms.TextBox
	Public WithEvents Label44 As System.Windows.Forms.Label
	Public WithEvents tb32 As System.Windows.Forms.TextBox
#End Region 
End Class
