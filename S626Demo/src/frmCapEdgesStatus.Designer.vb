<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCapEdgesStatus
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> _
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		Me.MdiParent = frmMain
		frmMain.Show
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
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
	Public WithEvents _chkDIN_21 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_20 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_19 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_18 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_17 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_16 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_31 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_30 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_29 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_28 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_27 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_26 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_25 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_24 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_23 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_22 As System.Windows.Forms.CheckBox
	Public WithEvents Line6 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents Line5 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents Line4 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents _Label2_5 As System.Windows.Forms.Label
	Public WithEvents _Label2_4 As System.Windows.Forms.Label
	Public WithEvents _Frame1_1 As System.Windows.Forms.GroupBox
	Public WithEvents _chkDIN_9 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_8 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_7 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_6 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_5 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_4 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_3 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_2 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_1 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_0 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_15 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_14 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_13 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_12 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_11 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_10 As System.Windows.Forms.CheckBox
	Public WithEvents Line3 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents Line2 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents Line1 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents _Label2_2 As System.Windows.Forms.Label
	Public WithEvents _Label2_1 As System.Windows.Forms.Label
	Public WithEvents _Frame1_0 As System.Windows.Forms.GroupBox
	Public WithEvents _chkDIN_39 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_38 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_37 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_36 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_35 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_34 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_33 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDIN_32 As System.Windows.Forms.CheckBox
	Public WithEvents Line9 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents _Label2_8 As System.Windows.Forms.Label
	Public WithEvents _Label2_7 As System.Windows.Forms.Label
	Public WithEvents _Frame1_3 As System.Windows.Forms.GroupBox
	Public WithEvents Frame1 As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents chkDIN As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	Public WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmCapEdgesStatus))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me._Frame1_1 = New System.Windows.Forms.GroupBox
		Me._chkDIN_21 = New System.Windows.Forms.CheckBox
		Me._chkDIN_20 = New System.Windows.Forms.CheckBox
		Me._chkDIN_19 = New System.Windows.Forms.CheckBox
		Me._chkDIN_18 = New System.Windows.Forms.CheckBox
		Me._chkDIN_17 = New System.Windows.Forms.CheckBox
		Me._chkDIN_16 = New System.Windows.Forms.CheckBox
		Me._chkDIN_31 = New System.Windows.Forms.CheckBox
		Me._chkDIN_30 = New System.Windows.Forms.CheckBox
		Me._chkDIN_29 = New System.Windows.Forms.CheckBox
		Me._chkDIN_28 = New System.Windows.Forms.CheckBox
		Me._chkDIN_27 = New System.Windows.Forms.CheckBox
		Me._chkDIN_26 = New System.Windows.Forms.CheckBox
		Me._chkDIN_25 = New System.Windows.Forms.CheckBox
		Me._chkDIN_24 = New System.Windows.Forms.CheckBox
		Me._chkDIN_23 = New System.Windows.Forms.CheckBox
		Me._chkDIN_22 = New System.Windows.Forms.CheckBox
		Me.Line6 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line5 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line4 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me._Label2_5 = New System.Windows.Forms.Label
		Me._Label2_4 = New System.Windows.Forms.Label
		Me._Frame1_0 = New System.Windows.Forms.GroupBox
		Me._chkDIN_9 = New System.Windows.Forms.CheckBox
		Me._chkDIN_8 = New System.Windows.Forms.CheckBox
		Me._chkDIN_7 = New System.Windows.Forms.CheckBox
		Me._chkDIN_6 = New System.Windows.Forms.CheckBox
		Me._chkDIN_5 = New System.Windows.Forms.CheckBox
		Me._chkDIN_4 = New System.Windows.Forms.CheckBox
		Me._chkDIN_3 = New System.Windows.Forms.CheckBox
		Me._chkDIN_2 = New System.Windows.Forms.CheckBox
		Me._chkDIN_1 = New System.Windows.Forms.CheckBox
		Me._chkDIN_0 = New System.Windows.Forms.CheckBox
		Me._chkDIN_15 = New System.Windows.Forms.CheckBox
		Me._chkDIN_14 = New System.Windows.Forms.CheckBox
		Me._chkDIN_13 = New System.Windows.Forms.CheckBox
		Me._chkDIN_12 = New System.Windows.Forms.CheckBox
		Me._chkDIN_11 = New System.Windows.Forms.CheckBox
		Me._chkDIN_10 = New System.Windows.Forms.CheckBox
		Me.Line3 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line2 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line1 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me._Label2_2 = New System.Windows.Forms.Label
		Me._Label2_1 = New System.Windows.Forms.Label
		Me._Frame1_3 = New System.Windows.Forms.GroupBox
		Me._chkDIN_39 = New System.Windows.Forms.CheckBox
		Me._chkDIN_38 = New System.Windows.Forms.CheckBox
		Me._chkDIN_37 = New System.Windows.Forms.CheckBox
		Me._chkDIN_36 = New System.Windows.Forms.CheckBox
		Me._chkDIN_35 = New System.Windows.Forms.CheckBox
		Me._chkDIN_34 = New System.Windows.Forms.CheckBox
		Me._chkDIN_33 = New System.Windows.Forms.CheckBox
		Me._chkDIN_32 = New System.Windows.Forms.CheckBox
		Me.Line9 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me._Label2_8 = New System.Windows.Forms.Label
		Me._Label2_7 = New System.Windows.Forms.Label
		Me.Frame1 = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(components)
		Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.chkDIN = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		Me._Frame1_1.SuspendLayout()
		Me._Frame1_0.SuspendLayout()
		Me._Frame1_3.SuspendLayout()
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		CType(Me.Frame1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkDIN, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Text = "DIO Capture Flags"
		Me.ClientSize = New System.Drawing.Size(661, 45)
		Me.Location = New System.Drawing.Point(277, 57)
		Me.MaximizeBox = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
		Me.MinimizeBox = False
		Me.ShowInTaskbar = False
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ControlBox = True
		Me.Enabled = True
		Me.KeyPreview = False
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpButton = False
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Name = "frmCapEdgesStatus"
		Me._Frame1_1.Size = New System.Drawing.Size(261, 45)
		Me._Frame1_1.Location = New System.Drawing.Point(136, 0)
		Me._Frame1_1.TabIndex = 6
		Me._Frame1_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Frame1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Frame1_1.Enabled = True
		Me._Frame1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Frame1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame1_1.Visible = True
		Me._Frame1_1.Padding = New System.Windows.Forms.Padding(0)
		Me._Frame1_1.Name = "_Frame1_1"
		Me._chkDIN_21.Enabled = False
		Me._chkDIN_21.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_21.Location = New System.Drawing.Point(164, 12)
		Me._chkDIN_21.TabIndex = 40
		Me._chkDIN_21.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_21.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_21.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_21.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_21.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_21.Text = ""
		Me._chkDIN_21.CausesValidation = True
		Me._chkDIN_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_21.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_21.TabStop = True
		Me._chkDIN_21.Visible = True
		Me._chkDIN_21.Name = "_chkDIN_21"
		Me._chkDIN_20.Enabled = False
		Me._chkDIN_20.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_20.Location = New System.Drawing.Point(180, 12)
		Me._chkDIN_20.TabIndex = 39
		Me._chkDIN_20.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_20.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_20.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_20.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_20.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_20.Text = ""
		Me._chkDIN_20.CausesValidation = True
		Me._chkDIN_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_20.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_20.TabStop = True
		Me._chkDIN_20.Visible = True
		Me._chkDIN_20.Name = "_chkDIN_20"
		Me._chkDIN_19.Enabled = False
		Me._chkDIN_19.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_19.Location = New System.Drawing.Point(196, 12)
		Me._chkDIN_19.TabIndex = 38
		Me._chkDIN_19.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_19.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_19.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_19.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_19.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_19.Text = ""
		Me._chkDIN_19.CausesValidation = True
		Me._chkDIN_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_19.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_19.TabStop = True
		Me._chkDIN_19.Visible = True
		Me._chkDIN_19.Name = "_chkDIN_19"
		Me._chkDIN_18.Enabled = False
		Me._chkDIN_18.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_18.Location = New System.Drawing.Point(212, 12)
		Me._chkDIN_18.TabIndex = 37
		Me._chkDIN_18.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_18.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_18.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_18.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_18.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_18.Text = ""
		Me._chkDIN_18.CausesValidation = True
		Me._chkDIN_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_18.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_18.TabStop = True
		Me._chkDIN_18.Visible = True
		Me._chkDIN_18.Name = "_chkDIN_18"
		Me._chkDIN_17.Enabled = False
		Me._chkDIN_17.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_17.Location = New System.Drawing.Point(228, 12)
		Me._chkDIN_17.TabIndex = 36
		Me._chkDIN_17.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_17.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_17.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_17.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_17.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_17.Text = ""
		Me._chkDIN_17.CausesValidation = True
		Me._chkDIN_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_17.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_17.TabStop = True
		Me._chkDIN_17.Visible = True
		Me._chkDIN_17.Name = "_chkDIN_17"
		Me._chkDIN_16.Enabled = False
		Me._chkDIN_16.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_16.Location = New System.Drawing.Point(244, 12)
		Me._chkDIN_16.TabIndex = 35
		Me._chkDIN_16.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_16.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_16.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_16.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_16.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_16.Text = ""
		Me._chkDIN_16.CausesValidation = True
		Me._chkDIN_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_16.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_16.TabStop = True
		Me._chkDIN_16.Visible = True
		Me._chkDIN_16.Name = "_chkDIN_16"
		Me._chkDIN_31.Enabled = False
		Me._chkDIN_31.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_31.Location = New System.Drawing.Point(4, 12)
		Me._chkDIN_31.TabIndex = 34
		Me._chkDIN_31.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_31.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_31.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_31.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_31.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_31.Text = ""
		Me._chkDIN_31.CausesValidation = True
		Me._chkDIN_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_31.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_31.TabStop = True
		Me._chkDIN_31.Visible = True
		Me._chkDIN_31.Name = "_chkDIN_31"
		Me._chkDIN_30.Enabled = False
		Me._chkDIN_30.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_30.Location = New System.Drawing.Point(20, 12)
		Me._chkDIN_30.TabIndex = 33
		Me._chkDIN_30.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_30.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_30.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_30.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_30.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_30.Text = ""
		Me._chkDIN_30.CausesValidation = True
		Me._chkDIN_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_30.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_30.TabStop = True
		Me._chkDIN_30.Visible = True
		Me._chkDIN_30.Name = "_chkDIN_30"
		Me._chkDIN_29.Enabled = False
		Me._chkDIN_29.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_29.Location = New System.Drawing.Point(36, 12)
		Me._chkDIN_29.TabIndex = 32
		Me._chkDIN_29.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_29.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_29.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_29.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_29.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_29.Text = ""
		Me._chkDIN_29.CausesValidation = True
		Me._chkDIN_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_29.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_29.TabStop = True
		Me._chkDIN_29.Visible = True
		Me._chkDIN_29.Name = "_chkDIN_29"
		Me._chkDIN_28.Enabled = False
		Me._chkDIN_28.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_28.Location = New System.Drawing.Point(52, 12)
		Me._chkDIN_28.TabIndex = 31
		Me._chkDIN_28.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_28.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_28.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_28.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_28.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_28.Text = ""
		Me._chkDIN_28.CausesValidation = True
		Me._chkDIN_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_28.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_28.TabStop = True
		Me._chkDIN_28.Visible = True
		Me._chkDIN_28.Name = "_chkDIN_28"
		Me._chkDIN_27.Enabled = False
		Me._chkDIN_27.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_27.Location = New System.Drawing.Point(68, 12)
		Me._chkDIN_27.TabIndex = 30
		Me._chkDIN_27.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_27.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_27.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_27.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_27.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_27.Text = ""
		Me._chkDIN_27.CausesValidation = True
		Me._chkDIN_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_27.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_27.TabStop = True
		Me._chkDIN_27.Visible = True
		Me._chkDIN_27.Name = "_chkDIN_27"
		Me._chkDIN_26.Enabled = False
		Me._chkDIN_26.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_26.Location = New System.Drawing.Point(84, 12)
		Me._chkDIN_26.TabIndex = 29
		Me._chkDIN_26.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_26.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_26.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_26.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_26.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_26.Text = ""
		Me._chkDIN_26.CausesValidation = True
		Me._chkDIN_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_26.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_26.TabStop = True
		Me._chkDIN_26.Visible = True
		Me._chkDIN_26.Name = "_chkDIN_26"
		Me._chkDIN_25.Enabled = False
		Me._chkDIN_25.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_25.Location = New System.Drawing.Point(100, 12)
		Me._chkDIN_25.TabIndex = 28
		Me._chkDIN_25.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_25.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_25.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_25.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_25.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_25.Text = ""
		Me._chkDIN_25.CausesValidation = True
		Me._chkDIN_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_25.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_25.TabStop = True
		Me._chkDIN_25.Visible = True
		Me._chkDIN_25.Name = "_chkDIN_25"
		Me._chkDIN_24.Enabled = False
		Me._chkDIN_24.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_24.Location = New System.Drawing.Point(116, 12)
		Me._chkDIN_24.TabIndex = 27
		Me._chkDIN_24.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_24.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_24.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_24.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_24.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_24.Text = ""
		Me._chkDIN_24.CausesValidation = True
		Me._chkDIN_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_24.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_24.TabStop = True
		Me._chkDIN_24.Visible = True
		Me._chkDIN_24.Name = "_chkDIN_24"
		Me._chkDIN_23.Enabled = False
		Me._chkDIN_23.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_23.Location = New System.Drawing.Point(132, 12)
		Me._chkDIN_23.TabIndex = 26
		Me._chkDIN_23.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_23.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_23.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_23.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_23.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_23.Text = ""
		Me._chkDIN_23.CausesValidation = True
		Me._chkDIN_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_23.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_23.TabStop = True
		Me._chkDIN_23.Visible = True
		Me._chkDIN_23.Name = "_chkDIN_23"
		Me._chkDIN_22.Enabled = False
		Me._chkDIN_22.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_22.Location = New System.Drawing.Point(148, 12)
		Me._chkDIN_22.TabIndex = 25
		Me._chkDIN_22.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_22.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_22.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_22.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_22.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_22.Text = ""
		Me._chkDIN_22.CausesValidation = True
		Me._chkDIN_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_22.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_22.TabStop = True
		Me._chkDIN_22.Visible = True
		Me._chkDIN_22.Name = "_chkDIN_22"
		Me.Line6.X1 = 194
		Me.Line6.X2 = 194
		Me.Line6.Y1 = 27
		Me.Line6.Y2 = -5
		Me.Line6.BorderColor = System.Drawing.SystemColors.WindowText
		Me.Line6.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
		Me.Line6.BorderWidth = 1
		Me.Line6.Visible = True
		Me.Line6.Name = "Line6"
		Me.Line5.X1 = 130
		Me.Line5.X2 = 130
		Me.Line5.Y1 = 27
		Me.Line5.Y2 = -5
		Me.Line5.BorderColor = System.Drawing.SystemColors.WindowText
		Me.Line5.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
		Me.Line5.BorderWidth = 1
		Me.Line5.Visible = True
		Me.Line5.Name = "Line5"
		Me.Line4.X1 = 66
		Me.Line4.X2 = 66
		Me.Line4.Y1 = 27
		Me.Line4.Y2 = -5
		Me.Line4.BorderColor = System.Drawing.SystemColors.WindowText
		Me.Line4.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
		Me.Line4.BorderWidth = 1
		Me.Line4.Visible = True
		Me.Line4.Name = "Line4"
		Me._Label2_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_5.Text = "31"
		Me._Label2_5.Size = New System.Drawing.Size(13, 13)
		Me._Label2_5.Location = New System.Drawing.Point(4, 28)
		Me._Label2_5.TabIndex = 8
		Me._Label2_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_5.Enabled = True
		Me._Label2_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_5.UseMnemonic = True
		Me._Label2_5.Visible = True
		Me._Label2_5.AutoSize = False
		Me._Label2_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label2_5.Name = "_Label2_5"
		Me._Label2_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_4.Text = "16"
		Me._Label2_4.Size = New System.Drawing.Size(13, 13)
		Me._Label2_4.Location = New System.Drawing.Point(244, 28)
		Me._Label2_4.TabIndex = 7
		Me._Label2_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_4.Enabled = True
		Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_4.UseMnemonic = True
		Me._Label2_4.Visible = True
		Me._Label2_4.AutoSize = False
		Me._Label2_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label2_4.Name = "_Label2_4"
		Me._Frame1_0.Size = New System.Drawing.Size(261, 45)
		Me._Frame1_0.Location = New System.Drawing.Point(400, 0)
		Me._Frame1_0.TabIndex = 3
		Me._Frame1_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Frame1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Frame1_0.Enabled = True
		Me._Frame1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Frame1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame1_0.Visible = True
		Me._Frame1_0.Padding = New System.Windows.Forms.Padding(0)
		Me._Frame1_0.Name = "_Frame1_0"
		Me._chkDIN_9.Enabled = False
		Me._chkDIN_9.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_9.Location = New System.Drawing.Point(100, 12)
		Me._chkDIN_9.TabIndex = 24
		Me._chkDIN_9.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_9.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_9.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_9.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_9.Text = ""
		Me._chkDIN_9.CausesValidation = True
		Me._chkDIN_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_9.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_9.TabStop = True
		Me._chkDIN_9.Visible = True
		Me._chkDIN_9.Name = "_chkDIN_9"
		Me._chkDIN_8.Enabled = False
		Me._chkDIN_8.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_8.Location = New System.Drawing.Point(116, 12)
		Me._chkDIN_8.TabIndex = 23
		Me._chkDIN_8.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_8.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_8.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_8.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_8.Text = ""
		Me._chkDIN_8.CausesValidation = True
		Me._chkDIN_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_8.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_8.TabStop = True
		Me._chkDIN_8.Visible = True
		Me._chkDIN_8.Name = "_chkDIN_8"
		Me._chkDIN_7.Enabled = False
		Me._chkDIN_7.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_7.Location = New System.Drawing.Point(132, 12)
		Me._chkDIN_7.TabIndex = 22
		Me._chkDIN_7.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_7.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_7.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_7.Text = ""
		Me._chkDIN_7.CausesValidation = True
		Me._chkDIN_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_7.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_7.TabStop = True
		Me._chkDIN_7.Visible = True
		Me._chkDIN_7.Name = "_chkDIN_7"
		Me._chkDIN_6.Enabled = False
		Me._chkDIN_6.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_6.Location = New System.Drawing.Point(148, 12)
		Me._chkDIN_6.TabIndex = 21
		Me._chkDIN_6.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_6.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_6.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_6.Text = ""
		Me._chkDIN_6.CausesValidation = True
		Me._chkDIN_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_6.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_6.TabStop = True
		Me._chkDIN_6.Visible = True
		Me._chkDIN_6.Name = "_chkDIN_6"
		Me._chkDIN_5.Enabled = False
		Me._chkDIN_5.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_5.Location = New System.Drawing.Point(164, 12)
		Me._chkDIN_5.TabIndex = 20
		Me._chkDIN_5.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_5.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_5.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_5.Text = ""
		Me._chkDIN_5.CausesValidation = True
		Me._chkDIN_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_5.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_5.TabStop = True
		Me._chkDIN_5.Visible = True
		Me._chkDIN_5.Name = "_chkDIN_5"
		Me._chkDIN_4.Enabled = False
		Me._chkDIN_4.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_4.Location = New System.Drawing.Point(180, 12)
		Me._chkDIN_4.TabIndex = 19
		Me._chkDIN_4.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_4.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_4.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_4.Text = ""
		Me._chkDIN_4.CausesValidation = True
		Me._chkDIN_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_4.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_4.TabStop = True
		Me._chkDIN_4.Visible = True
		Me._chkDIN_4.Name = "_chkDIN_4"
		Me._chkDIN_3.Enabled = False
		Me._chkDIN_3.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_3.Location = New System.Drawing.Point(196, 12)
		Me._chkDIN_3.TabIndex = 18
		Me._chkDIN_3.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_3.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_3.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_3.Text = ""
		Me._chkDIN_3.CausesValidation = True
		Me._chkDIN_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_3.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_3.TabStop = True
		Me._chkDIN_3.Visible = True
		Me._chkDIN_3.Name = "_chkDIN_3"
		Me._chkDIN_2.Enabled = False
		Me._chkDIN_2.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_2.Location = New System.Drawing.Point(212, 12)
		Me._chkDIN_2.TabIndex = 17
		Me._chkDIN_2.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_2.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_2.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_2.Text = ""
		Me._chkDIN_2.CausesValidation = True
		Me._chkDIN_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_2.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_2.TabStop = True
		Me._chkDIN_2.Visible = True
		Me._chkDIN_2.Name = "_chkDIN_2"
		Me._chkDIN_1.Enabled = False
		Me._chkDIN_1.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_1.Location = New System.Drawing.Point(228, 12)
		Me._chkDIN_1.TabIndex = 16
		Me._chkDIN_1.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_1.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_1.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_1.Text = ""
		Me._chkDIN_1.CausesValidation = True
		Me._chkDIN_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_1.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_1.TabStop = True
		Me._chkDIN_1.Visible = True
		Me._chkDIN_1.Name = "_chkDIN_1"
		Me._chkDIN_0.Enabled = False
		Me._chkDIN_0.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_0.Location = New System.Drawing.Point(244, 12)
		Me._chkDIN_0.TabIndex = 15
		Me._chkDIN_0.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_0.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_0.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_0.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_0.Text = ""
		Me._chkDIN_0.CausesValidation = True
		Me._chkDIN_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_0.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_0.TabStop = True
		Me._chkDIN_0.Visible = True
		Me._chkDIN_0.Name = "_chkDIN_0"
		Me._chkDIN_15.Enabled = False
		Me._chkDIN_15.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_15.Location = New System.Drawing.Point(4, 12)
		Me._chkDIN_15.TabIndex = 14
		Me._chkDIN_15.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_15.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_15.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_15.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_15.Text = ""
		Me._chkDIN_15.CausesValidation = True
		Me._chkDIN_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_15.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_15.TabStop = True
		Me._chkDIN_15.Visible = True
		Me._chkDIN_15.Name = "_chkDIN_15"
		Me._chkDIN_14.Enabled = False
		Me._chkDIN_14.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_14.Location = New System.Drawing.Point(20, 12)
		Me._chkDIN_14.TabIndex = 13
		Me._chkDIN_14.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_14.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_14.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_14.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_14.Text = ""
		Me._chkDIN_14.CausesValidation = True
		Me._chkDIN_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_14.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_14.TabStop = True
		Me._chkDIN_14.Visible = True
		Me._chkDIN_14.Name = "_chkDIN_14"
		Me._chkDIN_13.Enabled = False
		Me._chkDIN_13.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_13.Location = New System.Drawing.Point(36, 12)
		Me._chkDIN_13.TabIndex = 12
		Me._chkDIN_13.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_13.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_13.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_13.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_13.Text = ""
		Me._chkDIN_13.CausesValidation = True
		Me._chkDIN_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_13.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_13.TabStop = True
		Me._chkDIN_13.Visible = True
		Me._chkDIN_13.Name = "_chkDIN_13"
		Me._chkDIN_12.Enabled = False
		Me._chkDIN_12.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_12.Location = New System.Drawing.Point(52, 12)
		Me._chkDIN_12.TabIndex = 11
		Me._chkDIN_12.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_12.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_12.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_12.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_12.Text = ""
		Me._chkDIN_12.CausesValidation = True
		Me._chkDIN_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_12.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_12.TabStop = True
		Me._chkDIN_12.Visible = True
		Me._chkDIN_12.Name = "_chkDIN_12"
		Me._chkDIN_11.Enabled = False
		Me._chkDIN_11.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_11.Location = New System.Drawing.Point(68, 12)
		Me._chkDIN_11.TabIndex = 10
		Me._chkDIN_11.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_11.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_11.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_11.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_11.Text = ""
		Me._chkDIN_11.CausesValidation = True
		Me._chkDIN_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_11.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_11.TabStop = True
		Me._chkDIN_11.Visible = True
		Me._chkDIN_11.Name = "_chkDIN_11"
		Me._chkDIN_10.Enabled = False
		Me._chkDIN_10.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_10.Location = New System.Drawing.Point(84, 12)
		Me._chkDIN_10.TabIndex = 9
		Me._chkDIN_10.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_10.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_10.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_10.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_10.Text = ""
		Me._chkDIN_10.CausesValidation = True
		Me._chkDIN_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_10.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_10.TabStop = True
		Me._chkDIN_10.Visible = True
		Me._chkDIN_10.Name = "_chkDIN_10"
		Me.Line3.X1 = 194
		Me.Line3.X2 = 194
		Me.Line3.Y1 = 27
		Me.Line3.Y2 = -5
		Me.Line3.BorderColor = System.Drawing.SystemColors.WindowText
		Me.Line3.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
		Me.Line3.BorderWidth = 1
		Me.Line3.Visible = True
		Me.Line3.Name = "Line3"
		Me.Line2.X1 = 130
		Me.Line2.X2 = 130
		Me.Line2.Y1 = 27
		Me.Line2.Y2 = -5
		Me.Line2.BorderColor = System.Drawing.SystemColors.WindowText
		Me.Line2.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
		Me.Line2.BorderWidth = 1
		Me.Line2.Visible = True
		Me.Line2.Name = "Line2"
		Me.Line1.X1 = 66
		Me.Line1.X2 = 66
		Me.Line1.Y1 = 27
		Me.Line1.Y2 = -5
		Me.Line1.BorderColor = System.Drawing.SystemColors.WindowText
		Me.Line1.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
		Me.Line1.BorderWidth = 1
		Me.Line1.Visible = True
		Me.Line1.Name = "Line1"
		Me._Label2_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_2.Text = "15"
		Me._Label2_2.Size = New System.Drawing.Size(13, 13)
		Me._Label2_2.Location = New System.Drawing.Point(4, 28)
		Me._Label2_2.TabIndex = 5
		Me._Label2_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_2.Enabled = True
		Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_2.UseMnemonic = True
		Me._Label2_2.Visible = True
		Me._Label2_2.AutoSize = False
		Me._Label2_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label2_2.Name = "_Label2_2"
		Me._Label2_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_1.Text = "0"
		Me._Label2_1.Size = New System.Drawing.Size(13, 13)
		Me._Label2_1.Location = New System.Drawing.Point(244, 28)
		Me._Label2_1.TabIndex = 4
		Me._Label2_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_1.Enabled = True
		Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_1.UseMnemonic = True
		Me._Label2_1.Visible = True
		Me._Label2_1.AutoSize = False
		Me._Label2_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label2_1.Name = "_Label2_1"
		Me._Frame1_3.Size = New System.Drawing.Size(133, 45)
		Me._Frame1_3.Location = New System.Drawing.Point(0, 0)
		Me._Frame1_3.TabIndex = 0
		Me._Frame1_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Frame1_3.BackColor = System.Drawing.SystemColors.Control
		Me._Frame1_3.Enabled = True
		Me._Frame1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Frame1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame1_3.Visible = True
		Me._Frame1_3.Padding = New System.Windows.Forms.Padding(0)
		Me._Frame1_3.Name = "_Frame1_3"
		Me._chkDIN_39.Enabled = False
		Me._chkDIN_39.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_39.Location = New System.Drawing.Point(4, 12)
		Me._chkDIN_39.TabIndex = 48
		Me._chkDIN_39.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_39.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_39.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_39.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_39.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_39.Text = ""
		Me._chkDIN_39.CausesValidation = True
		Me._chkDIN_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_39.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_39.TabStop = True
		Me._chkDIN_39.Visible = True
		Me._chkDIN_39.Name = "_chkDIN_39"
		Me._chkDIN_38.Enabled = False
		Me._chkDIN_38.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_38.Location = New System.Drawing.Point(20, 12)
		Me._chkDIN_38.TabIndex = 47
		Me._chkDIN_38.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_38.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_38.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_38.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_38.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_38.Text = ""
		Me._chkDIN_38.CausesValidation = True
		Me._chkDIN_38.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_38.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_38.TabStop = True
		Me._chkDIN_38.Visible = True
		Me._chkDIN_38.Name = "_chkDIN_38"
		Me._chkDIN_37.Enabled = False
		Me._chkDIN_37.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_37.Location = New System.Drawing.Point(36, 12)
		Me._chkDIN_37.TabIndex = 46
		Me._chkDIN_37.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_37.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_37.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_37.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_37.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_37.Text = ""
		Me._chkDIN_37.CausesValidation = True
		Me._chkDIN_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_37.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_37.TabStop = True
		Me._chkDIN_37.Visible = True
		Me._chkDIN_37.Name = "_chkDIN_37"
		Me._chkDIN_36.Enabled = False
		Me._chkDIN_36.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_36.Location = New System.Drawing.Point(52, 12)
		Me._chkDIN_36.TabIndex = 45
		Me._chkDIN_36.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_36.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_36.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_36.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_36.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_36.Text = ""
		Me._chkDIN_36.CausesValidation = True
		Me._chkDIN_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_36.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_36.TabStop = True
		Me._chkDIN_36.Visible = True
		Me._chkDIN_36.Name = "_chkDIN_36"
		Me._chkDIN_35.Enabled = False
		Me._chkDIN_35.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_35.Location = New System.Drawing.Point(68, 12)
		Me._chkDIN_35.TabIndex = 44
		Me._chkDIN_35.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_35.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_35.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_35.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_35.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_35.Text = ""
		Me._chkDIN_35.CausesValidation = True
		Me._chkDIN_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_35.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_35.TabStop = True
		Me._chkDIN_35.Visible = True
		Me._chkDIN_35.Name = "_chkDIN_35"
		Me._chkDIN_34.Enabled = False
		Me._chkDIN_34.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_34.Location = New System.Drawing.Point(84, 12)
		Me._chkDIN_34.TabIndex = 43
		Me._chkDIN_34.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_34.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_34.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_34.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_34.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_34.Text = ""
		Me._chkDIN_34.CausesValidation = True
		Me._chkDIN_34.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_34.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_34.TabStop = True
		Me._chkDIN_34.Visible = True
		Me._chkDIN_34.Name = "_chkDIN_34"
		Me._chkDIN_33.Enabled = False
		Me._chkDIN_33.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_33.Location = New System.Drawing.Point(100, 12)
		Me._chkDIN_33.TabIndex = 42
		Me._chkDIN_33.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_33.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_33.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_33.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_33.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_33.Text = ""
		Me._chkDIN_33.CausesValidation = True
		Me._chkDIN_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_33.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_33.TabStop = True
		Me._chkDIN_33.Visible = True
		Me._chkDIN_33.Name = "_chkDIN_33"
		Me._chkDIN_32.Enabled = False
		Me._chkDIN_32.Size = New System.Drawing.Size(13, 13)
		Me._chkDIN_32.Location = New System.Drawing.Point(116, 12)
		Me._chkDIN_32.TabIndex = 41
		Me._chkDIN_32.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDIN_32.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDIN_32.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDIN_32.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDIN_32.BackColor = System.Drawing.SystemColors.Control
		Me._chkDIN_32.Text = ""
		Me._chkDIN_32.CausesValidation = True
		Me._chkDIN_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDIN_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDIN_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDIN_32.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDIN_32.TabStop = True
		Me._chkDIN_32.Visible = True
		Me._chkDIN_32.Name = "_chkDIN_32"
		Me.Line9.X1 = 66
		Me.Line9.X2 = 66
		Me.Line9.Y1 = 27
		Me.Line9.Y2 = -5
		Me.Line9.BorderColor = System.Drawing.SystemColors.WindowText
		Me.Line9.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
		Me.Line9.BorderWidth = 1
		Me.Line9.Visible = True
		Me.Line9.Name = "Line9"
		Me._Label2_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_8.Text = "39"
		Me._Label2_8.Size = New System.Drawing.Size(13, 13)
		Me._Label2_8.Location = New System.Drawing.Point(4, 28)
		Me._Label2_8.TabIndex = 2
		Me._Label2_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_8.Enabled = True
		Me._Label2_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_8.UseMnemonic = True
		Me._Label2_8.Visible = True
		Me._Label2_8.AutoSize = False
		Me._Label2_8.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label2_8.Name = "_Label2_8"
		Me._Label2_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_7.Text = "32"
		Me._Label2_7.Size = New System.Drawing.Size(13, 13)
		Me._Label2_7.Location = New System.Drawing.Point(116, 28)
		Me._Label2_7.TabIndex = 1
		Me._Label2_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_7.Enabled = True
		Me._Label2_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_7.UseMnemonic = True
		Me._Label2_7.Visible = True
		Me._Label2_7.AutoSize = False
		Me._Label2_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label2_7.Name = "_Label2_7"
		Me.Frame1.SetIndex(_Frame1_1, CType(1, Short))
		Me.Frame1.SetIndex(_Frame1_0, CType(0, Short))
		Me.Frame1.SetIndex(_Frame1_3, CType(3, Short))
		Me.Label2.SetIndex(_Label2_5, CType(5, Short))
		Me.Label2.SetIndex(_Label2_4, CType(4, Short))
		Me.Label2.SetIndex(_Label2_2, CType(2, Short))
		Me.Label2.SetIndex(_Label2_1, CType(1, Short))
		Me.Label2.SetIndex(_Label2_8, CType(8, Short))
		Me.Label2.SetIndex(_Label2_7, CType(7, Short))
		Me.chkDIN.SetIndex(_chkDIN_21, CType(21, Short))
		Me.chkDIN.SetIndex(_chkDIN_20, CType(20, Short))
		Me.chkDIN.SetIndex(_chkDIN_19, CType(19, Short))
		Me.chkDIN.SetIndex(_chkDIN_18, CType(18, Short))
		Me.chkDIN.SetIndex(_chkDIN_17, CType(17, Short))
		Me.chkDIN.SetIndex(_chkDIN_16, CType(16, Short))
		Me.chkDIN.SetIndex(_chkDIN_31, CType(31, Short))
		Me.chkDIN.SetIndex(_chkDIN_30, CType(30, Short))
		Me.chkDIN.SetIndex(_chkDIN_29, CType(29, Short))
		Me.chkDIN.SetIndex(_chkDIN_28, CType(28, Short))
		Me.chkDIN.SetIndex(_chkDIN_27, CType(27, Short))
		Me.chkDIN.SetIndex(_chkDIN_26, CType(26, Short))
		Me.chkDIN.SetIndex(_chkDIN_25, CType(25, Short))
		Me.chkDIN.SetIndex(_chkDIN_24, CType(24, Short))
		Me.chkDIN.SetIndex(_chkDIN_23, CType(23, Short))
		Me.chkDIN.SetIndex(_chkDIN_22, CType(22, Short))
		Me.chkDIN.SetIndex(_chkDIN_9, CType(9, Short))
		Me.chkDIN.SetIndex(_chkDIN_8, CType(8, Short))
		Me.chkDIN.SetIndex(_chkDIN_7, CType(7, Short))
		Me.chkDIN.SetIndex(_chkDIN_6, CType(6, Short))
		Me.chkDIN.SetIndex(_chkDIN_5, CType(5, Short))
		Me.chkDIN.SetIndex(_chkDIN_4, CType(4, Short))
		Me.chkDIN.SetIndex(_chkDIN_3, CType(3, Short))
		Me.chkDIN.SetIndex(_chkDIN_2, CType(2, Short))
		Me.chkDIN.SetIndex(_chkDIN_1, CType(1, Short))
		Me.chkDIN.SetIndex(_chkDIN_0, CType(0, Short))
		Me.chkDIN.SetIndex(_chkDIN_15, CType(15, Short))
		Me.chkDIN.SetIndex(_chkDIN_14, CType(14, Short))
		Me.chkDIN.SetIndex(_chkDIN_13, CType(13, Short))
		Me.chkDIN.SetIndex(_chkDIN_12, CType(12, Short))
		Me.chkDIN.SetIndex(_chkDIN_11, CType(11, Short))
		Me.chkDIN.SetIndex(_chkDIN_10, CType(10, Short))
		Me.chkDIN.SetIndex(_chkDIN_39, CType(39, Short))
		Me.chkDIN.SetIndex(_chkDIN_38, CType(38, Short))
		Me.chkDIN.SetIndex(_chkDIN_37, CType(37, Short))
		Me.chkDIN.SetIndex(_chkDIN_36, CType(36, Short))
		Me.chkDIN.SetIndex(_chkDIN_35, CType(35, Short))
		Me.chkDIN.SetIndex(_chkDIN_34, CType(34, Short))
		Me.chkDIN.SetIndex(_chkDIN_33, CType(33, Short))
		Me.chkDIN.SetIndex(_chkDIN_32, CType(32, Short))
		CType(Me.chkDIN, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Frame1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Controls.Add(_Frame1_1)
		Me.Controls.Add(_Frame1_0)
		Me.Controls.Add(_Frame1_3)
		Me._Frame1_1.Controls.Add(_chkDIN_21)
		Me._Frame1_1.Controls.Add(_chkDIN_20)
		Me._Frame1_1.Controls.Add(_chkDIN_19)
		Me._Frame1_1.Controls.Add(_chkDIN_18)
		Me._Frame1_1.Controls.Add(_chkDIN_17)
		Me._Frame1_1.Controls.Add(_chkDIN_16)
		Me._Frame1_1.Controls.Add(_chkDIN_31)
		Me._Frame1_1.Controls.Add(_chkDIN_30)
		Me._Frame1_1.Controls.Add(_chkDIN_29)
		Me._Frame1_1.Controls.Add(_chkDIN_28)
		Me._Frame1_1.Controls.Add(_chkDIN_27)
		Me._Frame1_1.Controls.Add(_chkDIN_26)
		Me._Frame1_1.Controls.Add(_chkDIN_25)
		Me._Frame1_1.Controls.Add(_chkDIN_24)
		Me._Frame1_1.Controls.Add(_chkDIN_23)
		Me._Frame1_1.Controls.Add(_chkDIN_22)
		Me.ShapeContainer1.Shapes.Add(Line6)
		Me.ShapeContainer1.Shapes.Add(Line5)
		Me.ShapeContainer1.Shapes.Add(Line4)
		Me._Frame1_1.Controls.Add(_Label2_5)
		Me._Frame1_1.Controls.Add(_Label2_4)
		Me._Frame1_1.Controls.Add(ShapeContainer1)
		Me._Frame1_0.Controls.Add(_chkDIN_9)
		Me._Frame1_0.Controls.Add(_chkDIN_8)
		Me._Frame1_0.Controls.Add(_chkDIN_7)
		Me._Frame1_0.Controls.Add(_chkDIN_6)
		Me._Frame1_0.Controls.Add(_chkDIN_5)
		Me._Frame1_0.Controls.Add(_chkDIN_4)
		Me._Frame1_0.Controls.Add(_chkDIN_3)
		Me._Frame1_0.Controls.Add(_chkDIN_2)
		Me._Frame1_0.Controls.Add(_chkDIN_1)
		Me._Frame1_0.Controls.Add(_chkDIN_0)
		Me._Frame1_0.Controls.Add(_chkDIN_15)
		Me._Frame1_0.Controls.Add(_chkDIN_14)
		Me._Frame1_0.Controls.Add(_chkDIN_13)
		Me._Frame1_0.Controls.Add(_chkDIN_12)
		Me._Frame1_0.Controls.Add(_chkDIN_11)
		Me._Frame1_0.Controls.Add(_chkDIN_10)
		Me.ShapeContainer2.Shapes.Add(Line3)
		Me.ShapeContainer2.Shapes.Add(Line2)
		Me.ShapeContainer2.Shapes.Add(Line1)
		Me._Frame1_0.Controls.Add(_Label2_2)
		Me._Frame1_0.Controls.Add(_Label2_1)
		Me._Frame1_0.Controls.Add(ShapeContainer2)
		Me._Frame1_3.Controls.Add(_chkDIN_39)
		Me._Frame1_3.Controls.Add(_chkDIN_38)
		Me._Frame1_3.Controls.Add(_chkDIN_37)
		Me._Frame1_3.Controls.Add(_chkDIN_36)
		Me._Frame1_3.Controls.Add(_chkDIN_35)
		Me._Frame1_3.Controls.Add(_chkDIN_34)
		Me._Frame1_3.Controls.Add(_chkDIN_33)
		Me._Frame1_3.Controls.Add(_chkDIN_32)
		Me.ShapeContainer3.Shapes.Add(Line9)
		Me._Frame1_3.Controls.Add(_Label2_8)
		Me._Frame1_3.Controls.Add(_Label2_7)
		Me._Frame1_3.Controls.Add(ShapeContainer3)
		Me._Frame1_1.ResumeLayout(False)
		Me._Frame1_0.ResumeLayout(False)
		Me._Frame1_3.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region
End Class
