<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmBattery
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
	Public WithEvents chkBackup As System.Windows.Forms.CheckBox
	Public WithEvents chkCharge As System.Windows.Forms.CheckBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.chkBackup = New System.Windows.Forms.CheckBox
		Me.chkCharge = New System.Windows.Forms.CheckBox
		Me.SuspendLayout()
		'
		'chkBackup
		'
		Me.chkBackup.Location = New System.Drawing.Point(8, 8)
		Me.chkBackup.Name = "chkBackup"
		Me.chkBackup.Size = New System.Drawing.Size(121, 17)
		Me.chkBackup.TabIndex = 0
		Me.chkBackup.Text = "Backup Enable"
		'
		'chkCharge
		'
		Me.chkCharge.Location = New System.Drawing.Point(8, 32)
		Me.chkCharge.Name = "chkCharge"
		Me.chkCharge.Size = New System.Drawing.Size(121, 17)
		Me.chkCharge.TabIndex = 1
		Me.chkCharge.Text = "Charge Enable"
		'
		'frmBattery
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(137, 58)
		Me.Controls.Add(Me.chkBackup)
		Me.Controls.Add(Me.chkCharge)
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmBattery"
		Me.ShowInTaskbar = False
		Me.Text = "Battery"
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
