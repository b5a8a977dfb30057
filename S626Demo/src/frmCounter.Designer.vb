<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmCounter
	Inherits System.Windows.Forms.Form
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
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents cmbClkSrc As System.Windows.Forms.ComboBox
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents cmbIntSource As System.Windows.Forms.ComboBox
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents txtPreload As System.Windows.Forms.TextBox
	Public WithEvents cmdSoftIndex As System.Windows.Forms.Button
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents txtCount As System.Windows.Forms.TextBox
	Public WithEvents chkIndexInterrupt As System.Windows.Forms.CheckBox
	Public WithEvents chkOverflowInterrupt As System.Windows.Forms.CheckBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents txtNoOfInterrupts As System.Windows.Forms.TextBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Label1 = New System.Windows.Forms.Label
		Me.cmbClkSrc = New System.Windows.Forms.ComboBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.cmbIntSource = New System.Windows.Forms.ComboBox
		Me.Label3 = New System.Windows.Forms.Label
		Me.txtPreload = New System.Windows.Forms.TextBox
		Me.cmdSoftIndex = New System.Windows.Forms.Button
		Me.Label4 = New System.Windows.Forms.Label
		Me.txtCount = New System.Windows.Forms.TextBox
		Me.chkIndexInterrupt = New System.Windows.Forms.CheckBox
		Me.chkOverflowInterrupt = New System.Windows.Forms.CheckBox
		Me.Label5 = New System.Windows.Forms.Label
		Me.txtNoOfInterrupts = New System.Windows.Forms.TextBox
		Me.SuspendLayout()
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(8, 8)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(89, 17)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "Clock source :"
		'
		'cmbClkSrc
		'
		Me.cmbClkSrc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbClkSrc.Items.AddRange(New Object() {"Counter", "Timer", "Extender"})
		Me.cmbClkSrc.Location = New System.Drawing.Point(100, 6)
		Me.cmbClkSrc.Name = "cmbClkSrc"
		Me.cmbClkSrc.Size = New System.Drawing.Size(113, 21)
		Me.cmbClkSrc.TabIndex = 1
		'
		'Label2
		'
		Me.Label2.Location = New System.Drawing.Point(8, 34)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(89, 17)
		Me.Label2.TabIndex = 2
		Me.Label2.Text = "Interrupt source :"
		'
		'cmbIntSource
		'
		Me.cmbIntSource.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbIntSource.Items.AddRange(New Object() {"Disabled", "Overflow", "Index", "Index or overflow"})
		Me.cmbIntSource.Location = New System.Drawing.Point(100, 32)
		Me.cmbIntSource.Name = "cmbIntSource"
		Me.cmbIntSource.Size = New System.Drawing.Size(113, 21)
		Me.cmbIntSource.TabIndex = 3
		'
		'Label3
		'
		Me.Label3.Location = New System.Drawing.Point(8, 60)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(89, 17)
		Me.Label3.TabIndex = 4
		Me.Label3.Text = "Preload :"
		'
		'txtPreload
		'
		Me.txtPreload.Location = New System.Drawing.Point(100, 58)
		Me.txtPreload.Name = "txtPreload"
		Me.txtPreload.Size = New System.Drawing.Size(65, 20)
		Me.txtPreload.TabIndex = 5
		Me.txtPreload.Text = "0"
		'
		'cmdSoftIndex
		'
		Me.cmdSoftIndex.Location = New System.Drawing.Point(144, 134)
		Me.cmdSoftIndex.Name = "cmdSoftIndex"
		Me.cmdSoftIndex.Size = New System.Drawing.Size(69, 21)
		Me.cmdSoftIndex.TabIndex = 6
		Me.cmdSoftIndex.Text = "Soft &Index"
		'
		'Label4
		'
		Me.Label4.Location = New System.Drawing.Point(8, 86)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(89, 17)
		Me.Label4.TabIndex = 7
		Me.Label4.Text = "Count :"
		'
		'txtCount
		'
		Me.txtCount.ReadOnly = True
		Me.txtCount.Location = New System.Drawing.Point(100, 84)
		Me.txtCount.Name = "txtCount"
		Me.txtCount.Size = New System.Drawing.Size(65, 20)
		Me.txtCount.TabIndex = 8
		'
		'chkIndexInterrupt
		'
		Me.chkIndexInterrupt.Enabled = False
		Me.chkIndexInterrupt.Location = New System.Drawing.Point(8, 110)
		Me.chkIndexInterrupt.Name = "chkIndexInterrupt"
		Me.chkIndexInterrupt.Size = New System.Drawing.Size(65, 17)
		Me.chkIndexInterrupt.TabIndex = 9
		Me.chkIndexInterrupt.Text = "Index"
		'
		'chkOverflowInterrupt
		'
		Me.chkOverflowInterrupt.Enabled = False
		Me.chkOverflowInterrupt.Location = New System.Drawing.Point(76, 110)
		Me.chkOverflowInterrupt.Name = "chkOverflowInterrupt"
		Me.chkOverflowInterrupt.Size = New System.Drawing.Size(73, 17)
		Me.chkOverflowInterrupt.TabIndex = 10
		Me.chkOverflowInterrupt.Text = "Overflow"
		'
		'Label5
		'
		Me.Label5.Location = New System.Drawing.Point(8, 136)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(73, 17)
		Me.Label5.TabIndex = 11
		Me.Label5.Text = "Interrupts :"
		'
		'txtNoOfInterrupts
		'
		Me.txtNoOfInterrupts.ReadOnly = True
		Me.txtNoOfInterrupts.Location = New System.Drawing.Point(84, 134)
		Me.txtNoOfInterrupts.Name = "txtNoOfInterrupts"
		Me.txtNoOfInterrupts.Size = New System.Drawing.Size(49, 20)
		Me.txtNoOfInterrupts.TabIndex = 12
		'
		'frmCounter
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(221, 163)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.cmbClkSrc)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.cmbIntSource)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.txtPreload)
		Me.Controls.Add(Me.cmdSoftIndex)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.txtCount)
		Me.Controls.Add(Me.chkIndexInterrupt)
		Me.Controls.Add(Me.chkOverflowInterrupt)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.txtNoOfInterrupts)
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmCounter"
		Me.ShowInTaskbar = False
		Me.Text = "Counter"
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region
End Class
