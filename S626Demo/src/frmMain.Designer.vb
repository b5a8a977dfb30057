<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the
    'component list.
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
    Public WithEvents mnuMainMenuExit As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MnuFile As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuADC As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MnuAnalogSep1 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuDAC As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MnuAnalogSep2 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents MnuTrimDac As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MnuTopAnalog As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuDIn As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuDOut As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSeparator1 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuCapEdgesStatus As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuDioCapEn As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEdgSelection As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSeparator2 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuDioIntEn As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuDioIntEvents As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MnuSeparator3 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents MnuDioFunction As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MnuTopDio As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _mnuCounters_0 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _mnuCounters_1 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _mnuCounters_2 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _mnuCounters_3 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _mnuCounters_4 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _mnuCounters_5 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MnuTopCounter As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuWatchDog As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MnuOtherSep1 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents MnuBattery As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MnuOtherSep2 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents MnuEeprom As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MnuTopOther As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    Public WithEvents ChkMasterIntEnable As System.Windows.Forms.CheckBox
    Public WithEvents TxtPciSlot As System.Windows.Forms.TextBox
    Public WithEvents TxtPciBus As System.Windows.Forms.TextBox
    Public WithEvents ChkIsOpen As System.Windows.Forms.CheckBox
    Public WithEvents LblErrorFlags As System.Windows.Forms.Label
    Public WithEvents _Label_2 As System.Windows.Forms.Label
    Public WithEvents _Label_1 As System.Windows.Forms.Label
    Public WithEvents _Label_0 As System.Windows.Forms.Label
    Public WithEvents Picture1 As System.Windows.Forms.Panel
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents S626 As AxS626Lib.AxS626
    Public WithEvents Label As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents mnuCounters As Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.MnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMainMenuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuTopAnalog = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuADC = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuAnalogSep1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuDAC = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuAnalogSep2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuTrimDac = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuTopDio = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDIn = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDOut = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCapEdgesStatus = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDioCapEn = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEdgSelection = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuDioIntEn = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDioIntEvents = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuDioFunction = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuTopCounter = New System.Windows.Forms.ToolStripMenuItem()
        Me._mnuCounters_0 = New System.Windows.Forms.ToolStripMenuItem()
        Me._mnuCounters_1 = New System.Windows.Forms.ToolStripMenuItem()
        Me._mnuCounters_2 = New System.Windows.Forms.ToolStripMenuItem()
        Me._mnuCounters_3 = New System.Windows.Forms.ToolStripMenuItem()
        Me._mnuCounters_4 = New System.Windows.Forms.ToolStripMenuItem()
        Me._mnuCounters_5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuTopOther = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWatchDog = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuOtherSep1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuBattery = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuOtherSep2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuEeprom = New System.Windows.Forms.ToolStripMenuItem()
        Me.Picture1 = New System.Windows.Forms.Panel()
        Me.ChkMasterIntEnable = New System.Windows.Forms.CheckBox()
        Me.TxtPciSlot = New System.Windows.Forms.TextBox()
        Me.TxtPciBus = New System.Windows.Forms.TextBox()
        Me.ChkIsOpen = New System.Windows.Forms.CheckBox()
        Me.LblErrorFlags = New System.Windows.Forms.Label()
        Me._Label_2 = New System.Windows.Forms.Label()
        Me._Label_1 = New System.Windows.Forms.Label()
        Me._Label_0 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.S626 = New AxS626Lib.AxS626()
        Me.Label = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.mnuCounters = New Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray(Me.components)
        Me.MainMenu1.SuspendLayout()
        Me.Picture1.SuspendLayout()
        CType(Me.S626, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mnuCounters, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuFile, Me.MnuTopAnalog, Me.MnuTopDio, Me.MnuTopCounter, Me.MnuTopOther})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(588, 24)
        Me.MainMenu1.TabIndex = 2
        '
        'MnuFile
        '
        Me.MnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuMainMenuExit})
        Me.MnuFile.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.MnuFile.Name = "MnuFile"
        Me.MnuFile.Size = New System.Drawing.Size(37, 20)
        Me.MnuFile.Text = "&File"
        '
        'mnuMainMenuExit
        '
        Me.mnuMainMenuExit.Name = "mnuMainMenuExit"
        Me.mnuMainMenuExit.Size = New System.Drawing.Size(92, 22)
        Me.mnuMainMenuExit.Text = "E&xit"
        '
        'MnuTopAnalog
        '
        Me.MnuTopAnalog.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuADC, Me.MnuAnalogSep1, Me.mnuDAC, Me.MnuAnalogSep2, Me.MnuTrimDac})
        Me.MnuTopAnalog.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.MnuTopAnalog.Name = "MnuTopAnalog"
        Me.MnuTopAnalog.Size = New System.Drawing.Size(57, 20)
        Me.MnuTopAnalog.Text = "Analog"
        '
        'mnuADC
        '
        Me.mnuADC.Name = "mnuADC"
        Me.mnuADC.Size = New System.Drawing.Size(125, 22)
        Me.mnuADC.Text = "ADC"
        '
        'MnuAnalogSep1
        '
        Me.MnuAnalogSep1.Name = "MnuAnalogSep1"
        Me.MnuAnalogSep1.Size = New System.Drawing.Size(122, 6)
        '
        'mnuDAC
        '
        Me.mnuDAC.Name = "mnuDAC"
        Me.mnuDAC.Size = New System.Drawing.Size(125, 22)
        Me.mnuDAC.Text = "DAC"
        '
        'MnuAnalogSep2
        '
        Me.MnuAnalogSep2.Name = "MnuAnalogSep2"
        Me.MnuAnalogSep2.Size = New System.Drawing.Size(122, 6)
        '
        'MnuTrimDac
        '
        Me.MnuTrimDac.Name = "MnuTrimDac"
        Me.MnuTrimDac.Size = New System.Drawing.Size(125, 22)
        Me.MnuTrimDac.Text = "Trim DAC"
        '
        'MnuTopDio
        '
        Me.MnuTopDio.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuDIn, Me.mnuDOut, Me.mnuSeparator1, Me.mnuCapEdgesStatus, Me.mnuDioCapEn, Me.mnuEdgSelection, Me.mnuSeparator2, Me.mnuDioIntEn, Me.mnuDioIntEvents, Me.MnuSeparator3, Me.MnuDioFunction})
        Me.MnuTopDio.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.MnuTopDio.Name = "MnuTopDio"
        Me.MnuTopDio.Size = New System.Drawing.Size(39, 20)
        Me.MnuTopDio.Text = "DIO"
        '
        'mnuDIn
        '
        Me.mnuDIn.Name = "mnuDIn"
        Me.mnuDIn.Size = New System.Drawing.Size(175, 22)
        Me.mnuDIn.Text = "Inputs"
        '
        'mnuDOut
        '
        Me.mnuDOut.Name = "mnuDOut"
        Me.mnuDOut.Size = New System.Drawing.Size(175, 22)
        Me.mnuDOut.Text = "Outputs"
        '
        'mnuSeparator1
        '
        Me.mnuSeparator1.Name = "mnuSeparator1"
        Me.mnuSeparator1.Size = New System.Drawing.Size(172, 6)
        '
        'mnuCapEdgesStatus
        '
        Me.mnuCapEdgesStatus.Name = "mnuCapEdgesStatus"
        Me.mnuCapEdgesStatus.Size = New System.Drawing.Size(175, 22)
        Me.mnuCapEdgesStatus.Text = "Capture Flags"
        '
        'mnuDioCapEn
        '
        Me.mnuDioCapEn.Name = "mnuDioCapEn"
        Me.mnuDioCapEn.Size = New System.Drawing.Size(175, 22)
        Me.mnuDioCapEn.Text = "Capture Enables"
        '
        'mnuEdgSelection
        '
        Me.mnuEdgSelection.Name = "mnuEdgSelection"
        Me.mnuEdgSelection.Size = New System.Drawing.Size(175, 22)
        Me.mnuEdgSelection.Text = "Capture Edges"
        '
        'mnuSeparator2
        '
        Me.mnuSeparator2.Name = "mnuSeparator2"
        Me.mnuSeparator2.Size = New System.Drawing.Size(172, 6)
        '
        'mnuDioIntEn
        '
        Me.mnuDioIntEn.Name = "mnuDioIntEn"
        Me.mnuDioIntEn.Size = New System.Drawing.Size(175, 22)
        Me.mnuDioIntEn.Text = "Interrupt Enables"
        '
        'mnuDioIntEvents
        '
        Me.mnuDioIntEvents.Name = "mnuDioIntEvents"
        Me.mnuDioIntEvents.Size = New System.Drawing.Size(175, 22)
        Me.mnuDioIntEvents.Text = "Interrupt Event Log"
        '
        'MnuSeparator3
        '
        Me.MnuSeparator3.Name = "MnuSeparator3"
        Me.MnuSeparator3.Size = New System.Drawing.Size(172, 6)
        '
        'MnuDioFunction
        '
        Me.MnuDioFunction.Name = "MnuDioFunction"
        Me.MnuDioFunction.Size = New System.Drawing.Size(175, 22)
        Me.MnuDioFunction.Text = "Special Function"
        '
        'MnuTopCounter
        '
        Me.MnuTopCounter.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me._mnuCounters_0, Me._mnuCounters_1, Me._mnuCounters_2, Me._mnuCounters_3, Me._mnuCounters_4, Me._mnuCounters_5})
        Me.MnuTopCounter.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.MnuTopCounter.Name = "MnuTopCounter"
        Me.MnuTopCounter.Size = New System.Drawing.Size(67, 20)
        Me.MnuTopCounter.Text = "Counters"
        '
        '_mnuCounters_0
        '
        Me.mnuCounters.SetIndex(Me._mnuCounters_0, CType(0, Short))
        Me._mnuCounters_0.Name = "_mnuCounters_0"
        Me._mnuCounters_0.Size = New System.Drawing.Size(91, 22)
        Me._mnuCounters_0.Text = "0 A"
        '
        '_mnuCounters_1
        '
        Me.mnuCounters.SetIndex(Me._mnuCounters_1, CType(1, Short))
        Me._mnuCounters_1.Name = "_mnuCounters_1"
        Me._mnuCounters_1.Size = New System.Drawing.Size(91, 22)
        Me._mnuCounters_1.Text = "1 A"
        '
        '_mnuCounters_2
        '
        Me.mnuCounters.SetIndex(Me._mnuCounters_2, CType(2, Short))
        Me._mnuCounters_2.Name = "_mnuCounters_2"
        Me._mnuCounters_2.Size = New System.Drawing.Size(91, 22)
        Me._mnuCounters_2.Text = "2 A"
        '
        '_mnuCounters_3
        '
        Me.mnuCounters.SetIndex(Me._mnuCounters_3, CType(3, Short))
        Me._mnuCounters_3.Name = "_mnuCounters_3"
        Me._mnuCounters_3.Size = New System.Drawing.Size(91, 22)
        Me._mnuCounters_3.Text = "0 B"
        '
        '_mnuCounters_4
        '
        Me.mnuCounters.SetIndex(Me._mnuCounters_4, CType(4, Short))
        Me._mnuCounters_4.Name = "_mnuCounters_4"
        Me._mnuCounters_4.Size = New System.Drawing.Size(91, 22)
        Me._mnuCounters_4.Text = "1 B"
        '
        '_mnuCounters_5
        '
        Me.mnuCounters.SetIndex(Me._mnuCounters_5, CType(5, Short))
        Me._mnuCounters_5.Name = "_mnuCounters_5"
        Me._mnuCounters_5.Size = New System.Drawing.Size(91, 22)
        Me._mnuCounters_5.Text = "2 B"
        '
        'MnuTopOther
        '
        Me.MnuTopOther.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuWatchDog, Me.MnuOtherSep1, Me.MnuBattery, Me.MnuOtherSep2, Me.MnuEeprom})
        Me.MnuTopOther.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.MnuTopOther.Name = "MnuTopOther"
        Me.MnuTopOther.Size = New System.Drawing.Size(49, 20)
        Me.MnuTopOther.Text = "Other"
        '
        'mnuWatchDog
        '
        Me.mnuWatchDog.Name = "mnuWatchDog"
        Me.mnuWatchDog.Size = New System.Drawing.Size(130, 22)
        Me.mnuWatchDog.Text = "WatchDog"
        '
        'MnuOtherSep1
        '
        Me.MnuOtherSep1.Name = "MnuOtherSep1"
        Me.MnuOtherSep1.Size = New System.Drawing.Size(127, 6)
        '
        'MnuBattery
        '
        Me.MnuBattery.Name = "MnuBattery"
        Me.MnuBattery.Size = New System.Drawing.Size(130, 22)
        Me.MnuBattery.Text = "Battery"
        '
        'MnuOtherSep2
        '
        Me.MnuOtherSep2.Name = "MnuOtherSep2"
        Me.MnuOtherSep2.Size = New System.Drawing.Size(127, 6)
        '
        'MnuEeprom
        '
        Me.MnuEeprom.Name = "MnuEeprom"
        Me.MnuEeprom.Size = New System.Drawing.Size(130, 22)
        Me.MnuEeprom.Text = "EEPROM"
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.SystemColors.Control
        Me.Picture1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture1.Controls.Add(Me.ChkMasterIntEnable)
        Me.Picture1.Controls.Add(Me.TxtPciSlot)
        Me.Picture1.Controls.Add(Me.TxtPciBus)
        Me.Picture1.Controls.Add(Me.ChkIsOpen)
        Me.Picture1.Controls.Add(Me.LblErrorFlags)
        Me.Picture1.Controls.Add(Me._Label_2)
        Me.Picture1.Controls.Add(Me._Label_1)
        Me.Picture1.Controls.Add(Me._Label_0)
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Picture1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.Location = New System.Drawing.Point(0, 24)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(588, 23)
        Me.Picture1.TabIndex = 0
        Me.Picture1.TabStop = True
        '
        'ChkMasterIntEnable
        '
        Me.ChkMasterIntEnable.BackColor = System.Drawing.SystemColors.Control
        Me.ChkMasterIntEnable.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChkMasterIntEnable.Enabled = False
        Me.ChkMasterIntEnable.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkMasterIntEnable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChkMasterIntEnable.Location = New System.Drawing.Point(356, 2)
        Me.ChkMasterIntEnable.Name = "ChkMasterIntEnable"
        Me.ChkMasterIntEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChkMasterIntEnable.Size = New System.Drawing.Size(109, 17)
        Me.ChkMasterIntEnable.TabIndex = 8
        Me.ChkMasterIntEnable.Text = "Interrupts Enabled"
        Me.ChkMasterIntEnable.UseVisualStyleBackColor = False
        '
        'TxtPciSlot
        '
        Me.TxtPciSlot.AcceptsReturn = True
        Me.TxtPciSlot.BackColor = System.Drawing.SystemColors.Window
        Me.TxtPciSlot.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPciSlot.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtPciSlot.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPciSlot.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtPciSlot.Location = New System.Drawing.Point(108, 2)
        Me.TxtPciSlot.MaxLength = 0
        Me.TxtPciSlot.Name = "TxtPciSlot"
        Me.TxtPciSlot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtPciSlot.Size = New System.Drawing.Size(33, 13)
        Me.TxtPciSlot.TabIndex = 3
        Me.TxtPciSlot.Text = "0"
        Me.TxtPciSlot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtPciBus
        '
        Me.TxtPciBus.AcceptsReturn = True
        Me.TxtPciBus.BackColor = System.Drawing.SystemColors.Window
        Me.TxtPciBus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPciBus.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtPciBus.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPciBus.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtPciBus.Location = New System.Drawing.Point(36, 2)
        Me.TxtPciBus.MaxLength = 0
        Me.TxtPciBus.Name = "TxtPciBus"
        Me.TxtPciBus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtPciBus.Size = New System.Drawing.Size(33, 13)
        Me.TxtPciBus.TabIndex = 2
        Me.TxtPciBus.Text = "0"
        Me.TxtPciBus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ChkIsOpen
        '
        Me.ChkIsOpen.BackColor = System.Drawing.SystemColors.Control
        Me.ChkIsOpen.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChkIsOpen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkIsOpen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChkIsOpen.Location = New System.Drawing.Point(288, 2)
        Me.ChkIsOpen.Name = "ChkIsOpen"
        Me.ChkIsOpen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChkIsOpen.Size = New System.Drawing.Size(62, 17)
        Me.ChkIsOpen.TabIndex = 1
        Me.ChkIsOpen.Text = "Open"
        Me.ChkIsOpen.UseVisualStyleBackColor = False
        '
        'LblErrorFlags
        '
        Me.LblErrorFlags.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.LblErrorFlags.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblErrorFlags.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblErrorFlags.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblErrorFlags.Location = New System.Drawing.Point(184, 2)
        Me.LblErrorFlags.Name = "LblErrorFlags"
        Me.LblErrorFlags.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblErrorFlags.Size = New System.Drawing.Size(81, 19)
        Me.LblErrorFlags.TabIndex = 7
        Me.LblErrorFlags.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label_2
        '
        Me._Label_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_2, CType(2, Short))
        Me._Label_2.Location = New System.Drawing.Point(152, 2)
        Me._Label_2.Name = "_Label_2"
        Me._Label_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_2.Size = New System.Drawing.Size(29, 17)
        Me._Label_2.TabIndex = 6
        Me._Label_2.Text = "Errs :"
        Me._Label_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_1
        '
        Me._Label_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_1, CType(1, Short))
        Me._Label_1.Location = New System.Drawing.Point(76, 2)
        Me._Label_1.Name = "_Label_1"
        Me._Label_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_1.Size = New System.Drawing.Size(29, 17)
        Me._Label_1.TabIndex = 5
        Me._Label_1.Text = "Slot :"
        Me._Label_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_0
        '
        Me._Label_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_0, CType(0, Short))
        Me._Label_0.Location = New System.Drawing.Point(4, 2)
        Me._Label_0.Name = "_Label_0"
        Me._Label_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_0.Size = New System.Drawing.Size(25, 17)
        Me._Label_0.TabIndex = 4
        Me._Label_0.Text = "Bus :"
        Me._Label_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 50
        '
        'S626
        '
        Me.S626.Enabled = True
        Me.S626.Location = New System.Drawing.Point(157, 135)
        Me.S626.Name = "S626"
        Me.S626.OcxState = CType(resources.GetObject("S626.OcxState"), System.Windows.Forms.AxHost.State)
        Me.S626.Size = New System.Drawing.Size(69, 28)
        Me.S626.TabIndex = 1
        '
        'frmMain
        '
        Me.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.ClientSize = New System.Drawing.Size(588, 471)
        Me.Controls.Add(Me.Picture1)
        Me.Controls.Add(Me.S626)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Location = New System.Drawing.Point(11, 49)
        Me.Name = "frmMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Lanvovex 626 Demo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.Picture1.ResumeLayout(False)
        Me.Picture1.PerformLayout()
        CType(Me.S626, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mnuCounters, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
