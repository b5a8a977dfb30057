<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDioFunction
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.MdiParent = Global.S626Demo.frmMain
        Global.S626Demo.frmMain.Show()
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
	Public WithEvents _ChkDio_5 As System.Windows.Forms.CheckBox
	Public WithEvents _ChkDio_4 As System.Windows.Forms.CheckBox
	Public WithEvents _ChkDio_3 As System.Windows.Forms.CheckBox
	Public WithEvents _ChkDio_2 As System.Windows.Forms.CheckBox
	Public WithEvents _ChkDio_1 As System.Windows.Forms.CheckBox
	Public WithEvents _ChkDio_0 As System.Windows.Forms.CheckBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents ChkDio As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmDioFunction))
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._ChkDio_5 = New System.Windows.Forms.CheckBox()
        Me._ChkDio_4 = New System.Windows.Forms.CheckBox()
        Me._ChkDio_3 = New System.Windows.Forms.CheckBox()
        Me._ChkDio_2 = New System.Windows.Forms.CheckBox()
        Me._ChkDio_1 = New System.Windows.Forms.CheckBox()
        Me._ChkDio_0 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ChkDio = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.Active = True
        CType(Me.ChkDio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Text = "DIO Function"
        Me.ClientSize = New System.Drawing.Size(167, 173)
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
        Me.Name = "frmDioFunction"
        Me._ChkDio_5.Text = "DIO 5"
        Me._ChkDio_5.Size = New System.Drawing.Size(57, 17)
        Me._ChkDio_5.Location = New System.Drawing.Point(24, 88)
        Me._ChkDio_5.TabIndex = 6
        Me._ChkDio_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ChkDio_5.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._ChkDio_5.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me._ChkDio_5.BackColor = System.Drawing.SystemColors.Control
        Me._ChkDio_5.CausesValidation = True
        Me._ChkDio_5.Enabled = True
        Me._ChkDio_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._ChkDio_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._ChkDio_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ChkDio_5.Appearance = System.Windows.Forms.Appearance.Normal
        Me._ChkDio_5.TabStop = True
        Me._ChkDio_5.CheckState = System.Windows.Forms.CheckState.Unchecked
        Me._ChkDio_5.Visible = True
        Me._ChkDio_5.Name = "_ChkDio_5"
        Me._ChkDio_4.Text = "DIO 4"
        Me._ChkDio_4.Size = New System.Drawing.Size(57, 17)
        Me._ChkDio_4.Location = New System.Drawing.Point(24, 72)
        Me._ChkDio_4.TabIndex = 5
        Me._ChkDio_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ChkDio_4.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._ChkDio_4.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me._ChkDio_4.BackColor = System.Drawing.SystemColors.Control
        Me._ChkDio_4.CausesValidation = True
        Me._ChkDio_4.Enabled = True
        Me._ChkDio_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._ChkDio_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._ChkDio_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ChkDio_4.Appearance = System.Windows.Forms.Appearance.Normal
        Me._ChkDio_4.TabStop = True
        Me._ChkDio_4.CheckState = System.Windows.Forms.CheckState.Unchecked
        Me._ChkDio_4.Visible = True
        Me._ChkDio_4.Name = "_ChkDio_4"
        Me._ChkDio_3.Text = "DIO 3"
        Me._ChkDio_3.Size = New System.Drawing.Size(57, 17)
        Me._ChkDio_3.Location = New System.Drawing.Point(24, 56)
        Me._ChkDio_3.TabIndex = 4
        Me._ChkDio_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ChkDio_3.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._ChkDio_3.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me._ChkDio_3.BackColor = System.Drawing.SystemColors.Control
        Me._ChkDio_3.CausesValidation = True
        Me._ChkDio_3.Enabled = True
        Me._ChkDio_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._ChkDio_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._ChkDio_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ChkDio_3.Appearance = System.Windows.Forms.Appearance.Normal
        Me._ChkDio_3.TabStop = True
        Me._ChkDio_3.CheckState = System.Windows.Forms.CheckState.Unchecked
        Me._ChkDio_3.Visible = True
        Me._ChkDio_3.Name = "_ChkDio_3"
        Me._ChkDio_2.Text = "DIO 2"
        Me._ChkDio_2.Size = New System.Drawing.Size(57, 17)
        Me._ChkDio_2.Location = New System.Drawing.Point(24, 40)
        Me._ChkDio_2.TabIndex = 3
        Me._ChkDio_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ChkDio_2.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._ChkDio_2.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me._ChkDio_2.BackColor = System.Drawing.SystemColors.Control
        Me._ChkDio_2.CausesValidation = True
        Me._ChkDio_2.Enabled = True
        Me._ChkDio_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._ChkDio_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._ChkDio_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ChkDio_2.Appearance = System.Windows.Forms.Appearance.Normal
        Me._ChkDio_2.TabStop = True
        Me._ChkDio_2.CheckState = System.Windows.Forms.CheckState.Unchecked
        Me._ChkDio_2.Visible = True
        Me._ChkDio_2.Name = "_ChkDio_2"
        Me._ChkDio_1.Text = "DIO 1"
        Me._ChkDio_1.Size = New System.Drawing.Size(57, 17)
        Me._ChkDio_1.Location = New System.Drawing.Point(24, 24)
        Me._ChkDio_1.TabIndex = 2
        Me._ChkDio_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ChkDio_1.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._ChkDio_1.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me._ChkDio_1.BackColor = System.Drawing.SystemColors.Control
        Me._ChkDio_1.CausesValidation = True
        Me._ChkDio_1.Enabled = True
        Me._ChkDio_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._ChkDio_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._ChkDio_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ChkDio_1.Appearance = System.Windows.Forms.Appearance.Normal
        Me._ChkDio_1.TabStop = True
        Me._ChkDio_1.CheckState = System.Windows.Forms.CheckState.Unchecked
        Me._ChkDio_1.Visible = True
        Me._ChkDio_1.Name = "_ChkDio_1"
        Me._ChkDio_0.Text = "DIO 0"
        Me._ChkDio_0.Size = New System.Drawing.Size(57, 17)
        Me._ChkDio_0.Location = New System.Drawing.Point(24, 8)
        Me._ChkDio_0.TabIndex = 0
        Me._ChkDio_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ChkDio_0.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._ChkDio_0.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me._ChkDio_0.BackColor = System.Drawing.SystemColors.Control
        Me._ChkDio_0.CausesValidation = True
        Me._ChkDio_0.Enabled = True
        Me._ChkDio_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._ChkDio_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._ChkDio_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ChkDio_0.Appearance = System.Windows.Forms.Appearance.Normal
        Me._ChkDio_0.TabStop = True
        Me._ChkDio_0.CheckState = System.Windows.Forms.CheckState.Unchecked
        Me._ChkDio_0.Visible = True
        Me._ChkDio_0.Name = "_ChkDio_0"
        Me.Label1.Text = "Check box to enable DIO to behave as output for counter channel"
        Me.Label1.Size = New System.Drawing.Size(153, 49)
        Me.Label1.Location = New System.Drawing.Point(8, 120)
        Me.Label1.TabIndex = 1
        Me.Label1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Enabled = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.UseMnemonic = True
        Me.Label1.Visible = True
        Me.Label1.AutoSize = False
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label1.Name = "Label1"
        Me.ChkDio.SetIndex(_ChkDio_5, CType(5, Short))
        Me.ChkDio.SetIndex(_ChkDio_4, CType(4, Short))
        Me.ChkDio.SetIndex(_ChkDio_3, CType(3, Short))
        Me.ChkDio.SetIndex(_ChkDio_2, CType(2, Short))
        Me.ChkDio.SetIndex(_ChkDio_1, CType(1, Short))
        Me.ChkDio.SetIndex(_ChkDio_0, CType(0, Short))
        CType(Me.ChkDio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Controls.Add(_ChkDio_5)
        Me.Controls.Add(_ChkDio_4)
        Me.Controls.Add(_ChkDio_3)
        Me.Controls.Add(_ChkDio_2)
        Me.Controls.Add(_ChkDio_1)
        Me.Controls.Add(_ChkDio_0)
        Me.Controls.Add(Label1)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region 
End Class
