<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmWatchdog
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
        Me.MdiParent = frmMain
        frmMain.Show()
        AddHandler Me.Load, AddressOf frmWatchdog_Load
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
    Public WithEvents cmdWatchdogClear As System.Windows.Forms.Button
    Public WithEvents chkTimedOut As System.Windows.Forms.CheckBox
    Public WithEvents chkEnable As System.Windows.Forms.CheckBox
    Public WithEvents _optPeriod_3 As System.Windows.Forms.RadioButton
    Public WithEvents _optPeriod_2 As System.Windows.Forms.RadioButton
    Public WithEvents _optPeriod_1 As System.Windows.Forms.RadioButton
    Public WithEvents _optPeriod_0 As System.Windows.Forms.RadioButton
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents optPeriod As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdWatchdogClear = New System.Windows.Forms.Button
        Me.chkTimedOut = New System.Windows.Forms.CheckBox
        Me.chkEnable = New System.Windows.Forms.CheckBox
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me._optPeriod_3 = New System.Windows.Forms.RadioButton
        Me._optPeriod_2 = New System.Windows.Forms.RadioButton
        Me._optPeriod_1 = New System.Windows.Forms.RadioButton
        Me._optPeriod_0 = New System.Windows.Forms.RadioButton
        Me.optPeriod = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.Frame1.SuspendLayout()
        CType(Me.optPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdWatchdogClear
        '
        Me.cmdWatchdogClear.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWatchdogClear.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWatchdogClear.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWatchdogClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWatchdogClear.Location = New System.Drawing.Point(28, 132)
        Me.cmdWatchdogClear.Name = "cmdWatchdogClear"
        Me.cmdWatchdogClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWatchdogClear.Size = New System.Drawing.Size(57, 21)
        Me.cmdWatchdogClear.TabIndex = 7
        Me.cmdWatchdogClear.Text = "&Clear"
        Me.cmdWatchdogClear.UseVisualStyleBackColor = False
        '
        'chkTimedOut
        '
        Me.chkTimedOut.BackColor = System.Drawing.SystemColors.Control
        Me.chkTimedOut.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkTimedOut.Enabled = False
        Me.chkTimedOut.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTimedOut.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkTimedOut.Location = New System.Drawing.Point(8, 112)
        Me.chkTimedOut.Name = "chkTimedOut"
        Me.chkTimedOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkTimedOut.Size = New System.Drawing.Size(73, 17)
        Me.chkTimedOut.TabIndex = 6
        Me.chkTimedOut.Text = "Timed Out"
        Me.chkTimedOut.UseVisualStyleBackColor = False
        '
        'chkEnable
        '
        Me.chkEnable.BackColor = System.Drawing.SystemColors.Control
        Me.chkEnable.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkEnable.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkEnable.Location = New System.Drawing.Point(8, 0)
        Me.chkEnable.Name = "chkEnable"
        Me.chkEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkEnable.Size = New System.Drawing.Size(77, 17)
        Me.chkEnable.TabIndex = 5
        Me.chkEnable.Text = "Enable"
        Me.chkEnable.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me._optPeriod_3)
        Me.Frame1.Controls.Add(Me._optPeriod_2)
        Me.Frame1.Controls.Add(Me._optPeriod_1)
        Me.Frame1.Controls.Add(Me._optPeriod_0)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(0, 16)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(101, 89)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Period"
        '
        '_optPeriod_3
        '
        Me._optPeriod_3.BackColor = System.Drawing.SystemColors.Control
        Me._optPeriod_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optPeriod_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optPeriod_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPeriod.SetIndex(Me._optPeriod_3, CType(3, Short))
        Me._optPeriod_3.Location = New System.Drawing.Point(8, 64)
        Me._optPeriod_3.Name = "_optPeriod_3"
        Me._optPeriod_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optPeriod_3.Size = New System.Drawing.Size(78, 17)
        Me._optPeriod_3.TabIndex = 4
        Me._optPeriod_3.TabStop = True
        Me._optPeriod_3.Text = "10 seconds"
        Me._optPeriod_3.UseVisualStyleBackColor = False
        '
        '_optPeriod_2
        '
        Me._optPeriod_2.BackColor = System.Drawing.SystemColors.Control
        Me._optPeriod_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optPeriod_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optPeriod_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPeriod.SetIndex(Me._optPeriod_2, CType(2, Short))
        Me._optPeriod_2.Location = New System.Drawing.Point(8, 48)
        Me._optPeriod_2.Name = "_optPeriod_2"
        Me._optPeriod_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optPeriod_2.Size = New System.Drawing.Size(78, 17)
        Me._optPeriod_2.TabIndex = 3
        Me._optPeriod_2.TabStop = True
        Me._optPeriod_2.Text = "1 second"
        Me._optPeriod_2.UseVisualStyleBackColor = False
        '
        '_optPeriod_1
        '
        Me._optPeriod_1.BackColor = System.Drawing.SystemColors.Control
        Me._optPeriod_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optPeriod_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optPeriod_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPeriod.SetIndex(Me._optPeriod_1, CType(1, Short))
        Me._optPeriod_1.Location = New System.Drawing.Point(8, 32)
        Me._optPeriod_1.Name = "_optPeriod_1"
        Me._optPeriod_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optPeriod_1.Size = New System.Drawing.Size(82, 17)
        Me._optPeriod_1.TabIndex = 2
        Me._optPeriod_1.TabStop = True
        Me._optPeriod_1.Text = "1/2 second"
        Me._optPeriod_1.UseVisualStyleBackColor = False
        '
        '_optPeriod_0
        '
        Me._optPeriod_0.BackColor = System.Drawing.SystemColors.Control
        Me._optPeriod_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optPeriod_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optPeriod_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPeriod.SetIndex(Me._optPeriod_0, CType(0, Short))
        Me._optPeriod_0.Location = New System.Drawing.Point(8, 16)
        Me._optPeriod_0.Name = "_optPeriod_0"
        Me._optPeriod_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optPeriod_0.Size = New System.Drawing.Size(86, 17)
        Me._optPeriod_0.TabIndex = 1
        Me._optPeriod_0.TabStop = True
        Me._optPeriod_0.Text = "1/8th second"
        Me._optPeriod_0.UseVisualStyleBackColor = False
        '
        'frmWatchdog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(104, 156)
        Me.Controls.Add(Me.cmdWatchdogClear)
        Me.Controls.Add(Me.chkTimedOut)
        Me.Controls.Add(Me.chkEnable)
        Me.Controls.Add(Me.Frame1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(693, 35)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWatchdog"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
        Me.Text = "Watchdog"
        Me.Frame1.ResumeLayout(False)
        CType(Me.optPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
