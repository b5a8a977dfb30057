<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDioIntEn
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		Me.MdiParent = frmMain
		Call frmMain.Show()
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
	Public WithEvents _chkEdg_15 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_14 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_13 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_12 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_11 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_10 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_9 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_8 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_7 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_6 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_5 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_4 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_3 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_2 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_1 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_0 As System.Windows.Forms.CheckBox
	Public WithEvents Line3 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents Line2 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents Line1 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents _Label2_2 As System.Windows.Forms.Label
	Public WithEvents _Label2_1 As System.Windows.Forms.Label
	Public WithEvents _Frame1_0 As System.Windows.Forms.GroupBox
	Public WithEvents _chkEdg_31 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_30 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_29 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_28 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_27 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_26 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_25 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_24 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_23 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_22 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_21 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_20 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_19 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_18 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_17 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_16 As System.Windows.Forms.CheckBox
	Public WithEvents Line6 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents Line5 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents Line4 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents _Label2_5 As System.Windows.Forms.Label
	Public WithEvents _Label2_4 As System.Windows.Forms.Label
	Public WithEvents _Frame1_1 As System.Windows.Forms.GroupBox
	Public WithEvents _chkEdg_39 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_38 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_37 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_36 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_35 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_34 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_33 As System.Windows.Forms.CheckBox
	Public WithEvents _chkEdg_32 As System.Windows.Forms.CheckBox
	Public WithEvents Line9 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents _Label2_8 As System.Windows.Forms.Label
	Public WithEvents _Label2_7 As System.Windows.Forms.Label
	Public WithEvents _Frame1_3 As System.Windows.Forms.GroupBox
	Public WithEvents Frame1 As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents chkEdg As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	Public WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmDioIntEn))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me._Frame1_0 = New System.Windows.Forms.GroupBox
		Me._chkEdg_15 = New System.Windows.Forms.CheckBox
		Me._chkEdg_14 = New System.Windows.Forms.CheckBox
		Me._chkEdg_13 = New System.Windows.Forms.CheckBox
		Me._chkEdg_12 = New System.Windows.Forms.CheckBox
		Me._chkEdg_11 = New System.Windows.Forms.CheckBox
		Me._chkEdg_10 = New System.Windows.Forms.CheckBox
		Me._chkEdg_9 = New System.Windows.Forms.CheckBox
		Me._chkEdg_8 = New System.Windows.Forms.CheckBox
		Me._chkEdg_7 = New System.Windows.Forms.CheckBox
		Me._chkEdg_6 = New System.Windows.Forms.CheckBox
		Me._chkEdg_5 = New System.Windows.Forms.CheckBox
		Me._chkEdg_4 = New System.Windows.Forms.CheckBox
		Me._chkEdg_3 = New System.Windows.Forms.CheckBox
		Me._chkEdg_2 = New System.Windows.Forms.CheckBox
		Me._chkEdg_1 = New System.Windows.Forms.CheckBox
		Me._chkEdg_0 = New System.Windows.Forms.CheckBox
		Me.Line3 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line2 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line1 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me._Label2_2 = New System.Windows.Forms.Label
		Me._Label2_1 = New System.Windows.Forms.Label
		Me._Frame1_1 = New System.Windows.Forms.GroupBox
		Me._chkEdg_31 = New System.Windows.Forms.CheckBox
		Me._chkEdg_30 = New System.Windows.Forms.CheckBox
		Me._chkEdg_29 = New System.Windows.Forms.CheckBox
		Me._chkEdg_28 = New System.Windows.Forms.CheckBox
		Me._chkEdg_27 = New System.Windows.Forms.CheckBox
		Me._chkEdg_26 = New System.Windows.Forms.CheckBox
		Me._chkEdg_25 = New System.Windows.Forms.CheckBox
		Me._chkEdg_24 = New System.Windows.Forms.CheckBox
		Me._chkEdg_23 = New System.Windows.Forms.CheckBox
		Me._chkEdg_22 = New System.Windows.Forms.CheckBox
		Me._chkEdg_21 = New System.Windows.Forms.CheckBox
		Me._chkEdg_20 = New System.Windows.Forms.CheckBox
		Me._chkEdg_19 = New System.Windows.Forms.CheckBox
		Me._chkEdg_18 = New System.Windows.Forms.CheckBox
		Me._chkEdg_17 = New System.Windows.Forms.CheckBox
		Me._chkEdg_16 = New System.Windows.Forms.CheckBox
		Me.Line6 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line5 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line4 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me._Label2_5 = New System.Windows.Forms.Label
		Me._Label2_4 = New System.Windows.Forms.Label
		Me._Frame1_3 = New System.Windows.Forms.GroupBox
		Me._chkEdg_39 = New System.Windows.Forms.CheckBox
		Me._chkEdg_38 = New System.Windows.Forms.CheckBox
		Me._chkEdg_37 = New System.Windows.Forms.CheckBox
		Me._chkEdg_36 = New System.Windows.Forms.CheckBox
		Me._chkEdg_35 = New System.Windows.Forms.CheckBox
		Me._chkEdg_34 = New System.Windows.Forms.CheckBox
		Me._chkEdg_33 = New System.Windows.Forms.CheckBox
		Me._chkEdg_32 = New System.Windows.Forms.CheckBox
		Me.Line9 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me._Label2_8 = New System.Windows.Forms.Label
		Me._Label2_7 = New System.Windows.Forms.Label
		Me.Frame1 = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(components)
		Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.chkEdg = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		Me._Frame1_0.SuspendLayout()
		Me._Frame1_1.SuspendLayout()
		Me._Frame1_3.SuspendLayout()
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		CType(Me.Frame1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkEdg, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Text = "DIO Interrupt Enables"
		Me.ClientSize = New System.Drawing.Size(661, 45)
		Me.Location = New System.Drawing.Point(251, 139)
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
		Me.Name = "frmDioIntEn"
		Me._Frame1_0.Size = New System.Drawing.Size(261, 45)
		Me._Frame1_0.Location = New System.Drawing.Point(400, 0)
		Me._Frame1_0.TabIndex = 43
		Me._Frame1_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Frame1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Frame1_0.Enabled = True
		Me._Frame1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Frame1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame1_0.Visible = True
		Me._Frame1_0.Padding = New System.Windows.Forms.Padding(0)
		Me._Frame1_0.Name = "_Frame1_0"
		Me._chkEdg_15.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_15.Location = New System.Drawing.Point(4, 12)
		Me._chkEdg_15.TabIndex = 0
		Me._chkEdg_15.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_15.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_15.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_15.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_15.Text = ""
		Me._chkEdg_15.CausesValidation = True
		Me._chkEdg_15.Enabled = True
		Me._chkEdg_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_15.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_15.TabStop = True
		Me._chkEdg_15.Visible = True
		Me._chkEdg_15.Name = "_chkEdg_15"
		Me._chkEdg_14.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_14.Location = New System.Drawing.Point(20, 12)
		Me._chkEdg_14.TabIndex = 1
		Me._chkEdg_14.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_14.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_14.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_14.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_14.Text = ""
		Me._chkEdg_14.CausesValidation = True
		Me._chkEdg_14.Enabled = True
		Me._chkEdg_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_14.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_14.TabStop = True
		Me._chkEdg_14.Visible = True
		Me._chkEdg_14.Name = "_chkEdg_14"
		Me._chkEdg_13.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_13.Location = New System.Drawing.Point(36, 12)
		Me._chkEdg_13.TabIndex = 2
		Me._chkEdg_13.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_13.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_13.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_13.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_13.Text = ""
		Me._chkEdg_13.CausesValidation = True
		Me._chkEdg_13.Enabled = True
		Me._chkEdg_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_13.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_13.TabStop = True
		Me._chkEdg_13.Visible = True
		Me._chkEdg_13.Name = "_chkEdg_13"
		Me._chkEdg_12.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_12.Location = New System.Drawing.Point(52, 12)
		Me._chkEdg_12.TabIndex = 3
		Me._chkEdg_12.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_12.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_12.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_12.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_12.Text = ""
		Me._chkEdg_12.CausesValidation = True
		Me._chkEdg_12.Enabled = True
		Me._chkEdg_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_12.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_12.TabStop = True
		Me._chkEdg_12.Visible = True
		Me._chkEdg_12.Name = "_chkEdg_12"
		Me._chkEdg_11.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_11.Location = New System.Drawing.Point(68, 12)
		Me._chkEdg_11.TabIndex = 4
		Me._chkEdg_11.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_11.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_11.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_11.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_11.Text = ""
		Me._chkEdg_11.CausesValidation = True
		Me._chkEdg_11.Enabled = True
		Me._chkEdg_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_11.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_11.TabStop = True
		Me._chkEdg_11.Visible = True
		Me._chkEdg_11.Name = "_chkEdg_11"
		Me._chkEdg_10.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_10.Location = New System.Drawing.Point(84, 12)
		Me._chkEdg_10.TabIndex = 5
		Me._chkEdg_10.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_10.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_10.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_10.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_10.Text = ""
		Me._chkEdg_10.CausesValidation = True
		Me._chkEdg_10.Enabled = True
		Me._chkEdg_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_10.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_10.TabStop = True
		Me._chkEdg_10.Visible = True
		Me._chkEdg_10.Name = "_chkEdg_10"
		Me._chkEdg_9.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_9.Location = New System.Drawing.Point(100, 12)
		Me._chkEdg_9.TabIndex = 6
		Me._chkEdg_9.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_9.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_9.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_9.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_9.Text = ""
		Me._chkEdg_9.CausesValidation = True
		Me._chkEdg_9.Enabled = True
		Me._chkEdg_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_9.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_9.TabStop = True
		Me._chkEdg_9.Visible = True
		Me._chkEdg_9.Name = "_chkEdg_9"
		Me._chkEdg_8.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_8.Location = New System.Drawing.Point(116, 12)
		Me._chkEdg_8.TabIndex = 7
		Me._chkEdg_8.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_8.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_8.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_8.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_8.Text = ""
		Me._chkEdg_8.CausesValidation = True
		Me._chkEdg_8.Enabled = True
		Me._chkEdg_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_8.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_8.TabStop = True
		Me._chkEdg_8.Visible = True
		Me._chkEdg_8.Name = "_chkEdg_8"
		Me._chkEdg_7.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_7.Location = New System.Drawing.Point(132, 12)
		Me._chkEdg_7.TabIndex = 8
		Me._chkEdg_7.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_7.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_7.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_7.Text = ""
		Me._chkEdg_7.CausesValidation = True
		Me._chkEdg_7.Enabled = True
		Me._chkEdg_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_7.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_7.TabStop = True
		Me._chkEdg_7.Visible = True
		Me._chkEdg_7.Name = "_chkEdg_7"
		Me._chkEdg_6.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_6.Location = New System.Drawing.Point(148, 12)
		Me._chkEdg_6.TabIndex = 9
		Me._chkEdg_6.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_6.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_6.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_6.Text = ""
		Me._chkEdg_6.CausesValidation = True
		Me._chkEdg_6.Enabled = True
		Me._chkEdg_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_6.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_6.TabStop = True
		Me._chkEdg_6.Visible = True
		Me._chkEdg_6.Name = "_chkEdg_6"
		Me._chkEdg_5.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_5.Location = New System.Drawing.Point(164, 12)
		Me._chkEdg_5.TabIndex = 10
		Me._chkEdg_5.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_5.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_5.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_5.Text = ""
		Me._chkEdg_5.CausesValidation = True
		Me._chkEdg_5.Enabled = True
		Me._chkEdg_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_5.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_5.TabStop = True
		Me._chkEdg_5.Visible = True
		Me._chkEdg_5.Name = "_chkEdg_5"
		Me._chkEdg_4.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_4.Location = New System.Drawing.Point(180, 12)
		Me._chkEdg_4.TabIndex = 11
		Me._chkEdg_4.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_4.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_4.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_4.Text = ""
		Me._chkEdg_4.CausesValidation = True
		Me._chkEdg_4.Enabled = True
		Me._chkEdg_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_4.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_4.TabStop = True
		Me._chkEdg_4.Visible = True
		Me._chkEdg_4.Name = "_chkEdg_4"
		Me._chkEdg_3.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_3.Location = New System.Drawing.Point(196, 12)
		Me._chkEdg_3.TabIndex = 12
		Me._chkEdg_3.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_3.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_3.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_3.Text = ""
		Me._chkEdg_3.CausesValidation = True
		Me._chkEdg_3.Enabled = True
		Me._chkEdg_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_3.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_3.TabStop = True
		Me._chkEdg_3.Visible = True
		Me._chkEdg_3.Name = "_chkEdg_3"
		Me._chkEdg_2.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_2.Location = New System.Drawing.Point(212, 12)
		Me._chkEdg_2.TabIndex = 13
		Me._chkEdg_2.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_2.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_2.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_2.Text = ""
		Me._chkEdg_2.CausesValidation = True
		Me._chkEdg_2.Enabled = True
		Me._chkEdg_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_2.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_2.TabStop = True
		Me._chkEdg_2.Visible = True
		Me._chkEdg_2.Name = "_chkEdg_2"
		Me._chkEdg_1.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_1.Location = New System.Drawing.Point(228, 12)
		Me._chkEdg_1.TabIndex = 14
		Me._chkEdg_1.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_1.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_1.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_1.Text = ""
		Me._chkEdg_1.CausesValidation = True
		Me._chkEdg_1.Enabled = True
		Me._chkEdg_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_1.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_1.TabStop = True
		Me._chkEdg_1.Visible = True
		Me._chkEdg_1.Name = "_chkEdg_1"
		Me._chkEdg_0.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_0.Location = New System.Drawing.Point(244, 12)
		Me._chkEdg_0.TabIndex = 15
		Me._chkEdg_0.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_0.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_0.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_0.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_0.Text = ""
		Me._chkEdg_0.CausesValidation = True
		Me._chkEdg_0.Enabled = True
		Me._chkEdg_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_0.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_0.TabStop = True
		Me._chkEdg_0.Visible = True
		Me._chkEdg_0.Name = "_chkEdg_0"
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
		Me._Label2_2.TabIndex = 45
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
		Me._Label2_1.TabIndex = 44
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
		Me._Frame1_1.Size = New System.Drawing.Size(261, 45)
		Me._Frame1_1.Location = New System.Drawing.Point(136, 0)
		Me._Frame1_1.TabIndex = 46
		Me._Frame1_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Frame1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Frame1_1.Enabled = True
		Me._Frame1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Frame1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame1_1.Visible = True
		Me._Frame1_1.Padding = New System.Windows.Forms.Padding(0)
		Me._Frame1_1.Name = "_Frame1_1"
		Me._chkEdg_31.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_31.Location = New System.Drawing.Point(4, 12)
		Me._chkEdg_31.TabIndex = 16
		Me._chkEdg_31.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_31.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_31.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_31.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_31.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_31.Text = ""
		Me._chkEdg_31.CausesValidation = True
		Me._chkEdg_31.Enabled = True
		Me._chkEdg_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_31.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_31.TabStop = True
		Me._chkEdg_31.Visible = True
		Me._chkEdg_31.Name = "_chkEdg_31"
		Me._chkEdg_30.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_30.Location = New System.Drawing.Point(20, 12)
		Me._chkEdg_30.TabIndex = 17
		Me._chkEdg_30.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_30.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_30.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_30.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_30.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_30.Text = ""
		Me._chkEdg_30.CausesValidation = True
		Me._chkEdg_30.Enabled = True
		Me._chkEdg_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_30.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_30.TabStop = True
		Me._chkEdg_30.Visible = True
		Me._chkEdg_30.Name = "_chkEdg_30"
		Me._chkEdg_29.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_29.Location = New System.Drawing.Point(36, 12)
		Me._chkEdg_29.TabIndex = 18
		Me._chkEdg_29.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_29.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_29.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_29.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_29.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_29.Text = ""
		Me._chkEdg_29.CausesValidation = True
		Me._chkEdg_29.Enabled = True
		Me._chkEdg_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_29.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_29.TabStop = True
		Me._chkEdg_29.Visible = True
		Me._chkEdg_29.Name = "_chkEdg_29"
		Me._chkEdg_28.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_28.Location = New System.Drawing.Point(52, 12)
		Me._chkEdg_28.TabIndex = 19
		Me._chkEdg_28.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_28.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_28.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_28.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_28.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_28.Text = ""
		Me._chkEdg_28.CausesValidation = True
		Me._chkEdg_28.Enabled = True
		Me._chkEdg_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_28.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_28.TabStop = True
		Me._chkEdg_28.Visible = True
		Me._chkEdg_28.Name = "_chkEdg_28"
		Me._chkEdg_27.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_27.Location = New System.Drawing.Point(68, 12)
		Me._chkEdg_27.TabIndex = 20
		Me._chkEdg_27.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_27.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_27.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_27.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_27.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_27.Text = ""
		Me._chkEdg_27.CausesValidation = True
		Me._chkEdg_27.Enabled = True
		Me._chkEdg_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_27.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_27.TabStop = True
		Me._chkEdg_27.Visible = True
		Me._chkEdg_27.Name = "_chkEdg_27"
		Me._chkEdg_26.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_26.Location = New System.Drawing.Point(84, 12)
		Me._chkEdg_26.TabIndex = 21
		Me._chkEdg_26.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_26.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_26.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_26.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_26.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_26.Text = ""
		Me._chkEdg_26.CausesValidation = True
		Me._chkEdg_26.Enabled = True
		Me._chkEdg_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_26.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_26.TabStop = True
		Me._chkEdg_26.Visible = True
		Me._chkEdg_26.Name = "_chkEdg_26"
		Me._chkEdg_25.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_25.Location = New System.Drawing.Point(100, 12)
		Me._chkEdg_25.TabIndex = 22
		Me._chkEdg_25.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_25.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_25.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_25.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_25.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_25.Text = ""
		Me._chkEdg_25.CausesValidation = True
		Me._chkEdg_25.Enabled = True
		Me._chkEdg_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_25.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_25.TabStop = True
		Me._chkEdg_25.Visible = True
		Me._chkEdg_25.Name = "_chkEdg_25"
		Me._chkEdg_24.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_24.Location = New System.Drawing.Point(116, 12)
		Me._chkEdg_24.TabIndex = 23
		Me._chkEdg_24.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_24.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_24.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_24.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_24.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_24.Text = ""
		Me._chkEdg_24.CausesValidation = True
		Me._chkEdg_24.Enabled = True
		Me._chkEdg_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_24.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_24.TabStop = True
		Me._chkEdg_24.Visible = True
		Me._chkEdg_24.Name = "_chkEdg_24"
		Me._chkEdg_23.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_23.Location = New System.Drawing.Point(132, 12)
		Me._chkEdg_23.TabIndex = 24
		Me._chkEdg_23.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_23.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_23.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_23.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_23.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_23.Text = ""
		Me._chkEdg_23.CausesValidation = True
		Me._chkEdg_23.Enabled = True
		Me._chkEdg_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_23.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_23.TabStop = True
		Me._chkEdg_23.Visible = True
		Me._chkEdg_23.Name = "_chkEdg_23"
		Me._chkEdg_22.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_22.Location = New System.Drawing.Point(148, 12)
		Me._chkEdg_22.TabIndex = 25
		Me._chkEdg_22.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_22.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_22.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_22.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_22.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_22.Text = ""
		Me._chkEdg_22.CausesValidation = True
		Me._chkEdg_22.Enabled = True
		Me._chkEdg_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_22.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_22.TabStop = True
		Me._chkEdg_22.Visible = True
		Me._chkEdg_22.Name = "_chkEdg_22"
		Me._chkEdg_21.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_21.Location = New System.Drawing.Point(164, 12)
		Me._chkEdg_21.TabIndex = 26
		Me._chkEdg_21.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_21.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_21.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_21.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_21.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_21.Text = ""
		Me._chkEdg_21.CausesValidation = True
		Me._chkEdg_21.Enabled = True
		Me._chkEdg_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_21.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_21.TabStop = True
		Me._chkEdg_21.Visible = True
		Me._chkEdg_21.Name = "_chkEdg_21"
		Me._chkEdg_20.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_20.Location = New System.Drawing.Point(180, 12)
		Me._chkEdg_20.TabIndex = 27
		Me._chkEdg_20.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_20.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_20.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_20.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_20.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_20.Text = ""
		Me._chkEdg_20.CausesValidation = True
		Me._chkEdg_20.Enabled = True
		Me._chkEdg_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_20.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_20.TabStop = True
		Me._chkEdg_20.Visible = True
		Me._chkEdg_20.Name = "_chkEdg_20"
		Me._chkEdg_19.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_19.Location = New System.Drawing.Point(196, 12)
		Me._chkEdg_19.TabIndex = 28
		Me._chkEdg_19.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_19.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_19.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_19.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_19.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_19.Text = ""
		Me._chkEdg_19.CausesValidation = True
		Me._chkEdg_19.Enabled = True
		Me._chkEdg_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_19.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_19.TabStop = True
		Me._chkEdg_19.Visible = True
		Me._chkEdg_19.Name = "_chkEdg_19"
		Me._chkEdg_18.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_18.Location = New System.Drawing.Point(212, 12)
		Me._chkEdg_18.TabIndex = 29
		Me._chkEdg_18.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_18.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_18.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_18.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_18.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_18.Text = ""
		Me._chkEdg_18.CausesValidation = True
		Me._chkEdg_18.Enabled = True
		Me._chkEdg_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_18.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_18.TabStop = True
		Me._chkEdg_18.Visible = True
		Me._chkEdg_18.Name = "_chkEdg_18"
		Me._chkEdg_17.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_17.Location = New System.Drawing.Point(228, 12)
		Me._chkEdg_17.TabIndex = 30
		Me._chkEdg_17.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_17.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_17.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_17.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_17.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_17.Text = ""
		Me._chkEdg_17.CausesValidation = True
		Me._chkEdg_17.Enabled = True
		Me._chkEdg_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_17.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_17.TabStop = True
		Me._chkEdg_17.Visible = True
		Me._chkEdg_17.Name = "_chkEdg_17"
		Me._chkEdg_16.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_16.Location = New System.Drawing.Point(244, 12)
		Me._chkEdg_16.TabIndex = 31
		Me._chkEdg_16.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_16.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_16.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_16.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_16.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_16.Text = ""
		Me._chkEdg_16.CausesValidation = True
		Me._chkEdg_16.Enabled = True
		Me._chkEdg_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_16.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_16.TabStop = True
		Me._chkEdg_16.Visible = True
		Me._chkEdg_16.Name = "_chkEdg_16"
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
		Me._Label2_5.TabIndex = 48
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
		Me._Label2_4.TabIndex = 47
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
		Me._Frame1_3.Size = New System.Drawing.Size(133, 45)
		Me._Frame1_3.Location = New System.Drawing.Point(0, 0)
		Me._Frame1_3.TabIndex = 40
		Me._Frame1_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Frame1_3.BackColor = System.Drawing.SystemColors.Control
		Me._Frame1_3.Enabled = True
		Me._Frame1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Frame1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame1_3.Visible = True
		Me._Frame1_3.Padding = New System.Windows.Forms.Padding(0)
		Me._Frame1_3.Name = "_Frame1_3"
		Me._chkEdg_39.Text = "X"
		Me._chkEdg_39.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_39.Location = New System.Drawing.Point(4, 12)
		Me._chkEdg_39.TabIndex = 32
		Me._chkEdg_39.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_39.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_39.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_39.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_39.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_39.CausesValidation = True
		Me._chkEdg_39.Enabled = True
		Me._chkEdg_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_39.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_39.TabStop = True
		Me._chkEdg_39.Visible = True
		Me._chkEdg_39.Name = "_chkEdg_39"
		Me._chkEdg_38.Text = "X"
		Me._chkEdg_38.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_38.Location = New System.Drawing.Point(20, 12)
		Me._chkEdg_38.TabIndex = 33
		Me._chkEdg_38.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_38.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_38.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_38.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_38.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_38.CausesValidation = True
		Me._chkEdg_38.Enabled = True
		Me._chkEdg_38.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_38.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_38.TabStop = True
		Me._chkEdg_38.Visible = True
		Me._chkEdg_38.Name = "_chkEdg_38"
		Me._chkEdg_37.Text = "X"
		Me._chkEdg_37.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_37.Location = New System.Drawing.Point(36, 12)
		Me._chkEdg_37.TabIndex = 34
		Me._chkEdg_37.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_37.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_37.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_37.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_37.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_37.CausesValidation = True
		Me._chkEdg_37.Enabled = True
		Me._chkEdg_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_37.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_37.TabStop = True
		Me._chkEdg_37.Visible = True
		Me._chkEdg_37.Name = "_chkEdg_37"
		Me._chkEdg_36.Text = "X"
		Me._chkEdg_36.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_36.Location = New System.Drawing.Point(52, 12)
		Me._chkEdg_36.TabIndex = 35
		Me._chkEdg_36.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_36.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_36.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_36.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_36.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_36.CausesValidation = True
		Me._chkEdg_36.Enabled = True
		Me._chkEdg_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_36.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_36.TabStop = True
		Me._chkEdg_36.Visible = True
		Me._chkEdg_36.Name = "_chkEdg_36"
		Me._chkEdg_35.Text = "X"
		Me._chkEdg_35.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_35.Location = New System.Drawing.Point(68, 12)
		Me._chkEdg_35.TabIndex = 36
		Me._chkEdg_35.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_35.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_35.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_35.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_35.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_35.CausesValidation = True
		Me._chkEdg_35.Enabled = True
		Me._chkEdg_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_35.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_35.TabStop = True
		Me._chkEdg_35.Visible = True
		Me._chkEdg_35.Name = "_chkEdg_35"
		Me._chkEdg_34.Text = "X"
		Me._chkEdg_34.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_34.Location = New System.Drawing.Point(84, 12)
		Me._chkEdg_34.TabIndex = 37
		Me._chkEdg_34.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_34.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_34.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_34.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_34.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_34.CausesValidation = True
		Me._chkEdg_34.Enabled = True
		Me._chkEdg_34.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_34.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_34.TabStop = True
		Me._chkEdg_34.Visible = True
		Me._chkEdg_34.Name = "_chkEdg_34"
		Me._chkEdg_33.Text = "X"
		Me._chkEdg_33.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_33.Location = New System.Drawing.Point(100, 12)
		Me._chkEdg_33.TabIndex = 38
		Me._chkEdg_33.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_33.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_33.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_33.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_33.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_33.CausesValidation = True
		Me._chkEdg_33.Enabled = True
		Me._chkEdg_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_33.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_33.TabStop = True
		Me._chkEdg_33.Visible = True
		Me._chkEdg_33.Name = "_chkEdg_33"
		Me._chkEdg_32.Size = New System.Drawing.Size(13, 13)
		Me._chkEdg_32.Location = New System.Drawing.Point(116, 12)
		Me._chkEdg_32.TabIndex = 39
		Me._chkEdg_32.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkEdg_32.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkEdg_32.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkEdg_32.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkEdg_32.BackColor = System.Drawing.SystemColors.Control
		Me._chkEdg_32.Text = ""
		Me._chkEdg_32.CausesValidation = True
		Me._chkEdg_32.Enabled = True
		Me._chkEdg_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkEdg_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkEdg_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkEdg_32.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkEdg_32.TabStop = True
		Me._chkEdg_32.Visible = True
		Me._chkEdg_32.Name = "_chkEdg_32"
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
		Me._Label2_8.TabIndex = 42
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
		Me._Label2_7.TabIndex = 41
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
		Me.Frame1.SetIndex(_Frame1_0, CType(0, Short))
		Me.Frame1.SetIndex(_Frame1_1, CType(1, Short))
		Me.Frame1.SetIndex(_Frame1_3, CType(3, Short))
		Me.Label2.SetIndex(_Label2_2, CType(2, Short))
		Me.Label2.SetIndex(_Label2_1, CType(1, Short))
		Me.Label2.SetIndex(_Label2_5, CType(5, Short))
		Me.Label2.SetIndex(_Label2_4, CType(4, Short))
		Me.Label2.SetIndex(_Label2_8, CType(8, Short))
		Me.Label2.SetIndex(_Label2_7, CType(7, Short))
		Me.chkEdg.SetIndex(_chkEdg_15, CType(15, Short))
		Me.chkEdg.SetIndex(_chkEdg_14, CType(14, Short))
		Me.chkEdg.SetIndex(_chkEdg_13, CType(13, Short))
		Me.chkEdg.SetIndex(_chkEdg_12, CType(12, Short))
		Me.chkEdg.SetIndex(_chkEdg_11, CType(11, Short))
		Me.chkEdg.SetIndex(_chkEdg_10, CType(10, Short))
		Me.chkEdg.SetIndex(_chkEdg_9, CType(9, Short))
		Me.chkEdg.SetIndex(_chkEdg_8, CType(8, Short))
		Me.chkEdg.SetIndex(_chkEdg_7, CType(7, Short))
		Me.chkEdg.SetIndex(_chkEdg_6, CType(6, Short))
		Me.chkEdg.SetIndex(_chkEdg_5, CType(5, Short))
		Me.chkEdg.SetIndex(_chkEdg_4, CType(4, Short))
		Me.chkEdg.SetIndex(_chkEdg_3, CType(3, Short))
		Me.chkEdg.SetIndex(_chkEdg_2, CType(2, Short))
		Me.chkEdg.SetIndex(_chkEdg_1, CType(1, Short))
		Me.chkEdg.SetIndex(_chkEdg_0, CType(0, Short))
		Me.chkEdg.SetIndex(_chkEdg_31, CType(31, Short))
		Me.chkEdg.SetIndex(_chkEdg_30, CType(30, Short))
		Me.chkEdg.SetIndex(_chkEdg_29, CType(29, Short))
		Me.chkEdg.SetIndex(_chkEdg_28, CType(28, Short))
		Me.chkEdg.SetIndex(_chkEdg_27, CType(27, Short))
		Me.chkEdg.SetIndex(_chkEdg_26, CType(26, Short))
		Me.chkEdg.SetIndex(_chkEdg_25, CType(25, Short))
		Me.chkEdg.SetIndex(_chkEdg_24, CType(24, Short))
		Me.chkEdg.SetIndex(_chkEdg_23, CType(23, Short))
		Me.chkEdg.SetIndex(_chkEdg_22, CType(22, Short))
		Me.chkEdg.SetIndex(_chkEdg_21, CType(21, Short))
		Me.chkEdg.SetIndex(_chkEdg_20, CType(20, Short))
		Me.chkEdg.SetIndex(_chkEdg_19, CType(19, Short))
		Me.chkEdg.SetIndex(_chkEdg_18, CType(18, Short))
		Me.chkEdg.SetIndex(_chkEdg_17, CType(17, Short))
		Me.chkEdg.SetIndex(_chkEdg_16, CType(16, Short))
		Me.chkEdg.SetIndex(_chkEdg_39, CType(39, Short))
		Me.chkEdg.SetIndex(_chkEdg_38, CType(38, Short))
		Me.chkEdg.SetIndex(_chkEdg_37, CType(37, Short))
		Me.chkEdg.SetIndex(_chkEdg_36, CType(36, Short))
		Me.chkEdg.SetIndex(_chkEdg_35, CType(35, Short))
		Me.chkEdg.SetIndex(_chkEdg_34, CType(34, Short))
		Me.chkEdg.SetIndex(_chkEdg_33, CType(33, Short))
		Me.chkEdg.SetIndex(_chkEdg_32, CType(32, Short))
		CType(Me.chkEdg, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Frame1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Controls.Add(_Frame1_0)
		Me.Controls.Add(_Frame1_1)
		Me.Controls.Add(_Frame1_3)
		Me._Frame1_0.Controls.Add(_chkEdg_15)
		Me._Frame1_0.Controls.Add(_chkEdg_14)
		Me._Frame1_0.Controls.Add(_chkEdg_13)
		Me._Frame1_0.Controls.Add(_chkEdg_12)
		Me._Frame1_0.Controls.Add(_chkEdg_11)
		Me._Frame1_0.Controls.Add(_chkEdg_10)
		Me._Frame1_0.Controls.Add(_chkEdg_9)
		Me._Frame1_0.Controls.Add(_chkEdg_8)
		Me._Frame1_0.Controls.Add(_chkEdg_7)
		Me._Frame1_0.Controls.Add(_chkEdg_6)
		Me._Frame1_0.Controls.Add(_chkEdg_5)
		Me._Frame1_0.Controls.Add(_chkEdg_4)
		Me._Frame1_0.Controls.Add(_chkEdg_3)
		Me._Frame1_0.Controls.Add(_chkEdg_2)
		Me._Frame1_0.Controls.Add(_chkEdg_1)
		Me._Frame1_0.Controls.Add(_chkEdg_0)
		Me.ShapeContainer1.Shapes.Add(Line3)
		Me.ShapeContainer1.Shapes.Add(Line2)
		Me.ShapeContainer1.Shapes.Add(Line1)
		Me._Frame1_0.Controls.Add(_Label2_2)
		Me._Frame1_0.Controls.Add(_Label2_1)
		Me._Frame1_0.Controls.Add(ShapeContainer1)
		Me._Frame1_1.Controls.Add(_chkEdg_31)
		Me._Frame1_1.Controls.Add(_chkEdg_30)
		Me._Frame1_1.Controls.Add(_chkEdg_29)
		Me._Frame1_1.Controls.Add(_chkEdg_28)
		Me._Frame1_1.Controls.Add(_chkEdg_27)
		Me._Frame1_1.Controls.Add(_chkEdg_26)
		Me._Frame1_1.Controls.Add(_chkEdg_25)
		Me._Frame1_1.Controls.Add(_chkEdg_24)
		Me._Frame1_1.Controls.Add(_chkEdg_23)
		Me._Frame1_1.Controls.Add(_chkEdg_22)
		Me._Frame1_1.Controls.Add(_chkEdg_21)
		Me._Frame1_1.Controls.Add(_chkEdg_20)
		Me._Frame1_1.Controls.Add(_chkEdg_19)
		Me._Frame1_1.Controls.Add(_chkEdg_18)
		Me._Frame1_1.Controls.Add(_chkEdg_17)
		Me._Frame1_1.Controls.Add(_chkEdg_16)
		Me.ShapeContainer2.Shapes.Add(Line6)
		Me.ShapeContainer2.Shapes.Add(Line5)
		Me.ShapeContainer2.Shapes.Add(Line4)
		Me._Frame1_1.Controls.Add(_Label2_5)
		Me._Frame1_1.Controls.Add(_Label2_4)
		Me._Frame1_1.Controls.Add(ShapeContainer2)
		Me._Frame1_3.Controls.Add(_chkEdg_39)
		Me._Frame1_3.Controls.Add(_chkEdg_38)
		Me._Frame1_3.Controls.Add(_chkEdg_37)
		Me._Frame1_3.Controls.Add(_chkEdg_36)
		Me._Frame1_3.Controls.Add(_chkEdg_35)
		Me._Frame1_3.Controls.Add(_chkEdg_34)
		Me._Frame1_3.Controls.Add(_chkEdg_33)
		Me._Frame1_3.Controls.Add(_chkEdg_32)
		Me.ShapeContainer3.Shapes.Add(Line9)
		Me._Frame1_3.Controls.Add(_Label2_8)
		Me._Frame1_3.Controls.Add(_Label2_7)
		Me._Frame1_3.Controls.Add(ShapeContainer3)
		Me._Frame1_0.ResumeLayout(False)
		Me._Frame1_1.ResumeLayout(False)
		Me._Frame1_3.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
