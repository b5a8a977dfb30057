<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEeprom
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
        Me.MdiParent = frmMain
        frmMain.Show()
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
    Public WithEvents ScrData As System.Windows.Forms.HScrollBar
    Public WithEvents BtnWrite As System.Windows.Forms.Button
    Public WithEvents _LblData_1 As System.Windows.Forms.Label
    Public WithEvents _LblData_0 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents ScrAdrs As System.Windows.Forms.HScrollBar
    Public WithEvents LblFunction As System.Windows.Forms.Label
    Public WithEvents LblAdrs As System.Windows.Forms.Label
    Public WithEvents Frame As System.Windows.Forms.GroupBox
	Public WithEvents LblData As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmEeprom))
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.ScrData = New System.Windows.Forms.HScrollBar()
        Me.BtnWrite = New System.Windows.Forms.Button()
        Me._LblData_1 = New System.Windows.Forms.Label()
        Me._LblData_0 = New System.Windows.Forms.Label()
        Me.Frame = New System.Windows.Forms.GroupBox()
        Me.ScrAdrs = New System.Windows.Forms.HScrollBar()
        Me.LblFunction = New System.Windows.Forms.Label()
        Me.LblAdrs = New System.Windows.Forms.Label()
        Me.LblData = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Frame1.SuspendLayout()
        Me.Frame.SuspendLayout()
        Me.SuspendLayout()
        '
        'Toolltip
        '
        Me.ToolTip1.Active = True
        CType(Me.LblData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Text = "Serial EEPROM"
        Me.ClientSize = New System.Drawing.Size(241, 152)
        Me.Location = New System.Drawing.Point(3, 22)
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
        Me.Name = "frmEeprom"
        '
        'Frame1
        '
        Me.Frame1.Text = "Data"
        Me.Frame1.Size = New System.Drawing.Size(233, 73)
        Me.Frame1.Location = New System.Drawing.Point(4, 74)
        Me.Frame1.TabIndex = 1
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Enabled = True
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Visible = True
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.Name = "Frame1"
        '
        'ScrData
        '
        Me.ScrData.Size = New System.Drawing.Size(217, 17)
        Me.ScrData.Location = New System.Drawing.Point(8, 46)
        Me.ScrData.Maximum = 255
        Me.ScrData.TabIndex = 3
        Me.ScrData.CausesValidation = True
        Me.ScrData.Enabled = True
        Me.ScrData.LargeChange = 1
        Me.ScrData.Minimum = 0
        Me.ScrData.Cursor = System.Windows.Forms.Cursors.Default
        Me.ScrData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ScrData.SmallChange = 1
        Me.ScrData.TabStop = True
        Me.ScrData.Value = 0
        Me.ScrData.Visible = True
        Me.ScrData.Name = "ScrData"
        '
        'BtnWrite
        '
        Me.BtnWrite.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnWrite.Text = "Store"
        Me.BtnWrite.Size = New System.Drawing.Size(61, 23)
        Me.BtnWrite.Location = New System.Drawing.Point(156, 14)
        Me.BtnWrite.TabIndex = 2
        Me.BtnWrite.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnWrite.BackColor = System.Drawing.SystemColors.Control
        Me.BtnWrite.CausesValidation = True
        Me.BtnWrite.Enabled = True
        Me.BtnWrite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnWrite.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnWrite.TabStop = True
        Me.BtnWrite.Name = "BtnWrite"
        '
        '_LblData_1
        '
        Me._LblData_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._LblData_1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LblData_1.Size = New System.Drawing.Size(37, 17)
        Me._LblData_1.Location = New System.Drawing.Point(60, 18)
        Me._LblData_1.TabIndex = 8
        Me._LblData_1.BackColor = System.Drawing.SystemColors.Control
        Me._LblData_1.Enabled = True
        Me._LblData_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LblData_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LblData_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LblData_1.UseMnemonic = True
        Me._LblData_1.Visible = True
        Me._LblData_1.AutoSize = False
        Me._LblData_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LblData_1.Name = "_LblData_1"
        '
        '_LblData_0
        '
        Me._LblData_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._LblData_0.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LblData_0.Size = New System.Drawing.Size(41, 17)
        Me._LblData_0.Location = New System.Drawing.Point(8, 18)
        Me._LblData_0.TabIndex = 4
        Me._LblData_0.BackColor = System.Drawing.SystemColors.Control
        Me._LblData_0.Enabled = True
        Me._LblData_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LblData_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LblData_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LblData_0.UseMnemonic = True
        Me._LblData_0.Visible = True
        Me._LblData_0.AutoSize = False
        Me._LblData_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LblData_0.Name = "_LblData_0"
        '
        'Frame
        '
        Me.Frame.Text = "Address"
        Me.Frame.Size = New System.Drawing.Size(233, 69)
        Me.Frame.Location = New System.Drawing.Point(4, 4)
        Me.Frame.TabIndex = 0
        Me.Frame.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame.BackColor = System.Drawing.SystemColors.Control
        Me.Frame.Enabled = True
        Me.Frame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame.Visible = True
        Me.Frame.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame.Name = "Frame"
        '
        'ScrAdrs
        '
        Me.ScrAdrs.Size = New System.Drawing.Size(217, 17)
        Me.ScrAdrs.Location = New System.Drawing.Point(8, 42)
        Me.ScrAdrs.Maximum = 127
        Me.ScrAdrs.TabIndex = 5
        Me.ScrAdrs.CausesValidation = True
        Me.ScrAdrs.Enabled = True
        Me.ScrAdrs.LargeChange = 1
        Me.ScrAdrs.Minimum = 0
        Me.ScrAdrs.Cursor = System.Windows.Forms.Cursors.Default
        Me.ScrAdrs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ScrAdrs.SmallChange = 1
        Me.ScrAdrs.TabStop = True
        Me.ScrAdrs.Value = 0
        Me.ScrAdrs.Visible = True
        Me.ScrAdrs.Name = "ScrAdrs"
        '
        'LblFunction
        '
        Me.LblFunction.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LblFunction.Size = New System.Drawing.Size(169, 17)
        Me.LblFunction.Location = New System.Drawing.Point(56, 20)
        Me.LblFunction.TabIndex = 7
        Me.LblFunction.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFunction.BackColor = System.Drawing.SystemColors.Control
        Me.LblFunction.Enabled = True
        Me.LblFunction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblFunction.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblFunction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblFunction.UseMnemonic = True
        Me.LblFunction.Visible = True
        Me.LblFunction.AutoSize = False
        Me.LblFunction.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblFunction.Name = "LblFunction"
        '
        'LblAdrs
        '
        Me.LblAdrs.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LblAdrs.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAdrs.Size = New System.Drawing.Size(41, 17)
        Me.LblAdrs.Location = New System.Drawing.Point(8, 20)
        Me.LblAdrs.TabIndex = 6
        Me.LblAdrs.BackColor = System.Drawing.SystemColors.Control
        Me.LblAdrs.Enabled = True
        Me.LblAdrs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblAdrs.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblAdrs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblAdrs.UseMnemonic = True
        Me.LblAdrs.Visible = True
        Me.LblAdrs.AutoSize = False
        Me.LblAdrs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblAdrs.Name = "LblAdrs"
        '
        'LblData
        '
        Me.LblData.SetIndex(Me._LblData_1, CType(1, Short))
        Me.LblData.SetIndex(Me._LblData_0, CType(0, Short))
        CType(Me.LblData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Controls.Add(Frame1)
        Me.Controls.Add(Frame)
        Me.Frame1.Controls.Add(ScrData)
        Me.Frame1.Controls.Add(BtnWrite)
        Me.Frame1.Controls.Add(_LblData_1)
        Me.Frame1.Controls.Add(_LblData_0)
        Me.Frame.Controls.Add(ScrAdrs)
        Me.Frame.Controls.Add(LblFunction)
        Me.Frame.Controls.Add(LblAdrs)
        Me.Frame1.ResumeLayout(False)
        Me.Frame.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region 
End Class
