<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmDioInterrupt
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
	Public WithEvents LblLastDioCaptured As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Label1 = New System.Windows.Forms.Label
		Me.LblLastDioCaptured = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(8, 8)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(121, 17)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "Last channel captured :"
		'
		'LblLastDioCaptured
		'
		Me.LblLastDioCaptured.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LblLastDioCaptured.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LblLastDioCaptured.Location = New System.Drawing.Point(132, 6)
		Me.LblLastDioCaptured.Name = "LblLastDioCaptured"
		Me.LblLastDioCaptured.Size = New System.Drawing.Size(33, 19)
		Me.LblLastDioCaptured.TabIndex = 1
		Me.LblLastDioCaptured.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'frmDioInterrupt
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(173, 33)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.LblLastDioCaptured)
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmDioInterrupt"
		Me.ShowInTaskbar = False
		Me.Text = "DIO Interrupt Events"
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
