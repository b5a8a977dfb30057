<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDAC
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents _cmdZero_3 As System.Windows.Forms.Button
    Public WithEvents _cmdZero_2 As System.Windows.Forms.Button
    Public WithEvents _cmdZero_1 As System.Windows.Forms.Button
    Public WithEvents _cmdZero_0 As System.Windows.Forms.Button
    Public WithEvents _txtVolts_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtValue_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtVolts_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtValue_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtVolts_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtValue_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtVolts_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtValue_0 As System.Windows.Forms.TextBox
    Public WithEvents _hscrDac_3 As System.Windows.Forms.HScrollBar
    Public WithEvents _hscrDac_2 As System.Windows.Forms.HScrollBar
    Public WithEvents _hscrDac_1 As System.Windows.Forms.HScrollBar
    Public WithEvents _hscrDac_0 As System.Windows.Forms.HScrollBar
    Public WithEvents _Label_3 As System.Windows.Forms.Label
    Public WithEvents _Label_6 As System.Windows.Forms.Label
    Public WithEvents _Label_2 As System.Windows.Forms.Label
    Public WithEvents _Label_4 As System.Windows.Forms.Label
    Public WithEvents _Label_1 As System.Windows.Forms.Label
    Public WithEvents _Label_0 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents cmdZero As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents hscrDac As Microsoft.VisualBasic.Compatibility.VB6.HScrollBarArray
    Public WithEvents txtValue As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtVolts As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._cmdZero_3 = New System.Windows.Forms.Button
        Me._cmdZero_2 = New System.Windows.Forms.Button
        Me._cmdZero_1 = New System.Windows.Forms.Button
        Me._cmdZero_0 = New System.Windows.Forms.Button
        Me._txtVolts_3 = New System.Windows.Forms.TextBox
        Me._txtValue_3 = New System.Windows.Forms.TextBox
        Me._txtVolts_2 = New System.Windows.Forms.TextBox
        Me._txtValue_2 = New System.Windows.Forms.TextBox
        Me._txtVolts_1 = New System.Windows.Forms.TextBox
        Me._txtValue_1 = New System.Windows.Forms.TextBox
        Me._txtVolts_0 = New System.Windows.Forms.TextBox
        Me._txtValue_0 = New System.Windows.Forms.TextBox
        Me._hscrDac_3 = New System.Windows.Forms.HScrollBar
        Me._hscrDac_2 = New System.Windows.Forms.HScrollBar
        Me._hscrDac_1 = New System.Windows.Forms.HScrollBar
        Me._hscrDac_0 = New System.Windows.Forms.HScrollBar
        Me._Label_3 = New System.Windows.Forms.Label
        Me._Label_6 = New System.Windows.Forms.Label
        Me._Label_2 = New System.Windows.Forms.Label
        Me._Label_4 = New System.Windows.Forms.Label
        Me._Label_1 = New System.Windows.Forms.Label
        Me._Label_0 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.cmdZero = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.hscrDac = New Microsoft.VisualBasic.Compatibility.VB6.HScrollBarArray(Me.components)
        Me.txtValue = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtVolts = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        CType(Me.Label, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdZero, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hscrDac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVolts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_cmdZero_3
        '
        Me._cmdZero_3.BackColor = System.Drawing.SystemColors.Control
        Me._cmdZero_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdZero_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdZero_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdZero.SetIndex(Me._cmdZero_3, CType(3, Short))
        Me._cmdZero_3.Location = New System.Drawing.Point(308, 76)
        Me._cmdZero_3.Name = "_cmdZero_3"
        Me._cmdZero_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdZero_3.Size = New System.Drawing.Size(58, 19)
        Me._cmdZero_3.TabIndex = 20
        Me._cmdZero_3.Text = "Zero"
        Me._cmdZero_3.UseVisualStyleBackColor = False
        '
        '_cmdZero_2
        '
        Me._cmdZero_2.BackColor = System.Drawing.SystemColors.Control
        Me._cmdZero_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdZero_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdZero_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdZero.SetIndex(Me._cmdZero_2, CType(2, Short))
        Me._cmdZero_2.Location = New System.Drawing.Point(308, 56)
        Me._cmdZero_2.Name = "_cmdZero_2"
        Me._cmdZero_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdZero_2.Size = New System.Drawing.Size(58, 19)
        Me._cmdZero_2.TabIndex = 19
        Me._cmdZero_2.Text = "Zero"
        Me._cmdZero_2.UseVisualStyleBackColor = False
        '
        '_cmdZero_1
        '
        Me._cmdZero_1.BackColor = System.Drawing.SystemColors.Control
        Me._cmdZero_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdZero_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdZero_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdZero.SetIndex(Me._cmdZero_1, CType(1, Short))
        Me._cmdZero_1.Location = New System.Drawing.Point(308, 36)
        Me._cmdZero_1.Name = "_cmdZero_1"
        Me._cmdZero_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdZero_1.Size = New System.Drawing.Size(58, 19)
        Me._cmdZero_1.TabIndex = 18
        Me._cmdZero_1.Text = "Zero"
        Me._cmdZero_1.UseVisualStyleBackColor = False
        '
        '_cmdZero_0
        '
        Me._cmdZero_0.BackColor = System.Drawing.SystemColors.Control
        Me._cmdZero_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdZero_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdZero_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdZero.SetIndex(Me._cmdZero_0, CType(0, Short))
        Me._cmdZero_0.Location = New System.Drawing.Point(308, 16)
        Me._cmdZero_0.Name = "_cmdZero_0"
        Me._cmdZero_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdZero_0.Size = New System.Drawing.Size(58, 19)
        Me._cmdZero_0.TabIndex = 17
        Me._cmdZero_0.Text = "Zero"
        Me._cmdZero_0.UseVisualStyleBackColor = False
        '
        '_txtVolts_3
        '
        Me._txtVolts_3.AcceptsReturn = True
        Me._txtVolts_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtVolts_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtVolts_3.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtVolts_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVolts.SetIndex(Me._txtVolts_3, CType(3, Short))
        Me._txtVolts_3.Location = New System.Drawing.Point(440, 76)
        Me._txtVolts_3.MaxLength = 0
        Me._txtVolts_3.Name = "_txtVolts_3"
        Me._txtVolts_3.ReadOnly = True
        Me._txtVolts_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtVolts_3.Size = New System.Drawing.Size(65, 19)
        Me._txtVolts_3.TabIndex = 15
        Me._txtVolts_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtValue_3
        '
        Me._txtValue_3.AcceptsReturn = True
        Me._txtValue_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtValue_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtValue_3.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtValue_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValue.SetIndex(Me._txtValue_3, CType(3, Short))
        Me._txtValue_3.Location = New System.Drawing.Point(372, 76)
        Me._txtValue_3.MaxLength = 0
        Me._txtValue_3.Name = "_txtValue_3"
        Me._txtValue_3.ReadOnly = True
        Me._txtValue_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtValue_3.Size = New System.Drawing.Size(65, 19)
        Me._txtValue_3.TabIndex = 14
        Me._txtValue_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtVolts_2
        '
        Me._txtVolts_2.AcceptsReturn = True
        Me._txtVolts_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtVolts_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtVolts_2.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtVolts_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVolts.SetIndex(Me._txtVolts_2, CType(2, Short))
        Me._txtVolts_2.Location = New System.Drawing.Point(440, 56)
        Me._txtVolts_2.MaxLength = 0
        Me._txtVolts_2.Name = "_txtVolts_2"
        Me._txtVolts_2.ReadOnly = True
        Me._txtVolts_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtVolts_2.Size = New System.Drawing.Size(65, 19)
        Me._txtVolts_2.TabIndex = 13
        Me._txtVolts_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtValue_2
        '
        Me._txtValue_2.AcceptsReturn = True
        Me._txtValue_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtValue_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtValue_2.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtValue_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValue.SetIndex(Me._txtValue_2, CType(2, Short))
        Me._txtValue_2.Location = New System.Drawing.Point(372, 56)
        Me._txtValue_2.MaxLength = 0
        Me._txtValue_2.Name = "_txtValue_2"
        Me._txtValue_2.ReadOnly = True
        Me._txtValue_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtValue_2.Size = New System.Drawing.Size(65, 19)
        Me._txtValue_2.TabIndex = 12
        Me._txtValue_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtVolts_1
        '
        Me._txtVolts_1.AcceptsReturn = True
        Me._txtVolts_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtVolts_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtVolts_1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtVolts_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVolts.SetIndex(Me._txtVolts_1, CType(1, Short))
        Me._txtVolts_1.Location = New System.Drawing.Point(440, 36)
        Me._txtVolts_1.MaxLength = 0
        Me._txtVolts_1.Name = "_txtVolts_1"
        Me._txtVolts_1.ReadOnly = True
        Me._txtVolts_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtVolts_1.Size = New System.Drawing.Size(65, 19)
        Me._txtVolts_1.TabIndex = 11
        Me._txtVolts_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtValue_1
        '
        Me._txtValue_1.AcceptsReturn = True
        Me._txtValue_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtValue_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtValue_1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtValue_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValue.SetIndex(Me._txtValue_1, CType(1, Short))
        Me._txtValue_1.Location = New System.Drawing.Point(372, 36)
        Me._txtValue_1.MaxLength = 0
        Me._txtValue_1.Name = "_txtValue_1"
        Me._txtValue_1.ReadOnly = True
        Me._txtValue_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtValue_1.Size = New System.Drawing.Size(65, 19)
        Me._txtValue_1.TabIndex = 10
        Me._txtValue_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtVolts_0
        '
        Me._txtVolts_0.AcceptsReturn = True
        Me._txtVolts_0.BackColor = System.Drawing.SystemColors.Window
        Me._txtVolts_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtVolts_0.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtVolts_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVolts.SetIndex(Me._txtVolts_0, CType(0, Short))
        Me._txtVolts_0.Location = New System.Drawing.Point(440, 16)
        Me._txtVolts_0.MaxLength = 0
        Me._txtVolts_0.Name = "_txtVolts_0"
        Me._txtVolts_0.ReadOnly = True
        Me._txtVolts_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtVolts_0.Size = New System.Drawing.Size(65, 19)
        Me._txtVolts_0.TabIndex = 9
        Me._txtVolts_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtValue_0
        '
        Me._txtValue_0.AcceptsReturn = True
        Me._txtValue_0.BackColor = System.Drawing.SystemColors.Window
        Me._txtValue_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtValue_0.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtValue_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValue.SetIndex(Me._txtValue_0, CType(0, Short))
        Me._txtValue_0.Location = New System.Drawing.Point(372, 16)
        Me._txtValue_0.MaxLength = 0
        Me._txtValue_0.Name = "_txtValue_0"
        Me._txtValue_0.ReadOnly = True
        Me._txtValue_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtValue_0.Size = New System.Drawing.Size(65, 19)
        Me._txtValue_0.TabIndex = 8
        Me._txtValue_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_hscrDac_3
        '
        Me._hscrDac_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.hscrDac.SetIndex(Me._hscrDac_3, CType(3, Short))
        Me._hscrDac_3.LargeChange = 250
        Me._hscrDac_3.Location = New System.Drawing.Point(24, 76)
        Me._hscrDac_3.Maximum = 8440
        Me._hscrDac_3.Minimum = -8191
        Me._hscrDac_3.Name = "_hscrDac_3"
        Me._hscrDac_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._hscrDac_3.Size = New System.Drawing.Size(277, 17)
        Me._hscrDac_3.TabIndex = 7
        Me._hscrDac_3.TabStop = True
        '
        '_hscrDac_2
        '
        Me._hscrDac_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.hscrDac.SetIndex(Me._hscrDac_2, CType(2, Short))
        Me._hscrDac_2.LargeChange = 250
        Me._hscrDac_2.Location = New System.Drawing.Point(24, 56)
        Me._hscrDac_2.Maximum = 8440
        Me._hscrDac_2.Minimum = -8191
        Me._hscrDac_2.Name = "_hscrDac_2"
        Me._hscrDac_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._hscrDac_2.Size = New System.Drawing.Size(277, 17)
        Me._hscrDac_2.TabIndex = 6
        Me._hscrDac_2.TabStop = True
        '
        '_hscrDac_1
        '
        Me._hscrDac_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.hscrDac.SetIndex(Me._hscrDac_1, CType(1, Short))
        Me._hscrDac_1.LargeChange = 250
        Me._hscrDac_1.Location = New System.Drawing.Point(24, 36)
        Me._hscrDac_1.Maximum = 8440
        Me._hscrDac_1.Minimum = -8191
        Me._hscrDac_1.Name = "_hscrDac_1"
        Me._hscrDac_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._hscrDac_1.Size = New System.Drawing.Size(277, 17)
        Me._hscrDac_1.TabIndex = 5
        Me._hscrDac_1.TabStop = True
        '
        '_hscrDac_0
        '
        Me._hscrDac_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.hscrDac.SetIndex(Me._hscrDac_0, CType(0, Short))
        Me._hscrDac_0.LargeChange = 250
        Me._hscrDac_0.Location = New System.Drawing.Point(24, 16)
        Me._hscrDac_0.Maximum = 8440
        Me._hscrDac_0.Minimum = -8191
        Me._hscrDac_0.Name = "_hscrDac_0"
        Me._hscrDac_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._hscrDac_0.Size = New System.Drawing.Size(277, 17)
        Me._hscrDac_0.TabIndex = 0
        Me._hscrDac_0.TabStop = True
        '
        '_Label_3
        '
        Me._Label_3.AutoSize = True
        Me._Label_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_3, CType(3, Short))
        Me._Label_3.Location = New System.Drawing.Point(396, 0)
        Me._Label_3.Name = "_Label_3"
        Me._Label_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_3.Size = New System.Drawing.Size(30, 14)
        Me._Label_3.TabIndex = 25
        Me._Label_3.Text = "Raw"
        '
        '_Label_6
        '
        Me._Label_6.AutoSize = True
        Me._Label_6.BackColor = System.Drawing.SystemColors.Control
        Me._Label_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_6, CType(6, Short))
        Me._Label_6.Location = New System.Drawing.Point(264, 0)
        Me._Label_6.Name = "_Label_6"
        Me._Label_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_6.Size = New System.Drawing.Size(25, 14)
        Me._Label_6.TabIndex = 24
        Me._Label_6.Text = "+10"
        '
        '_Label_2
        '
        Me._Label_2.AutoSize = True
        Me._Label_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_2, CType(2, Short))
        Me._Label_2.Location = New System.Drawing.Point(44, 0)
        Me._Label_2.Name = "_Label_2"
        Me._Label_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_2.Size = New System.Drawing.Size(23, 14)
        Me._Label_2.TabIndex = 23
        Me._Label_2.Text = "-10"
        '
        '_Label_4
        '
        Me._Label_4.AutoSize = True
        Me._Label_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_4, CType(4, Short))
        Me._Label_4.Location = New System.Drawing.Point(159, 0)
        Me._Label_4.Name = "_Label_4"
        Me._Label_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_4.Size = New System.Drawing.Size(13, 14)
        Me._Label_4.TabIndex = 22
        Me._Label_4.Text = "0"
        '
        '_Label_1
        '
        Me._Label_1.AutoSize = True
        Me._Label_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_1, CType(1, Short))
        Me._Label_1.Location = New System.Drawing.Point(464, 0)
        Me._Label_1.Name = "_Label_1"
        Me._Label_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_1.Size = New System.Drawing.Size(31, 14)
        Me._Label_1.TabIndex = 21
        Me._Label_1.Text = "Volts"
        '
        '_Label_0
        '
        Me._Label_0.AutoSize = True
        Me._Label_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_0, CType(0, Short))
        Me._Label_0.Location = New System.Drawing.Point(8, 0)
        Me._Label_0.Name = "_Label_0"
        Me._Label_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_0.Size = New System.Drawing.Size(20, 14)
        Me._Label_0.TabIndex = 16
        Me._Label_0.Text = "Ch"
        Me._Label_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(12, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(13, 14)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(12, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(13, 14)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(12, 78)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(13, 14)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "3"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(12, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(13, 14)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "0"
        '
        'frmDAC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(534, 115)
        Me.Controls.Add(Me._cmdZero_3)
        Me.Controls.Add(Me._cmdZero_2)
        Me.Controls.Add(Me._cmdZero_1)
        Me.Controls.Add(Me._cmdZero_0)
        Me.Controls.Add(Me._txtVolts_3)
        Me.Controls.Add(Me._txtValue_3)
        Me.Controls.Add(Me._txtVolts_2)
        Me.Controls.Add(Me._txtValue_2)
        Me.Controls.Add(Me._txtVolts_1)
        Me.Controls.Add(Me._txtValue_1)
        Me.Controls.Add(Me._txtVolts_0)
        Me.Controls.Add(Me._txtValue_0)
        Me.Controls.Add(Me._hscrDac_3)
        Me.Controls.Add(Me._hscrDac_2)
        Me.Controls.Add(Me._hscrDac_1)
        Me.Controls.Add(Me._hscrDac_0)
        Me.Controls.Add(Me._Label_3)
        Me.Controls.Add(Me._Label_6)
        Me.Controls.Add(Me._Label_2)
        Me.Controls.Add(Me._Label_4)
        Me.Controls.Add(Me._Label_1)
        Me.Controls.Add(Me._Label_0)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(263, 726)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDAC"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
        Me.Text = "DAC"
        CType(Me.Label, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdZero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hscrDac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVolts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
