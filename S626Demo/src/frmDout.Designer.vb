Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmDout
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	    Me.MdiParent = frmMain
		frmMain.Show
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
	Public WithEvents _chkDOut_9 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_8 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_7 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_6 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_5 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_4 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_3 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_2 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_1 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_0 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_15 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_14 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_13 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_12 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_11 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_10 As System.Windows.Forms.CheckBox
	Public WithEvents Line3 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents Line2 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents Line1 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents _Label2_2 As System.Windows.Forms.Label
	Public WithEvents _Label2_1 As System.Windows.Forms.Label
	Public WithEvents _Frame1_0 As System.Windows.Forms.GroupBox
	Public WithEvents _chkDOut_41 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_40 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_39 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_38 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_37 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_36 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_35 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_34 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_33 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_32 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_47 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_46 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_45 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_44 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_43 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_42 As System.Windows.Forms.CheckBox
	Public WithEvents Line9 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents Line8 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents Line7 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents _Label2_7 As System.Windows.Forms.Label
	Public WithEvents _Label2_6 As System.Windows.Forms.Label
	Public WithEvents _Frame1_3 As System.Windows.Forms.GroupBox
	Public WithEvents _chkDOut_21 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_20 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_19 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_18 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_17 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_16 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_31 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_30 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_29 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_28 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_27 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_26 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_25 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_24 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_23 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDOut_22 As System.Windows.Forms.CheckBox
	Public WithEvents Line6 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents Line5 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents Line4 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents _Label2_5 As System.Windows.Forms.Label
	Public WithEvents _Label2_4 As System.Windows.Forms.Label
	Public WithEvents _Frame1_1 As System.Windows.Forms.GroupBox
	Public WithEvents Frame1 As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents chkDOut As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	Public WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmDout))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me._Frame1_0 = New System.Windows.Forms.GroupBox()
		Me._chkDOut_9 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_8 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_7 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_6 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_5 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_4 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_3 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_2 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_1 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_0 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_15 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_14 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_13 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_12 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_11 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_10 = New System.Windows.Forms.CheckBox()
		Me.Line3 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line2 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line1 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me._Label2_2 = New System.Windows.Forms.Label()
		Me._Label2_1 = New System.Windows.Forms.Label()
		Me._Frame1_3 = New System.Windows.Forms.GroupBox()
		Me._chkDOut_41 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_40 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_39 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_38 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_37 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_36 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_35 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_34 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_33 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_32 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_47 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_46 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_45 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_44 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_43 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_42 = New System.Windows.Forms.CheckBox()
		Me.Line9 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line8 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line7 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me._Label2_7 = New System.Windows.Forms.Label()
		Me._Label2_6 = New System.Windows.Forms.Label()
		Me._Frame1_1 = New System.Windows.Forms.GroupBox()
		Me._chkDOut_21 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_20 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_19 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_18 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_17 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_16 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_31 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_30 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_29 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_28 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_27 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_26 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_25 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_24 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_23 = New System.Windows.Forms.CheckBox()
		Me._chkDOut_22 = New System.Windows.Forms.CheckBox()
		Me.Line6 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line5 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line4 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me._Label2_5 = New System.Windows.Forms.Label()
		Me._Label2_4 = New System.Windows.Forms.Label()
		Me.Frame1 = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(components)
		Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.chkDOut = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		Me._Frame1_0.SuspendLayout()
		Me._Frame1_3.SuspendLayout()
		Me._Frame1_1.SuspendLayout()
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		CType(Me.Frame1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkDOut, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Text = "DIO Outputs"
		Me.ClientSize = New System.Drawing.Size(789, 45)
		Me.Location = New System.Drawing.Point(309, 440)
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
		Me.Name = "frmDout"
		Me._Frame1_0.Size = New System.Drawing.Size(261, 45)
		Me._Frame1_0.Location = New System.Drawing.Point(528, 0)
		Me._Frame1_0.TabIndex = 48
		Me._Frame1_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Frame1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Frame1_0.Enabled = True
		Me._Frame1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Frame1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame1_0.Visible = True
		Me._Frame1_0.Padding = New System.Windows.Forms.Padding(0)
		Me._Frame1_0.Name = "_Frame1_0"
		Me._chkDOut_9.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_9.Location = New System.Drawing.Point(100, 12)
		Me._chkDOut_9.TabIndex = 6
		Me._chkDOut_9.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_9.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_9.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_9.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_9.Text = ""
		Me._chkDOut_9.CausesValidation = True
		Me._chkDOut_9.Enabled = True
		Me._chkDOut_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_9.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_9.TabStop = True
		Me._chkDOut_9.Visible = True
		Me._chkDOut_9.Name = "_chkDOut_9"
		Me._chkDOut_8.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_8.Location = New System.Drawing.Point(116, 12)
		Me._chkDOut_8.TabIndex = 7
		Me._chkDOut_8.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_8.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_8.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_8.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_8.Text = ""
		Me._chkDOut_8.CausesValidation = True
		Me._chkDOut_8.Enabled = True
		Me._chkDOut_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_8.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_8.TabStop = True
		Me._chkDOut_8.Visible = True
		Me._chkDOut_8.Name = "_chkDOut_8"
		Me._chkDOut_7.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_7.Location = New System.Drawing.Point(132, 12)
		Me._chkDOut_7.TabIndex = 8
		Me._chkDOut_7.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_7.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_7.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_7.Text = ""
		Me._chkDOut_7.CausesValidation = True
		Me._chkDOut_7.Enabled = True
		Me._chkDOut_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_7.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_7.TabStop = True
		Me._chkDOut_7.Visible = True
		Me._chkDOut_7.Name = "_chkDOut_7"
		Me._chkDOut_6.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_6.Location = New System.Drawing.Point(148, 12)
		Me._chkDOut_6.TabIndex = 9
		Me._chkDOut_6.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_6.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_6.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_6.Text = ""
		Me._chkDOut_6.CausesValidation = True
		Me._chkDOut_6.Enabled = True
		Me._chkDOut_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_6.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_6.TabStop = True
		Me._chkDOut_6.Visible = True
		Me._chkDOut_6.Name = "_chkDOut_6"
		Me._chkDOut_5.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_5.Location = New System.Drawing.Point(164, 12)
		Me._chkDOut_5.TabIndex = 10
		Me._chkDOut_5.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_5.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_5.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_5.Text = ""
		Me._chkDOut_5.CausesValidation = True
		Me._chkDOut_5.Enabled = True
		Me._chkDOut_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_5.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_5.TabStop = True
		Me._chkDOut_5.Visible = True
		Me._chkDOut_5.Name = "_chkDOut_5"
		Me._chkDOut_4.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_4.Location = New System.Drawing.Point(180, 12)
		Me._chkDOut_4.TabIndex = 11
		Me._chkDOut_4.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_4.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_4.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_4.Text = ""
		Me._chkDOut_4.CausesValidation = True
		Me._chkDOut_4.Enabled = True
		Me._chkDOut_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_4.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_4.TabStop = True
		Me._chkDOut_4.Visible = True
		Me._chkDOut_4.Name = "_chkDOut_4"
		Me._chkDOut_3.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_3.Location = New System.Drawing.Point(196, 12)
		Me._chkDOut_3.TabIndex = 12
		Me._chkDOut_3.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_3.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_3.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_3.Text = ""
		Me._chkDOut_3.CausesValidation = True
		Me._chkDOut_3.Enabled = True
		Me._chkDOut_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_3.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_3.TabStop = True
		Me._chkDOut_3.Visible = True
		Me._chkDOut_3.Name = "_chkDOut_3"
		Me._chkDOut_2.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_2.Location = New System.Drawing.Point(212, 12)
		Me._chkDOut_2.TabIndex = 13
		Me._chkDOut_2.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_2.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_2.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_2.Text = ""
		Me._chkDOut_2.CausesValidation = True
		Me._chkDOut_2.Enabled = True
		Me._chkDOut_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_2.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_2.TabStop = True
		Me._chkDOut_2.Visible = True
		Me._chkDOut_2.Name = "_chkDOut_2"
		Me._chkDOut_1.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_1.Location = New System.Drawing.Point(228, 12)
		Me._chkDOut_1.TabIndex = 14
		Me._chkDOut_1.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_1.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_1.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_1.Text = ""
		Me._chkDOut_1.CausesValidation = True
		Me._chkDOut_1.Enabled = True
		Me._chkDOut_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_1.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_1.TabStop = True
		Me._chkDOut_1.Visible = True
		Me._chkDOut_1.Name = "_chkDOut_1"
		Me._chkDOut_0.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_0.Location = New System.Drawing.Point(244, 12)
		Me._chkDOut_0.TabIndex = 15
		Me._chkDOut_0.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_0.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_0.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_0.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_0.Text = ""
		Me._chkDOut_0.CausesValidation = True
		Me._chkDOut_0.Enabled = True
		Me._chkDOut_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_0.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_0.TabStop = True
		Me._chkDOut_0.Visible = True
		Me._chkDOut_0.Name = "_chkDOut_0"
		Me._chkDOut_15.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_15.Location = New System.Drawing.Point(4, 12)
		Me._chkDOut_15.TabIndex = 0
		Me._chkDOut_15.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_15.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_15.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_15.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_15.Text = ""
		Me._chkDOut_15.CausesValidation = True
		Me._chkDOut_15.Enabled = True
		Me._chkDOut_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_15.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_15.TabStop = True
		Me._chkDOut_15.Visible = True
		Me._chkDOut_15.Name = "_chkDOut_15"
		Me._chkDOut_14.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_14.Location = New System.Drawing.Point(20, 12)
		Me._chkDOut_14.TabIndex = 1
		Me._chkDOut_14.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_14.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_14.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_14.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_14.Text = ""
		Me._chkDOut_14.CausesValidation = True
		Me._chkDOut_14.Enabled = True
		Me._chkDOut_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_14.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_14.TabStop = True
		Me._chkDOut_14.Visible = True
		Me._chkDOut_14.Name = "_chkDOut_14"
		Me._chkDOut_13.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_13.Location = New System.Drawing.Point(36, 12)
		Me._chkDOut_13.TabIndex = 2
		Me._chkDOut_13.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_13.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_13.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_13.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_13.Text = ""
		Me._chkDOut_13.CausesValidation = True
		Me._chkDOut_13.Enabled = True
		Me._chkDOut_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_13.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_13.TabStop = True
		Me._chkDOut_13.Visible = True
		Me._chkDOut_13.Name = "_chkDOut_13"
		Me._chkDOut_12.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_12.Location = New System.Drawing.Point(52, 12)
		Me._chkDOut_12.TabIndex = 3
		Me._chkDOut_12.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_12.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_12.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_12.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_12.Text = ""
		Me._chkDOut_12.CausesValidation = True
		Me._chkDOut_12.Enabled = True
		Me._chkDOut_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_12.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_12.TabStop = True
		Me._chkDOut_12.Visible = True
		Me._chkDOut_12.Name = "_chkDOut_12"
		Me._chkDOut_11.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_11.Location = New System.Drawing.Point(68, 12)
		Me._chkDOut_11.TabIndex = 4
		Me._chkDOut_11.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_11.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_11.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_11.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_11.Text = ""
		Me._chkDOut_11.CausesValidation = True
		Me._chkDOut_11.Enabled = True
		Me._chkDOut_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_11.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_11.TabStop = True
		Me._chkDOut_11.Visible = True
		Me._chkDOut_11.Name = "_chkDOut_11"
		Me._chkDOut_10.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_10.Location = New System.Drawing.Point(84, 12)
		Me._chkDOut_10.TabIndex = 5
		Me._chkDOut_10.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_10.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_10.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_10.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_10.Text = ""
		Me._chkDOut_10.CausesValidation = True
		Me._chkDOut_10.Enabled = True
		Me._chkDOut_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_10.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_10.TabStop = True
		Me._chkDOut_10.Visible = True
		Me._chkDOut_10.Name = "_chkDOut_10"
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
		Me._Label2_2.TabIndex = 54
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
		Me._Label2_1.TabIndex = 53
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
		Me._Frame1_3.Size = New System.Drawing.Size(261, 45)
		Me._Frame1_3.Location = New System.Drawing.Point(0, 0)
		Me._Frame1_3.TabIndex = 50
		Me._Frame1_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Frame1_3.BackColor = System.Drawing.SystemColors.Control
		Me._Frame1_3.Enabled = True
		Me._Frame1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Frame1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame1_3.Visible = True
		Me._Frame1_3.Padding = New System.Windows.Forms.Padding(0)
		Me._Frame1_3.Name = "_Frame1_3"
		Me._chkDOut_41.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_41.Location = New System.Drawing.Point(100, 12)
		Me._chkDOut_41.TabIndex = 38
		Me._chkDOut_41.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_41.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_41.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_41.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_41.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_41.Text = ""
		Me._chkDOut_41.CausesValidation = True
		Me._chkDOut_41.Enabled = True
		Me._chkDOut_41.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_41.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_41.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_41.TabStop = True
		Me._chkDOut_41.Visible = True
		Me._chkDOut_41.Name = "_chkDOut_41"
		Me._chkDOut_40.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_40.Location = New System.Drawing.Point(116, 12)
		Me._chkDOut_40.TabIndex = 39
		Me._chkDOut_40.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_40.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_40.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_40.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_40.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_40.Text = ""
		Me._chkDOut_40.CausesValidation = True
		Me._chkDOut_40.Enabled = True
		Me._chkDOut_40.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_40.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_40.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_40.TabStop = True
		Me._chkDOut_40.Visible = True
		Me._chkDOut_40.Name = "_chkDOut_40"
		Me._chkDOut_39.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_39.Location = New System.Drawing.Point(132, 12)
		Me._chkDOut_39.TabIndex = 40
		Me._chkDOut_39.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_39.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_39.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_39.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_39.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_39.Text = ""
		Me._chkDOut_39.CausesValidation = True
		Me._chkDOut_39.Enabled = True
		Me._chkDOut_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_39.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_39.TabStop = True
		Me._chkDOut_39.Visible = True
		Me._chkDOut_39.Name = "_chkDOut_39"
		Me._chkDOut_38.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_38.Location = New System.Drawing.Point(148, 12)
		Me._chkDOut_38.TabIndex = 41
		Me._chkDOut_38.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_38.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_38.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_38.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_38.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_38.Text = ""
		Me._chkDOut_38.CausesValidation = True
		Me._chkDOut_38.Enabled = True
		Me._chkDOut_38.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_38.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_38.TabStop = True
		Me._chkDOut_38.Visible = True
		Me._chkDOut_38.Name = "_chkDOut_38"
		Me._chkDOut_37.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_37.Location = New System.Drawing.Point(164, 12)
		Me._chkDOut_37.TabIndex = 42
		Me._chkDOut_37.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_37.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_37.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_37.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_37.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_37.Text = ""
		Me._chkDOut_37.CausesValidation = True
		Me._chkDOut_37.Enabled = True
		Me._chkDOut_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_37.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_37.TabStop = True
		Me._chkDOut_37.Visible = True
		Me._chkDOut_37.Name = "_chkDOut_37"
		Me._chkDOut_36.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_36.Location = New System.Drawing.Point(180, 12)
		Me._chkDOut_36.TabIndex = 43
		Me._chkDOut_36.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_36.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_36.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_36.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_36.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_36.Text = ""
		Me._chkDOut_36.CausesValidation = True
		Me._chkDOut_36.Enabled = True
		Me._chkDOut_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_36.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_36.TabStop = True
		Me._chkDOut_36.Visible = True
		Me._chkDOut_36.Name = "_chkDOut_36"
		Me._chkDOut_35.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_35.Location = New System.Drawing.Point(196, 12)
		Me._chkDOut_35.TabIndex = 44
		Me._chkDOut_35.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_35.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_35.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_35.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_35.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_35.Text = ""
		Me._chkDOut_35.CausesValidation = True
		Me._chkDOut_35.Enabled = True
		Me._chkDOut_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_35.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_35.TabStop = True
		Me._chkDOut_35.Visible = True
		Me._chkDOut_35.Name = "_chkDOut_35"
		Me._chkDOut_34.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_34.Location = New System.Drawing.Point(212, 12)
		Me._chkDOut_34.TabIndex = 45
		Me._chkDOut_34.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_34.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_34.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_34.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_34.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_34.Text = ""
		Me._chkDOut_34.CausesValidation = True
		Me._chkDOut_34.Enabled = True
		Me._chkDOut_34.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_34.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_34.TabStop = True
		Me._chkDOut_34.Visible = True
		Me._chkDOut_34.Name = "_chkDOut_34"
		Me._chkDOut_33.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_33.Location = New System.Drawing.Point(228, 12)
		Me._chkDOut_33.TabIndex = 46
		Me._chkDOut_33.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_33.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_33.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_33.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_33.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_33.Text = ""
		Me._chkDOut_33.CausesValidation = True
		Me._chkDOut_33.Enabled = True
		Me._chkDOut_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_33.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_33.TabStop = True
		Me._chkDOut_33.Visible = True
		Me._chkDOut_33.Name = "_chkDOut_33"
		Me._chkDOut_32.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_32.Location = New System.Drawing.Point(244, 12)
		Me._chkDOut_32.TabIndex = 47
		Me._chkDOut_32.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_32.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_32.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_32.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_32.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_32.Text = ""
		Me._chkDOut_32.CausesValidation = True
		Me._chkDOut_32.Enabled = True
		Me._chkDOut_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_32.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_32.TabStop = True
		Me._chkDOut_32.Visible = True
		Me._chkDOut_32.Name = "_chkDOut_32"
		Me._chkDOut_47.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_47.Location = New System.Drawing.Point(4, 12)
		Me._chkDOut_47.TabIndex = 32
		Me._chkDOut_47.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_47.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_47.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_47.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_47.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_47.Text = ""
		Me._chkDOut_47.CausesValidation = True
		Me._chkDOut_47.Enabled = True
		Me._chkDOut_47.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_47.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_47.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_47.TabStop = True
		Me._chkDOut_47.Visible = True
		Me._chkDOut_47.Name = "_chkDOut_47"
		Me._chkDOut_46.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_46.Location = New System.Drawing.Point(20, 12)
		Me._chkDOut_46.TabIndex = 33
		Me._chkDOut_46.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_46.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_46.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_46.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_46.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_46.Text = ""
		Me._chkDOut_46.CausesValidation = True
		Me._chkDOut_46.Enabled = True
		Me._chkDOut_46.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_46.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_46.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_46.TabStop = True
		Me._chkDOut_46.Visible = True
		Me._chkDOut_46.Name = "_chkDOut_46"
		Me._chkDOut_45.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_45.Location = New System.Drawing.Point(36, 12)
		Me._chkDOut_45.TabIndex = 34
		Me._chkDOut_45.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_45.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_45.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_45.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_45.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_45.Text = ""
		Me._chkDOut_45.CausesValidation = True
		Me._chkDOut_45.Enabled = True
		Me._chkDOut_45.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_45.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_45.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_45.TabStop = True
		Me._chkDOut_45.Visible = True
		Me._chkDOut_45.Name = "_chkDOut_45"
		Me._chkDOut_44.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_44.Location = New System.Drawing.Point(52, 12)
		Me._chkDOut_44.TabIndex = 35
		Me._chkDOut_44.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_44.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_44.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_44.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_44.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_44.Text = ""
		Me._chkDOut_44.CausesValidation = True
		Me._chkDOut_44.Enabled = True
		Me._chkDOut_44.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_44.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_44.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_44.TabStop = True
		Me._chkDOut_44.Visible = True
		Me._chkDOut_44.Name = "_chkDOut_44"
		Me._chkDOut_43.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_43.Location = New System.Drawing.Point(68, 12)
		Me._chkDOut_43.TabIndex = 36
		Me._chkDOut_43.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_43.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_43.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_43.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_43.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_43.Text = ""
		Me._chkDOut_43.CausesValidation = True
		Me._chkDOut_43.Enabled = True
		Me._chkDOut_43.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_43.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_43.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_43.TabStop = True
		Me._chkDOut_43.Visible = True
		Me._chkDOut_43.Name = "_chkDOut_43"
		Me._chkDOut_42.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_42.Location = New System.Drawing.Point(84, 12)
		Me._chkDOut_42.TabIndex = 37
		Me._chkDOut_42.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_42.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_42.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_42.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_42.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_42.Text = ""
		Me._chkDOut_42.CausesValidation = True
		Me._chkDOut_42.Enabled = True
		Me._chkDOut_42.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_42.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_42.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_42.TabStop = True
		Me._chkDOut_42.Visible = True
		Me._chkDOut_42.Name = "_chkDOut_42"
		Me.Line9.X1 = 194
		Me.Line9.X2 = 194
		Me.Line9.Y1 = 27
		Me.Line9.Y2 = -5
		Me.Line9.BorderColor = System.Drawing.SystemColors.WindowText
		Me.Line9.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
		Me.Line9.BorderWidth = 1
		Me.Line9.Visible = True
		Me.Line9.Name = "Line9"
		Me.Line8.X1 = 130
		Me.Line8.X2 = 130
		Me.Line8.Y1 = 27
		Me.Line8.Y2 = -5
		Me.Line8.BorderColor = System.Drawing.SystemColors.WindowText
		Me.Line8.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
		Me.Line8.BorderWidth = 1
		Me.Line8.Visible = True
		Me.Line8.Name = "Line8"
		Me.Line7.X1 = 66
		Me.Line7.X2 = 66
		Me.Line7.Y1 = 27
		Me.Line7.Y2 = -5
		Me.Line7.BorderColor = System.Drawing.SystemColors.WindowText
		Me.Line7.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
		Me.Line7.BorderWidth = 1
		Me.Line7.Visible = True
		Me.Line7.Name = "Line7"
		Me._Label2_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_7.Text = "32"
		Me._Label2_7.Size = New System.Drawing.Size(13, 13)
		Me._Label2_7.Location = New System.Drawing.Point(244, 28)
		Me._Label2_7.TabIndex = 52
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
		Me._Label2_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_6.Text = "47"
		Me._Label2_6.Size = New System.Drawing.Size(13, 13)
		Me._Label2_6.Location = New System.Drawing.Point(4, 28)
		Me._Label2_6.TabIndex = 51
		Me._Label2_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_6.Enabled = True
		Me._Label2_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_6.UseMnemonic = True
		Me._Label2_6.Visible = True
		Me._Label2_6.AutoSize = False
		Me._Label2_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label2_6.Name = "_Label2_6"
		Me._Frame1_1.Size = New System.Drawing.Size(261, 45)
		Me._Frame1_1.Location = New System.Drawing.Point(264, 0)
		Me._Frame1_1.TabIndex = 49
		Me._Frame1_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Frame1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Frame1_1.Enabled = True
		Me._Frame1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Frame1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame1_1.Visible = True
		Me._Frame1_1.Padding = New System.Windows.Forms.Padding(0)
		Me._Frame1_1.Name = "_Frame1_1"
		Me._chkDOut_21.Text = "X"
		Me._chkDOut_21.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_21.Location = New System.Drawing.Point(164, 12)
		Me._chkDOut_21.TabIndex = 26
		Me._chkDOut_21.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_21.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_21.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_21.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_21.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_21.CausesValidation = True
		Me._chkDOut_21.Enabled = True
		Me._chkDOut_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_21.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_21.TabStop = True
		Me._chkDOut_21.Visible = True
		Me._chkDOut_21.Name = "_chkDOut_21"
		Me._chkDOut_20.Text = "X"
		Me._chkDOut_20.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_20.Location = New System.Drawing.Point(180, 12)
		Me._chkDOut_20.TabIndex = 27
		Me._chkDOut_20.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_20.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_20.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_20.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_20.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_20.CausesValidation = True
		Me._chkDOut_20.Enabled = True
		Me._chkDOut_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_20.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_20.TabStop = True
		Me._chkDOut_20.Visible = True
		Me._chkDOut_20.Name = "_chkDOut_20"
		Me._chkDOut_19.Text = "X"
		Me._chkDOut_19.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_19.Location = New System.Drawing.Point(196, 12)
		Me._chkDOut_19.TabIndex = 28
		Me._chkDOut_19.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_19.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_19.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_19.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_19.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_19.CausesValidation = True
		Me._chkDOut_19.Enabled = True
		Me._chkDOut_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_19.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_19.TabStop = True
		Me._chkDOut_19.Visible = True
		Me._chkDOut_19.Name = "_chkDOut_19"
		Me._chkDOut_18.Text = "X"
		Me._chkDOut_18.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_18.Location = New System.Drawing.Point(212, 12)
		Me._chkDOut_18.TabIndex = 29
		Me._chkDOut_18.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_18.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_18.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_18.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_18.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_18.CausesValidation = True
		Me._chkDOut_18.Enabled = True
		Me._chkDOut_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_18.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_18.TabStop = True
		Me._chkDOut_18.Visible = True
		Me._chkDOut_18.Name = "_chkDOut_18"
		Me._chkDOut_17.Text = "X"
		Me._chkDOut_17.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_17.Location = New System.Drawing.Point(228, 12)
		Me._chkDOut_17.TabIndex = 30
		Me._chkDOut_17.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_17.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_17.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_17.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_17.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_17.CausesValidation = True
		Me._chkDOut_17.Enabled = True
		Me._chkDOut_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_17.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_17.TabStop = True
		Me._chkDOut_17.Visible = True
		Me._chkDOut_17.Name = "_chkDOut_17"
		Me._chkDOut_16.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_16.Location = New System.Drawing.Point(244, 12)
		Me._chkDOut_16.TabIndex = 31
		Me._chkDOut_16.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_16.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_16.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_16.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_16.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_16.Text = ""
		Me._chkDOut_16.CausesValidation = True
		Me._chkDOut_16.Enabled = True
		Me._chkDOut_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_16.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_16.TabStop = True
		Me._chkDOut_16.Visible = True
		Me._chkDOut_16.Name = "_chkDOut_16"
		Me._chkDOut_31.Text = "X"
		Me._chkDOut_31.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_31.Location = New System.Drawing.Point(4, 12)
		Me._chkDOut_31.TabIndex = 16
		Me._chkDOut_31.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_31.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_31.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_31.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_31.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_31.CausesValidation = True
		Me._chkDOut_31.Enabled = True
		Me._chkDOut_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_31.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_31.TabStop = True
		Me._chkDOut_31.Visible = True
		Me._chkDOut_31.Name = "_chkDOut_31"
		Me._chkDOut_30.Text = "X"
		Me._chkDOut_30.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_30.Location = New System.Drawing.Point(20, 12)
		Me._chkDOut_30.TabIndex = 17
		Me._chkDOut_30.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_30.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_30.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_30.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_30.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_30.CausesValidation = True
		Me._chkDOut_30.Enabled = True
		Me._chkDOut_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_30.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_30.TabStop = True
		Me._chkDOut_30.Visible = True
		Me._chkDOut_30.Name = "_chkDOut_30"
		Me._chkDOut_29.Text = "X"
		Me._chkDOut_29.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_29.Location = New System.Drawing.Point(36, 12)
		Me._chkDOut_29.TabIndex = 18
		Me._chkDOut_29.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_29.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_29.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_29.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_29.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_29.CausesValidation = True
		Me._chkDOut_29.Enabled = True
		Me._chkDOut_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_29.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_29.TabStop = True
		Me._chkDOut_29.Visible = True
		Me._chkDOut_29.Name = "_chkDOut_29"
		Me._chkDOut_28.Text = "X"
		Me._chkDOut_28.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_28.Location = New System.Drawing.Point(52, 12)
		Me._chkDOut_28.TabIndex = 19
		Me._chkDOut_28.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_28.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_28.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_28.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_28.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_28.CausesValidation = True
		Me._chkDOut_28.Enabled = True
		Me._chkDOut_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_28.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_28.TabStop = True
		Me._chkDOut_28.Visible = True
		Me._chkDOut_28.Name = "_chkDOut_28"
		Me._chkDOut_27.Text = "X"
		Me._chkDOut_27.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_27.Location = New System.Drawing.Point(68, 12)
		Me._chkDOut_27.TabIndex = 20
		Me._chkDOut_27.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_27.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_27.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_27.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_27.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_27.CausesValidation = True
		Me._chkDOut_27.Enabled = True
		Me._chkDOut_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_27.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_27.TabStop = True
		Me._chkDOut_27.Visible = True
		Me._chkDOut_27.Name = "_chkDOut_27"
		Me._chkDOut_26.Text = "X"
		Me._chkDOut_26.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_26.Location = New System.Drawing.Point(84, 12)
		Me._chkDOut_26.TabIndex = 21
		Me._chkDOut_26.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_26.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_26.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_26.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_26.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_26.CausesValidation = True
		Me._chkDOut_26.Enabled = True
		Me._chkDOut_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_26.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_26.TabStop = True
		Me._chkDOut_26.Visible = True
		Me._chkDOut_26.Name = "_chkDOut_26"
		Me._chkDOut_25.Text = "X"
		Me._chkDOut_25.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_25.Location = New System.Drawing.Point(100, 12)
		Me._chkDOut_25.TabIndex = 22
		Me._chkDOut_25.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_25.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_25.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_25.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_25.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_25.CausesValidation = True
		Me._chkDOut_25.Enabled = True
		Me._chkDOut_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_25.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_25.TabStop = True
		Me._chkDOut_25.Visible = True
		Me._chkDOut_25.Name = "_chkDOut_25"
		Me._chkDOut_24.Text = "X"
		Me._chkDOut_24.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_24.Location = New System.Drawing.Point(116, 12)
		Me._chkDOut_24.TabIndex = 23
		Me._chkDOut_24.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_24.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_24.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_24.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_24.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_24.CausesValidation = True
		Me._chkDOut_24.Enabled = True
		Me._chkDOut_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_24.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_24.TabStop = True
		Me._chkDOut_24.Visible = True
		Me._chkDOut_24.Name = "_chkDOut_24"
		Me._chkDOut_23.Text = "X"
		Me._chkDOut_23.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_23.Location = New System.Drawing.Point(132, 12)
		Me._chkDOut_23.TabIndex = 24
		Me._chkDOut_23.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_23.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_23.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_23.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_23.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_23.CausesValidation = True
		Me._chkDOut_23.Enabled = True
		Me._chkDOut_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_23.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_23.TabStop = True
		Me._chkDOut_23.Visible = True
		Me._chkDOut_23.Name = "_chkDOut_23"
		Me._chkDOut_22.Text = "X"
		Me._chkDOut_22.Size = New System.Drawing.Size(13, 13)
		Me._chkDOut_22.Location = New System.Drawing.Point(148, 12)
		Me._chkDOut_22.TabIndex = 25
		Me._chkDOut_22.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me._chkDOut_22.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOut_22.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkDOut_22.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkDOut_22.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOut_22.CausesValidation = True
		Me._chkDOut_22.Enabled = True
		Me._chkDOut_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkDOut_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOut_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOut_22.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkDOut_22.TabStop = True
		Me._chkDOut_22.Visible = True
		Me._chkDOut_22.Name = "_chkDOut_22"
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
		Me._Label2_5.TabIndex = 56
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
		Me._Label2_4.TabIndex = 55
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
		Me.Frame1.SetIndex(_Frame1_0, CType(0, Short))
		Me.Frame1.SetIndex(_Frame1_3, CType(3, Short))
		Me.Frame1.SetIndex(_Frame1_1, CType(1, Short))
		Me.Label2.SetIndex(_Label2_2, CType(2, Short))
		Me.Label2.SetIndex(_Label2_1, CType(1, Short))
		Me.Label2.SetIndex(_Label2_7, CType(7, Short))
		Me.Label2.SetIndex(_Label2_6, CType(6, Short))
		Me.Label2.SetIndex(_Label2_5, CType(5, Short))
		Me.Label2.SetIndex(_Label2_4, CType(4, Short))
		Me.chkDOut.SetIndex(_chkDOut_9, CType(9, Short))
		Me.chkDOut.SetIndex(_chkDOut_8, CType(8, Short))
		Me.chkDOut.SetIndex(_chkDOut_7, CType(7, Short))
		Me.chkDOut.SetIndex(_chkDOut_6, CType(6, Short))
		Me.chkDOut.SetIndex(_chkDOut_5, CType(5, Short))
		Me.chkDOut.SetIndex(_chkDOut_4, CType(4, Short))
		Me.chkDOut.SetIndex(_chkDOut_3, CType(3, Short))
		Me.chkDOut.SetIndex(_chkDOut_2, CType(2, Short))
		Me.chkDOut.SetIndex(_chkDOut_1, CType(1, Short))
		Me.chkDOut.SetIndex(_chkDOut_0, CType(0, Short))
		Me.chkDOut.SetIndex(_chkDOut_15, CType(15, Short))
		Me.chkDOut.SetIndex(_chkDOut_14, CType(14, Short))
		Me.chkDOut.SetIndex(_chkDOut_13, CType(13, Short))
		Me.chkDOut.SetIndex(_chkDOut_12, CType(12, Short))
		Me.chkDOut.SetIndex(_chkDOut_11, CType(11, Short))
		Me.chkDOut.SetIndex(_chkDOut_10, CType(10, Short))
		Me.chkDOut.SetIndex(_chkDOut_41, CType(41, Short))
		Me.chkDOut.SetIndex(_chkDOut_40, CType(40, Short))
		Me.chkDOut.SetIndex(_chkDOut_39, CType(39, Short))
		Me.chkDOut.SetIndex(_chkDOut_38, CType(38, Short))
		Me.chkDOut.SetIndex(_chkDOut_37, CType(37, Short))
		Me.chkDOut.SetIndex(_chkDOut_36, CType(36, Short))
		Me.chkDOut.SetIndex(_chkDOut_35, CType(35, Short))
		Me.chkDOut.SetIndex(_chkDOut_34, CType(34, Short))
		Me.chkDOut.SetIndex(_chkDOut_33, CType(33, Short))
		Me.chkDOut.SetIndex(_chkDOut_32, CType(32, Short))
		Me.chkDOut.SetIndex(_chkDOut_47, CType(47, Short))
		Me.chkDOut.SetIndex(_chkDOut_46, CType(46, Short))
		Me.chkDOut.SetIndex(_chkDOut_45, CType(45, Short))
		Me.chkDOut.SetIndex(_chkDOut_44, CType(44, Short))
		Me.chkDOut.SetIndex(_chkDOut_43, CType(43, Short))
		Me.chkDOut.SetIndex(_chkDOut_42, CType(42, Short))
		Me.chkDOut.SetIndex(_chkDOut_21, CType(21, Short))
		Me.chkDOut.SetIndex(_chkDOut_20, CType(20, Short))
		Me.chkDOut.SetIndex(_chkDOut_19, CType(19, Short))
		Me.chkDOut.SetIndex(_chkDOut_18, CType(18, Short))
		Me.chkDOut.SetIndex(_chkDOut_17, CType(17, Short))
		Me.chkDOut.SetIndex(_chkDOut_16, CType(16, Short))
		Me.chkDOut.SetIndex(_chkDOut_31, CType(31, Short))
		Me.chkDOut.SetIndex(_chkDOut_30, CType(30, Short))
		Me.chkDOut.SetIndex(_chkDOut_29, CType(29, Short))
		Me.chkDOut.SetIndex(_chkDOut_28, CType(28, Short))
		Me.chkDOut.SetIndex(_chkDOut_27, CType(27, Short))
		Me.chkDOut.SetIndex(_chkDOut_26, CType(26, Short))
		Me.chkDOut.SetIndex(_chkDOut_25, CType(25, Short))
		Me.chkDOut.SetIndex(_chkDOut_24, CType(24, Short))
		Me.chkDOut.SetIndex(_chkDOut_23, CType(23, Short))
		Me.chkDOut.SetIndex(_chkDOut_22, CType(22, Short))
		CType(Me.chkDOut, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Frame1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Controls.Add(_Frame1_0)
		Me.Controls.Add(_Frame1_3)
		Me.Controls.Add(_Frame1_1)
		Me._Frame1_0.Controls.Add(_chkDOut_9)
		Me._Frame1_0.Controls.Add(_chkDOut_8)
		Me._Frame1_0.Controls.Add(_chkDOut_7)
		Me._Frame1_0.Controls.Add(_chkDOut_6)
		Me._Frame1_0.Controls.Add(_chkDOut_5)
		Me._Frame1_0.Controls.Add(_chkDOut_4)
		Me._Frame1_0.Controls.Add(_chkDOut_3)
		Me._Frame1_0.Controls.Add(_chkDOut_2)
		Me._Frame1_0.Controls.Add(_chkDOut_1)
		Me._Frame1_0.Controls.Add(_chkDOut_0)
		Me._Frame1_0.Controls.Add(_chkDOut_15)
		Me._Frame1_0.Controls.Add(_chkDOut_14)
		Me._Frame1_0.Controls.Add(_chkDOut_13)
		Me._Frame1_0.Controls.Add(_chkDOut_12)
		Me._Frame1_0.Controls.Add(_chkDOut_11)
		Me._Frame1_0.Controls.Add(_chkDOut_10)
		Me.ShapeContainer1.Shapes.Add(Line3)
		Me.ShapeContainer1.Shapes.Add(Line2)
		Me.ShapeContainer1.Shapes.Add(Line1)
		Me._Frame1_0.Controls.Add(_Label2_2)
		Me._Frame1_0.Controls.Add(_Label2_1)
		Me._Frame1_0.Controls.Add(ShapeContainer1)
		Me._Frame1_3.Controls.Add(_chkDOut_41)
		Me._Frame1_3.Controls.Add(_chkDOut_40)
		Me._Frame1_3.Controls.Add(_chkDOut_39)
		Me._Frame1_3.Controls.Add(_chkDOut_38)
		Me._Frame1_3.Controls.Add(_chkDOut_37)
		Me._Frame1_3.Controls.Add(_chkDOut_36)
		Me._Frame1_3.Controls.Add(_chkDOut_35)
		Me._Frame1_3.Controls.Add(_chkDOut_34)
		Me._Frame1_3.Controls.Add(_chkDOut_33)
		Me._Frame1_3.Controls.Add(_chkDOut_32)
		Me._Frame1_3.Controls.Add(_chkDOut_47)
		Me._Frame1_3.Controls.Add(_chkDOut_46)
		Me._Frame1_3.Controls.Add(_chkDOut_45)
		Me._Frame1_3.Controls.Add(_chkDOut_44)
		Me._Frame1_3.Controls.Add(_chkDOut_43)
		Me._Frame1_3.Controls.Add(_chkDOut_42)
		Me.ShapeContainer2.Shapes.Add(Line9)
		Me.ShapeContainer2.Shapes.Add(Line8)
		Me.ShapeContainer2.Shapes.Add(Line7)
		Me._Frame1_3.Controls.Add(_Label2_7)
		Me._Frame1_3.Controls.Add(_Label2_6)
		Me._Frame1_3.Controls.Add(ShapeContainer2)
		Me._Frame1_1.Controls.Add(_chkDOut_21)
		Me._Frame1_1.Controls.Add(_chkDOut_20)
		Me._Frame1_1.Controls.Add(_chkDOut_19)
		Me._Frame1_1.Controls.Add(_chkDOut_18)
		Me._Frame1_1.Controls.Add(_chkDOut_17)
		Me._Frame1_1.Controls.Add(_chkDOut_16)
		Me._Frame1_1.Controls.Add(_chkDOut_31)
		Me._Frame1_1.Controls.Add(_chkDOut_30)
		Me._Frame1_1.Controls.Add(_chkDOut_29)
		Me._Frame1_1.Controls.Add(_chkDOut_28)
		Me._Frame1_1.Controls.Add(_chkDOut_27)
		Me._Frame1_1.Controls.Add(_chkDOut_26)
		Me._Frame1_1.Controls.Add(_chkDOut_25)
		Me._Frame1_1.Controls.Add(_chkDOut_24)
		Me._Frame1_1.Controls.Add(_chkDOut_23)
		Me._Frame1_1.Controls.Add(_chkDOut_22)
		Me.ShapeContainer3.Shapes.Add(Line6)
		Me.ShapeContainer3.Shapes.Add(Line5)
		Me.ShapeContainer3.Shapes.Add(Line4)
		Me._Frame1_1.Controls.Add(_Label2_5)
		Me._Frame1_1.Controls.Add(_Label2_4)
		Me._Frame1_1.Controls.Add(ShapeContainer3)
		Me._Frame1_0.ResumeLayout(False)
		Me._Frame1_3.ResumeLayout(False)
		Me._Frame1_1.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
