Partial Class ProgramMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProgramMain))
        Me.Classic1GroupBox = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanelC1 = New System.Windows.Forms.TableLayoutPanel()
        Me.CL1AUG_TableLayoutPa = New System.Windows.Forms.TableLayoutPanel()
        Me.AUX2LedBox = New System.Windows.Forms.PictureBox()
        Me.AUG1LedBox = New System.Windows.Forms.PictureBox()
        Me.C1L5 = New System.Windows.Forms.Label()
        Me.C1L4 = New System.Windows.Forms.Label()
        Me.AUXLabel1 = New System.Windows.Forms.Label()
        Me.C1L3 = New System.Windows.Forms.Label()
        Me.C1L2 = New System.Windows.Forms.Label()
        Me.C1L1 = New System.Windows.Forms.Label()
        Me.C1Data1 = New System.Windows.Forms.Label()
        Me.C1Data5 = New System.Windows.Forms.Label()
        Me.C1Data3 = New System.Windows.Forms.Label()
        Me.C1Data4 = New System.Windows.Forms.Label()
        Me.C1Data2 = New System.Windows.Forms.Label()
        Me.C1L6 = New System.Windows.Forms.Label()
        Me.C1Data6 = New System.Windows.Forms.Label()
        Me.ConectLedBox1 = New System.Windows.Forms.PictureBox()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ConectToSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClassicSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.UpdateTimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ExceptionMessageTextLabel = New System.Windows.Forms.Label()
        Me.SettingsPictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.StatUsPicBox1 = New System.Windows.Forms.PictureBox()
        Me.ChargeStateLabel = New System.Windows.Forms.Label()
        Me.C1Data8 = New System.Windows.Forms.Label()
        Me.BatVoltLabel = New System.Windows.Forms.Label()
        Me.C1Data7 = New System.Windows.Forms.Label()
        Me.TotWattsBox = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanelAsxTemp = New System.Windows.Forms.TableLayoutPanel()
        Me.ObDataAuxTemp = New System.Windows.Forms.Label()
        Me.PictureBoxAXSTemp = New System.Windows.Forms.PictureBox()
        Me.C1DataWbNet = New System.Windows.Forms.Label()
        Me.C1DataWbAmp = New System.Windows.Forms.Label()
        Me.C3Data0Wb = New System.Windows.Forms.Label()
        Me.C2Data0Wb = New System.Windows.Forms.Label()
        Me.ErrorPicture_Box1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.AUG1Label = New System.Windows.Forms.Label()
        Me.AUG1LedRedBox = New System.Windows.Forms.PictureBox()
        Me.Classic2GroupBox = New System.Windows.Forms.GroupBox()
        Me.ConectLedBox2 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanelC2 = New System.Windows.Forms.TableLayoutPanel()
        Me.C2L7 = New System.Windows.Forms.Label()
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.AUX2LedRedC2Box = New System.Windows.Forms.PictureBox()
        Me.AUX1LedRedC2Box = New System.Windows.Forms.PictureBox()
        Me.C2L5 = New System.Windows.Forms.Label()
        Me.C2L4 = New System.Windows.Forms.Label()
        Me.AUXC2Label = New System.Windows.Forms.Label()
        Me.C2L3 = New System.Windows.Forms.Label()
        Me.C2L2 = New System.Windows.Forms.Label()
        Me.C2L1 = New System.Windows.Forms.Label()
        Me.C2Data1 = New System.Windows.Forms.Label()
        Me.C2Data5 = New System.Windows.Forms.Label()
        Me.C2Data3 = New System.Windows.Forms.Label()
        Me.C2Data4 = New System.Windows.Forms.Label()
        Me.C2Data2 = New System.Windows.Forms.Label()
        Me.C2L6 = New System.Windows.Forms.Label()
        Me.C2Data6 = New System.Windows.Forms.Label()
        Me.C2Data7 = New System.Windows.Forms.Label()
        Me.C2LBatv = New System.Windows.Forms.Label()
        Me.C2LChrgStatLab = New System.Windows.Forms.Label()
        Me.C2DatBatVolt = New System.Windows.Forms.Label()
        Me.C2DataChrState = New System.Windows.Forms.Label()
        Me.C2L0 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Classic3GroupBox = New System.Windows.Forms.GroupBox()
        Me.ConectLedBox3 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanelC3 = New System.Windows.Forms.TableLayoutPanel()
        Me.C3L7 = New System.Windows.Forms.Label()
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.AUX2LedRedC3Box = New System.Windows.Forms.PictureBox()
        Me.AUX1LedRedC3Box = New System.Windows.Forms.PictureBox()
        Me.C3L5 = New System.Windows.Forms.Label()
        Me.C3L4 = New System.Windows.Forms.Label()
        Me.AUXC3Label = New System.Windows.Forms.Label()
        Me.C3L3 = New System.Windows.Forms.Label()
        Me.C3L2 = New System.Windows.Forms.Label()
        Me.C3L1 = New System.Windows.Forms.Label()
        Me.C3Data1 = New System.Windows.Forms.Label()
        Me.C3Data5 = New System.Windows.Forms.Label()
        Me.C3Data3 = New System.Windows.Forms.Label()
        Me.C3Data4 = New System.Windows.Forms.Label()
        Me.C3Data2 = New System.Windows.Forms.Label()
        Me.C3L6 = New System.Windows.Forms.Label()
        Me.C3Data6 = New System.Windows.Forms.Label()
        Me.C3Data7 = New System.Windows.Forms.Label()
        Me.C3LBatv = New System.Windows.Forms.Label()
        Me.C3LChrgStatLab = New System.Windows.Forms.Label()
        Me.C3DatBatVolt = New System.Windows.Forms.Label()
        Me.C3DataChrState = New System.Windows.Forms.Label()
        Me.C3L0 = New System.Windows.Forms.Label()
        Me.ToolTipConnect = New System.Windows.Forms.ToolTip(Me.components)
        Me.OutbackGroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ConectLedBoxOb = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanelOb = New System.Windows.Forms.TableLayoutPanel()
        Me.ObBatVLabel = New System.Windows.Forms.Label()
        Me.AutoAcOnPictureBox = New System.Windows.Forms.PictureBox()
        Me.ObLabel7 = New System.Windows.Forms.Label()
        Me.ObLabel5 = New System.Windows.Forms.Label()
        Me.ObLabel4 = New System.Windows.Forms.Label()
        Me.ObLabel3 = New System.Windows.Forms.Label()
        Me.ObData5 = New System.Windows.Forms.Label()
        Me.ObData3 = New System.Windows.Forms.Label()
        Me.ObData4 = New System.Windows.Forms.Label()
        Me.ObLabel6 = New System.Windows.Forms.Label()
        Me.ObData6 = New System.Windows.Forms.Label()
        Me.ObData7 = New System.Windows.Forms.Label()
        Me.ObStateLabel = New System.Windows.Forms.Label()
        Me.ObDataState = New System.Windows.Forms.Label()
        Me.ObVACINLabel = New System.Windows.Forms.Label()
        Me.ObDataVACIN = New System.Windows.Forms.Label()
        Me.AutoAcStatePictureBox = New System.Windows.Forms.PictureBox()
        Me.ObLabel1 = New System.Windows.Forms.Label()
        Me.ObLabel2 = New System.Windows.Forms.Label()
        Me.ObData1 = New System.Windows.Forms.Label()
        Me.ObData2 = New System.Windows.Forms.Label()
        Me.AutoChargeOnCheckPictureBox = New System.Windows.Forms.PictureBox()
        Me.AutoChargeOnOffPictureBox = New System.Windows.Forms.PictureBox()
        Me.ObBatVData = New System.Windows.Forms.Label()
        Me.CountDownTimeLabel = New System.Windows.Forms.Label()
        Me.TableLayoutPanelMainDevices = New System.Windows.Forms.TableLayoutPanel()
        Me.UseAC_Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.NotUseAC_Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ChargeTimer = New System.Windows.Forms.Timer(Me.components)
        Me.CountDownTimer = New System.Windows.Forms.Timer(Me.components)
        Me.DelayAux1OffTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Classic1GroupBox.SuspendLayout()
        Me.TableLayoutPanelC1.SuspendLayout()
        Me.CL1AUG_TableLayoutPa.SuspendLayout()
        CType(Me.AUX2LedBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AUG1LedBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConectLedBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SettingsPictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.StatUsPicBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotWattsBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanelAsxTemp.SuspendLayout()
        CType(Me.PictureBoxAXSTemp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorPicture_Box1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.AUG1LedRedBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Classic2GroupBox.SuspendLayout()
        CType(Me.ConectLedBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanelC2.SuspendLayout()
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.SuspendLayout()
        CType(Me.AUX2LedRedC2Box, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AUX1LedRedC2Box, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Classic3GroupBox.SuspendLayout()
        CType(Me.ConectLedBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanelC3.SuspendLayout()
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.SuspendLayout()
        CType(Me.AUX2LedRedC3Box, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AUX1LedRedC3Box, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OutbackGroupBox1.SuspendLayout()
        CType(Me.ConectLedBoxOb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanelOb.SuspendLayout()
        CType(Me.AutoAcOnPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutoAcStatePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutoChargeOnCheckPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutoChargeOnOffPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanelMainDevices.SuspendLayout()
        Me.SuspendLayout()
        '
        'Classic1GroupBox
        '
        Me.Classic1GroupBox.AutoSize = True
        Me.Classic1GroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Classic1GroupBox.BackColor = System.Drawing.Color.Transparent
        Me.Classic1GroupBox.Controls.Add(Me.TableLayoutPanelC1)
        Me.Classic1GroupBox.Controls.Add(Me.ConectLedBox1)
        Me.Classic1GroupBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Classic1GroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Classic1GroupBox.ForeColor = System.Drawing.Color.Lavender
        Me.Classic1GroupBox.Location = New System.Drawing.Point(3, 3)
        Me.Classic1GroupBox.MaximumSize = New System.Drawing.Size(0, 67)
        Me.Classic1GroupBox.MinimumSize = New System.Drawing.Size(0, 67)
        Me.Classic1GroupBox.Name = "Classic1GroupBox"
        Me.Classic1GroupBox.Size = New System.Drawing.Size(409, 67)
        Me.Classic1GroupBox.TabIndex = 2
        Me.Classic1GroupBox.TabStop = False
        Me.Classic1GroupBox.Text = "Classic One"
        Me.ToolTipConnect.SetToolTip(Me.Classic1GroupBox, "Classic  Data")
        '
        'TableLayoutPanelC1
        '
        Me.TableLayoutPanelC1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelC1.AutoSize = True
        Me.TableLayoutPanelC1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanelC1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanelC1.ColumnCount = 8
        Me.TableLayoutPanelC1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC1.Controls.Add(Me.CL1AUG_TableLayoutPa, 5, 1)
        Me.TableLayoutPanelC1.Controls.Add(Me.C1L5, 4, 0)
        Me.TableLayoutPanelC1.Controls.Add(Me.C1L4, 3, 0)
        Me.TableLayoutPanelC1.Controls.Add(Me.AUXLabel1, 5, 0)
        Me.TableLayoutPanelC1.Controls.Add(Me.C1L3, 2, 0)
        Me.TableLayoutPanelC1.Controls.Add(Me.C1L2, 1, 0)
        Me.TableLayoutPanelC1.Controls.Add(Me.C1L1, 0, 0)
        Me.TableLayoutPanelC1.Controls.Add(Me.C1Data1, 0, 1)
        Me.TableLayoutPanelC1.Controls.Add(Me.C1Data5, 4, 1)
        Me.TableLayoutPanelC1.Controls.Add(Me.C1Data3, 2, 1)
        Me.TableLayoutPanelC1.Controls.Add(Me.C1Data4, 3, 1)
        Me.TableLayoutPanelC1.Controls.Add(Me.C1Data2, 1, 1)
        Me.TableLayoutPanelC1.Controls.Add(Me.C1L6, 7, 0)
        Me.TableLayoutPanelC1.Controls.Add(Me.C1Data6, 7, 1)
        Me.TableLayoutPanelC1.Location = New System.Drawing.Point(14, 29)
        Me.TableLayoutPanelC1.Name = "TableLayoutPanelC1"
        Me.TableLayoutPanelC1.RowCount = 2
        Me.TableLayoutPanelC1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelC1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelC1.Size = New System.Drawing.Size(389, 30)
        Me.TableLayoutPanelC1.TabIndex = 4
        '
        'CL1AUG_TableLayoutPa
        '
        Me.CL1AUG_TableLayoutPa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CL1AUG_TableLayoutPa.BackColor = System.Drawing.Color.Transparent
        Me.CL1AUG_TableLayoutPa.ColumnCount = 2
        Me.CL1AUG_TableLayoutPa.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CL1AUG_TableLayoutPa.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CL1AUG_TableLayoutPa.Controls.Add(Me.AUX2LedBox, 1, 0)
        Me.CL1AUG_TableLayoutPa.Controls.Add(Me.AUG1LedBox, 0, 0)
        Me.CL1AUG_TableLayoutPa.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL1AUG_TableLayoutPa.Location = New System.Drawing.Point(280, 15)
        Me.CL1AUG_TableLayoutPa.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CL1AUG_TableLayoutPa.Name = "CL1AUG_TableLayoutPa"
        Me.CL1AUG_TableLayoutPa.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.CL1AUG_TableLayoutPa.RowCount = 1
        Me.CL1AUG_TableLayoutPa.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.CL1AUG_TableLayoutPa.Size = New System.Drawing.Size(64, 14)
        Me.CL1AUG_TableLayoutPa.TabIndex = 106
        '
        'AUX2LedBox
        '
        Me.AUX2LedBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AUX2LedBox.Image = My.Resources.Resources.led_red
        Me.AUX2LedBox.Location = New System.Drawing.Point(47, 2)
        Me.AUX2LedBox.Margin = New System.Windows.Forms.Padding(2)
        Me.AUX2LedBox.Name = "AUX2LedBox"
        Me.AUX2LedBox.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.AUX2LedBox.Size = New System.Drawing.Size(12, 11)
        Me.AUX2LedBox.TabIndex = 101
        Me.AUX2LedBox.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.AUX2LedBox, "Red = Not Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = Active")
        '
        'AUG1LedBox
        '
        Me.AUG1LedBox.Image = My.Resources.Resources.led_red
        Me.AUG1LedBox.Location = New System.Drawing.Point(5, 2)
        Me.AUG1LedBox.Margin = New System.Windows.Forms.Padding(2)
        Me.AUG1LedBox.Name = "AUG1LedBox"
        Me.AUG1LedBox.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.AUG1LedBox.Size = New System.Drawing.Size(12, 11)
        Me.AUG1LedBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.AUG1LedBox.TabIndex = 101
        Me.AUG1LedBox.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.AUG1LedBox, "Red = Not Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'C1L5
        '
        Me.C1L5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1L5.AutoSize = True
        Me.C1L5.BackColor = System.Drawing.Color.DarkGray
        Me.C1L5.ForeColor = System.Drawing.Color.Black
        Me.C1L5.Location = New System.Drawing.Point(227, 0)
        Me.C1L5.Name = "C1L5"
        Me.C1L5.Size = New System.Drawing.Size(50, 13)
        Me.C1L5.TabIndex = 8
        Me.C1L5.Text = "Label5"
        Me.C1L5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1L4
        '
        Me.C1L4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1L4.AutoSize = True
        Me.C1L4.BackColor = System.Drawing.Color.DarkGray
        Me.C1L4.ForeColor = System.Drawing.Color.Black
        Me.C1L4.Location = New System.Drawing.Point(171, 0)
        Me.C1L4.Name = "C1L4"
        Me.C1L4.Size = New System.Drawing.Size(50, 13)
        Me.C1L4.TabIndex = 7
        Me.C1L4.Text = "Label4"
        Me.C1L4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AUXLabel1
        '
        Me.AUXLabel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AUXLabel1.BackColor = System.Drawing.Color.DarkGray
        Me.AUXLabel1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AUXLabel1.ForeColor = System.Drawing.Color.Black
        Me.AUXLabel1.Location = New System.Drawing.Point(283, 0)
        Me.AUXLabel1.MinimumSize = New System.Drawing.Size(36, 13)
        Me.AUXLabel1.Name = "AUXLabel1"
        Me.AUXLabel1.Size = New System.Drawing.Size(58, 13)
        Me.AUXLabel1.TabIndex = 101
        Me.AUXLabel1.Text = "1.AUX.2"
        Me.AUXLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1L3
        '
        Me.C1L3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1L3.AutoSize = True
        Me.C1L3.BackColor = System.Drawing.Color.DarkGray
        Me.C1L3.ForeColor = System.Drawing.Color.Black
        Me.C1L3.Location = New System.Drawing.Point(115, 0)
        Me.C1L3.Name = "C1L3"
        Me.C1L3.Size = New System.Drawing.Size(50, 13)
        Me.C1L3.TabIndex = 6
        Me.C1L3.Text = "Label3"
        Me.C1L3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1L2
        '
        Me.C1L2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1L2.AutoSize = True
        Me.C1L2.BackColor = System.Drawing.Color.DarkGray
        Me.C1L2.ForeColor = System.Drawing.Color.Black
        Me.C1L2.Location = New System.Drawing.Point(59, 0)
        Me.C1L2.Name = "C1L2"
        Me.C1L2.Size = New System.Drawing.Size(50, 13)
        Me.C1L2.TabIndex = 5
        Me.C1L2.Text = "Label2"
        Me.C1L2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1L1
        '
        Me.C1L1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1L1.AutoSize = True
        Me.C1L1.BackColor = System.Drawing.Color.DarkGray
        Me.C1L1.ForeColor = System.Drawing.Color.Black
        Me.C1L1.Location = New System.Drawing.Point(3, 0)
        Me.C1L1.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C1L1.Name = "C1L1"
        Me.C1L1.Size = New System.Drawing.Size(50, 13)
        Me.C1L1.TabIndex = 4
        Me.C1L1.Text = "Label1"
        Me.C1L1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1Data1
        '
        Me.C1Data1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1Data1.AutoSize = True
        Me.C1Data1.BackColor = System.Drawing.Color.LightGray
        Me.C1Data1.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1Data1.Location = New System.Drawing.Point(3, 16)
        Me.C1Data1.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C1Data1.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C1Data1.Name = "C1Data1"
        Me.C1Data1.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C1Data1.Size = New System.Drawing.Size(50, 13)
        Me.C1Data1.TabIndex = 20
        Me.C1Data1.Text = "Dat1"
        Me.C1Data1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1Data5
        '
        Me.C1Data5.AutoSize = True
        Me.C1Data5.BackColor = System.Drawing.Color.LightGray
        Me.C1Data5.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1Data5.Location = New System.Drawing.Point(227, 16)
        Me.C1Data5.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C1Data5.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C1Data5.Name = "C1Data5"
        Me.C1Data5.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C1Data5.Size = New System.Drawing.Size(50, 13)
        Me.C1Data5.TabIndex = 16
        Me.C1Data5.Text = "Dat5"
        Me.C1Data5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1Data3
        '
        Me.C1Data3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1Data3.AutoSize = True
        Me.C1Data3.BackColor = System.Drawing.Color.LightGray
        Me.C1Data3.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1Data3.Location = New System.Drawing.Point(115, 16)
        Me.C1Data3.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C1Data3.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C1Data3.Name = "C1Data3"
        Me.C1Data3.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C1Data3.Size = New System.Drawing.Size(50, 13)
        Me.C1Data3.TabIndex = 15
        Me.C1Data3.Text = "Dat3"
        Me.C1Data3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1Data4
        '
        Me.C1Data4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1Data4.AutoSize = True
        Me.C1Data4.BackColor = System.Drawing.Color.LightGray
        Me.C1Data4.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1Data4.Location = New System.Drawing.Point(171, 16)
        Me.C1Data4.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C1Data4.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C1Data4.Name = "C1Data4"
        Me.C1Data4.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C1Data4.Size = New System.Drawing.Size(50, 13)
        Me.C1Data4.TabIndex = 14
        Me.C1Data4.Text = "Dat4"
        Me.C1Data4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1Data2
        '
        Me.C1Data2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1Data2.AutoSize = True
        Me.C1Data2.BackColor = System.Drawing.Color.LightGray
        Me.C1Data2.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1Data2.Location = New System.Drawing.Point(59, 16)
        Me.C1Data2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C1Data2.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C1Data2.Name = "C1Data2"
        Me.C1Data2.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C1Data2.Size = New System.Drawing.Size(50, 13)
        Me.C1Data2.TabIndex = 19
        Me.C1Data2.Text = "Dat2"
        Me.C1Data2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1L6
        '
        Me.C1L6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1L6.AutoSize = True
        Me.C1L6.BackColor = System.Drawing.Color.DarkGray
        Me.C1L6.ForeColor = System.Drawing.Color.Black
        Me.C1L6.Location = New System.Drawing.Point(347, 0)
        Me.C1L6.Name = "C1L6"
        Me.C1L6.Size = New System.Drawing.Size(39, 13)
        Me.C1L6.TabIndex = 9
        Me.C1L6.Text = "Label6"
        Me.C1L6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1Data6
        '
        Me.C1Data6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1Data6.AutoSize = True
        Me.C1Data6.BackColor = System.Drawing.Color.LightGray
        Me.C1Data6.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1Data6.Location = New System.Drawing.Point(345, 16)
        Me.C1Data6.Margin = New System.Windows.Forms.Padding(1, 3, 1, 1)
        Me.C1Data6.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C1Data6.Name = "C1Data6"
        Me.C1Data6.Size = New System.Drawing.Size(43, 13)
        Me.C1Data6.TabIndex = 18
        Me.C1Data6.Text = "Dat6"
        Me.C1Data6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ConectLedBox1
        '
        Me.ConectLedBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ConectLedBox1.Image = CType(resources.GetObject("ConectLedBox1.Image"), System.Drawing.Image)
        Me.ConectLedBox1.Location = New System.Drawing.Point(0, 27)
        Me.ConectLedBox1.Name = "ConectLedBox1"
        Me.ConectLedBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.ConectLedBox1.Size = New System.Drawing.Size(15, 14)
        Me.ConectLedBox1.TabIndex = 104
        Me.ConectLedBox1.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.ConectLedBox1, "Device Update" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Blue  = Update OK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Yellow  = " & _
                "Update Error" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(46, 22)
        Me.ToolStripLabel1.Text = "Settings"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConectToSetupToolStripMenuItem, Me.ClassicSetupToolStripMenuItem})
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(13, 22)
        Me.ToolStripDropDownButton1.Text = "ToolStripDropDownButton1"
        '
        'ConectToSetupToolStripMenuItem
        '
        Me.ConectToSetupToolStripMenuItem.Name = "ConectToSetupToolStripMenuItem"
        Me.ConectToSetupToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.ConectToSetupToolStripMenuItem.Text = "Conect To Setup"
        '
        'ClassicSetupToolStripMenuItem
        '
        Me.ClassicSetupToolStripMenuItem.Name = "ClassicSetupToolStripMenuItem"
        Me.ClassicSetupToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.ClassicSetupToolStripMenuItem.Text = "Classic Setup"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(46, 22)
        Me.ToolStripLabel2.Text = "Settings"
        '
        'UpdateTimer1
        '
        Me.UpdateTimer1.Interval = 7000
        '
        'ExceptionMessageTextLabel
        '
        Me.ExceptionMessageTextLabel.AutoSize = True
        Me.ExceptionMessageTextLabel.BackColor = System.Drawing.Color.Transparent
        Me.ExceptionMessageTextLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExceptionMessageTextLabel.ForeColor = System.Drawing.Color.Yellow
        Me.ExceptionMessageTextLabel.Location = New System.Drawing.Point(32, 5)
        Me.ExceptionMessageTextLabel.Name = "ExceptionMessageTextLabel"
        Me.ExceptionMessageTextLabel.Size = New System.Drawing.Size(0, 13)
        Me.ExceptionMessageTextLabel.TabIndex = 7
        Me.ExceptionMessageTextLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SettingsPictureBox1
        '
        Me.SettingsPictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.SettingsPictureBox1.Image = CType(resources.GetObject("SettingsPictureBox1.Image"), System.Drawing.Image)
        Me.SettingsPictureBox1.Location = New System.Drawing.Point(1, 4)
        Me.SettingsPictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.SettingsPictureBox1.Name = "SettingsPictureBox1"
        Me.SettingsPictureBox1.Padding = New System.Windows.Forms.Padding(3, 2, 4, 2)
        Me.SettingsPictureBox1.Size = New System.Drawing.Size(24, 104)
        Me.SettingsPictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.SettingsPictureBox1.TabIndex = 8
        Me.SettingsPictureBox1.TabStop = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.StatUsPicBox1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ChargeStateLabel, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.C1Data8, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.BatVoltLabel, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.C1Data7, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.TotWattsBox, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanelAsxTemp, 0, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.C1DataWbNet, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.C1DataWbAmp, 0, 3)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(26, 7)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 10
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(81, 187)
        Me.TableLayoutPanel2.TabIndex = 12
        '
        'StatUsPicBox1
        '
        Me.StatUsPicBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.StatUsPicBox1.Image = My.Resources.Resources.batstatus
        Me.StatUsPicBox1.Location = New System.Drawing.Point(4, 5)
        Me.StatUsPicBox1.Margin = New System.Windows.Forms.Padding(4, 5, 3, 1)
        Me.StatUsPicBox1.Name = "StatUsPicBox1"
        Me.StatUsPicBox1.Size = New System.Drawing.Size(74, 12)
        Me.StatUsPicBox1.TabIndex = 13
        Me.StatUsPicBox1.TabStop = False
        '
        'ChargeStateLabel
        '
        Me.ChargeStateLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ChargeStateLabel.BackColor = System.Drawing.Color.LightGray
        Me.ChargeStateLabel.ForeColor = System.Drawing.Color.DarkBlue
        Me.ChargeStateLabel.Location = New System.Drawing.Point(12, 20)
        Me.ChargeStateLabel.MinimumSize = New System.Drawing.Size(56, 0)
        Me.ChargeStateLabel.Name = "ChargeStateLabel"
        Me.ChargeStateLabel.Size = New System.Drawing.Size(56, 13)
        Me.ChargeStateLabel.TabIndex = 99
        Me.ChargeStateLabel.Text = "Chr State"
        Me.ChargeStateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.ChargeStateLabel, "Classic 1 Charge State")
        '
        'C1Data8
        '
        Me.C1Data8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.C1Data8.AutoSize = True
        Me.C1Data8.BackColor = System.Drawing.Color.LightGray
        Me.C1Data8.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1Data8.Location = New System.Drawing.Point(12, 124)
        Me.C1Data8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 4)
        Me.C1Data8.MinimumSize = New System.Drawing.Size(56, 0)
        Me.C1Data8.Name = "C1Data8"
        Me.C1Data8.Size = New System.Drawing.Size(56, 13)
        Me.C1Data8.TabIndex = 107
        Me.C1Data8.Text = "Dat8"
        Me.C1Data8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.C1Data8, "Classic 1 Watt + Classic 2 Watts + Classic 3 Watts")
        '
        'BatVoltLabel
        '
        Me.BatVoltLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BatVoltLabel.BackColor = System.Drawing.Color.LightGray
        Me.BatVoltLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BatVoltLabel.ForeColor = System.Drawing.Color.DarkBlue
        Me.BatVoltLabel.Location = New System.Drawing.Point(12, 37)
        Me.BatVoltLabel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 2)
        Me.BatVoltLabel.MinimumSize = New System.Drawing.Size(56, 0)
        Me.BatVoltLabel.Name = "BatVoltLabel"
        Me.BatVoltLabel.Size = New System.Drawing.Size(56, 13)
        Me.BatVoltLabel.TabIndex = 98
        Me.BatVoltLabel.Text = "BatV"
        Me.BatVoltLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.BatVoltLabel, "Classic 1 Battery Volts")
        '
        'C1Data7
        '
        Me.C1Data7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.C1Data7.BackColor = System.Drawing.Color.LightGray
        Me.C1Data7.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1Data7.Location = New System.Drawing.Point(12, 93)
        Me.C1Data7.Margin = New System.Windows.Forms.Padding(5, 3, 5, 0)
        Me.C1Data7.MinimumSize = New System.Drawing.Size(56, 0)
        Me.C1Data7.Name = "C1Data7"
        Me.C1Data7.Size = New System.Drawing.Size(56, 13)
        Me.C1Data7.TabIndex = 10
        Me.C1Data7.Text = "Dat7"
        Me.C1Data7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.C1Data7, "Classic 1 Battery Tempture")
        '
        'TotWattsBox
        '
        Me.TotWattsBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotWattsBox.BackColor = System.Drawing.Color.Transparent
        Me.TotWattsBox.Image = My.Resources.Resources.totalwatt
        Me.TotWattsBox.Location = New System.Drawing.Point(5, 110)
        Me.TotWattsBox.Margin = New System.Windows.Forms.Padding(0, 4, 0, 2)
        Me.TotWattsBox.Name = "TotWattsBox"
        Me.TotWattsBox.Size = New System.Drawing.Size(70, 12)
        Me.TotWattsBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.TotWattsBox.TabIndex = 108
        Me.TotWattsBox.TabStop = False
        '
        'TableLayoutPanelAsxTemp
        '
        Me.TableLayoutPanelAsxTemp.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanelAsxTemp.ColumnCount = 1
        Me.TableLayoutPanelAsxTemp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelAsxTemp.Controls.Add(Me.ObDataAuxTemp, 0, 1)
        Me.TableLayoutPanelAsxTemp.Controls.Add(Me.PictureBoxAXSTemp, 0, 0)
        Me.TableLayoutPanelAsxTemp.Location = New System.Drawing.Point(3, 144)
        Me.TableLayoutPanelAsxTemp.Name = "TableLayoutPanelAsxTemp"
        Me.TableLayoutPanelAsxTemp.RowCount = 2
        Me.TableLayoutPanelAsxTemp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelAsxTemp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelAsxTemp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelAsxTemp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelAsxTemp.Size = New System.Drawing.Size(75, 40)
        Me.TableLayoutPanelAsxTemp.TabIndex = 109
        '
        'ObDataAuxTemp
        '
        Me.ObDataAuxTemp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ObDataAuxTemp.AutoSize = True
        Me.ObDataAuxTemp.BackColor = System.Drawing.Color.LightGray
        Me.ObDataAuxTemp.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObDataAuxTemp.Location = New System.Drawing.Point(9, 21)
        Me.ObDataAuxTemp.Margin = New System.Windows.Forms.Padding(5, 0, 5, 4)
        Me.ObDataAuxTemp.MinimumSize = New System.Drawing.Size(56, 0)
        Me.ObDataAuxTemp.Name = "ObDataAuxTemp"
        Me.ObDataAuxTemp.Size = New System.Drawing.Size(57, 13)
        Me.ObDataAuxTemp.TabIndex = 112
        Me.ObDataAuxTemp.Text = "AxsTempF"
        Me.ObDataAuxTemp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.ObDataAuxTemp, "AXS AUX Tempture Probe")
        '
        'PictureBoxAXSTemp
        '
        Me.PictureBoxAXSTemp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBoxAXSTemp.Image = My.Resources.Resources.axstemp
        Me.PictureBoxAXSTemp.InitialImage = Nothing
        Me.PictureBoxAXSTemp.Location = New System.Drawing.Point(3, 4)
        Me.PictureBoxAXSTemp.Margin = New System.Windows.Forms.Padding(0, 4, 0, 2)
        Me.PictureBoxAXSTemp.Name = "PictureBoxAXSTemp"
        Me.PictureBoxAXSTemp.Size = New System.Drawing.Size(69, 14)
        Me.PictureBoxAXSTemp.TabIndex = 113
        Me.PictureBoxAXSTemp.TabStop = False
        '
        'C1DataWbNet
        '
        Me.C1DataWbNet.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.C1DataWbNet.AutoSize = True
        Me.C1DataWbNet.BackColor = System.Drawing.Color.LightGray
        Me.C1DataWbNet.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1DataWbNet.Location = New System.Drawing.Point(12, 75)
        Me.C1DataWbNet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 2)
        Me.C1DataWbNet.MinimumSize = New System.Drawing.Size(56, 0)
        Me.C1DataWbNet.Name = "C1DataWbNet"
        Me.C1DataWbNet.Size = New System.Drawing.Size(56, 13)
        Me.C1DataWbNet.TabIndex = 111
        Me.C1DataWbNet.Text = "Wb2"
        Me.C1DataWbNet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.C1DataWbNet, "WbJr Net AmpHours")
        '
        'C1DataWbAmp
        '
        Me.C1DataWbAmp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.C1DataWbAmp.AutoSize = True
        Me.C1DataWbAmp.BackColor = System.Drawing.Color.LightGray
        Me.C1DataWbAmp.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1DataWbAmp.Location = New System.Drawing.Point(12, 56)
        Me.C1DataWbAmp.Margin = New System.Windows.Forms.Padding(3, 4, 3, 2)
        Me.C1DataWbAmp.MinimumSize = New System.Drawing.Size(56, 0)
        Me.C1DataWbAmp.Name = "C1DataWbAmp"
        Me.C1DataWbAmp.Size = New System.Drawing.Size(56, 13)
        Me.C1DataWbAmp.TabIndex = 110
        Me.C1DataWbAmp.Text = "Wb1"
        Me.C1DataWbAmp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.C1DataWbAmp, " WbJr Shunt Amps" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   + Amps To Battery" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   - Amps From Battery")
        '
        'C3Data0Wb
        '
        Me.C3Data0Wb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.C3Data0Wb.AutoSize = True
        Me.C3Data0Wb.BackColor = System.Drawing.Color.LightGray
        Me.C3Data0Wb.ForeColor = System.Drawing.Color.DarkBlue
        Me.C3Data0Wb.Location = New System.Drawing.Point(59, 16)
        Me.C3Data0Wb.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C3Data0Wb.MinimumSize = New System.Drawing.Size(56, 0)
        Me.C3Data0Wb.Name = "C3Data0Wb"
        Me.C3Data0Wb.Size = New System.Drawing.Size(56, 13)
        Me.C3Data0Wb.TabIndex = 111
        Me.C3Data0Wb.Text = "Wb3"
        Me.C3Data0Wb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.C3Data0Wb, "WbJr Shunt Amps" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   + Amps To Battery" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   - Amps From Battery")
        Me.C3Data0Wb.Visible = False
        '
        'C2Data0Wb
        '
        Me.C2Data0Wb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2Data0Wb.AutoSize = True
        Me.C2Data0Wb.BackColor = System.Drawing.Color.LightGray
        Me.C2Data0Wb.ForeColor = System.Drawing.Color.DarkBlue
        Me.C2Data0Wb.Location = New System.Drawing.Point(59, 16)
        Me.C2Data0Wb.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C2Data0Wb.MinimumSize = New System.Drawing.Size(56, 0)
        Me.C2Data0Wb.Name = "C2Data0Wb"
        Me.C2Data0Wb.Size = New System.Drawing.Size(56, 13)
        Me.C2Data0Wb.TabIndex = 109
        Me.C2Data0Wb.Text = "Wb2"
        Me.C2Data0Wb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.C2Data0Wb, "WbJr Shunt Amps" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   + Amps To Battery" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   - Amps From Battery")
        Me.C2Data0Wb.Visible = False
        '
        'ErrorPicture_Box1
        '
        Me.ErrorPicture_Box1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ErrorPicture_Box1.Image = My.Resources.Resources.expoint1
        Me.ErrorPicture_Box1.Location = New System.Drawing.Point(2, 7)
        Me.ErrorPicture_Box1.Margin = New System.Windows.Forms.Padding(2)
        Me.ErrorPicture_Box1.Name = "ErrorPicture_Box1"
        Me.ErrorPicture_Box1.Size = New System.Drawing.Size(16, 35)
        Me.ErrorPicture_Box1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ErrorPicture_Box1.TabIndex = 102
        Me.ErrorPicture_Box1.TabStop = False
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.AutoSize = True
        Me.TableLayoutPanel3.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 58.33333!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 41.66667!))
        Me.TableLayoutPanel3.Controls.Add(Me.AUG1Label, 0, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'AUG1Label
        '
        Me.AUG1Label.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.AUG1Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AUG1Label.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AUG1Label.ForeColor = System.Drawing.Color.DarkBlue
        Me.AUG1Label.Location = New System.Drawing.Point(3, 43)
        Me.AUG1Label.MinimumSize = New System.Drawing.Size(36, 13)
        Me.AUG1Label.Name = "AUG1Label"
        Me.AUG1Label.Size = New System.Drawing.Size(36, 13)
        Me.AUG1Label.TabIndex = 101
        Me.AUG1Label.Text = "AUG1"
        Me.AUG1Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AUG1LedRedBox
        '
        Me.AUG1LedRedBox.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.AUG1LedRedBox.Image = My.Resources.Resources.led_red
        Me.AUG1LedRedBox.Location = New System.Drawing.Point(58, 2)
        Me.AUG1LedRedBox.Margin = New System.Windows.Forms.Padding(2)
        Me.AUG1LedRedBox.Name = "AUG1LedRedBox"
        Me.AUG1LedRedBox.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.AUG1LedRedBox.Size = New System.Drawing.Size(12, 11)
        Me.AUG1LedRedBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.AUG1LedRedBox.TabIndex = 101
        Me.AUG1LedRedBox.TabStop = False
        '
        'Classic2GroupBox
        '
        Me.Classic2GroupBox.AutoSize = True
        Me.Classic2GroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Classic2GroupBox.BackColor = System.Drawing.Color.Transparent
        Me.Classic2GroupBox.Controls.Add(Me.ConectLedBox2)
        Me.Classic2GroupBox.Controls.Add(Me.TableLayoutPanelC2)
        Me.Classic2GroupBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Classic2GroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Classic2GroupBox.ForeColor = System.Drawing.Color.Lavender
        Me.Classic2GroupBox.Location = New System.Drawing.Point(3, 149)
        Me.Classic2GroupBox.MaximumSize = New System.Drawing.Size(0, 67)
        Me.Classic2GroupBox.MinimumSize = New System.Drawing.Size(0, 67)
        Me.Classic2GroupBox.Name = "Classic2GroupBox"
        Me.Classic2GroupBox.Size = New System.Drawing.Size(653, 67)
        Me.Classic2GroupBox.TabIndex = 103
        Me.Classic2GroupBox.TabStop = False
        Me.Classic2GroupBox.Text = "Classic Two"
        Me.ToolTipConnect.SetToolTip(Me.Classic2GroupBox, "Classic  Data")
        '
        'ConectLedBox2
        '
        Me.ConectLedBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ConectLedBox2.Image = CType(resources.GetObject("ConectLedBox2.Image"), System.Drawing.Image)
        Me.ConectLedBox2.Location = New System.Drawing.Point(0, 25)
        Me.ConectLedBox2.Name = "ConectLedBox2"
        Me.ConectLedBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.ConectLedBox2.Size = New System.Drawing.Size(15, 15)
        Me.ConectLedBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ConectLedBox2.TabIndex = 105
        Me.ConectLedBox2.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.ConectLedBox2, "Device Update" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Blue  = Update OK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Yello" & _
                "w  = Update Error" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TableLayoutPanelC2
        '
        Me.TableLayoutPanelC2.AutoSize = True
        Me.TableLayoutPanelC2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanelC2.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanelC2.ColumnCount = 12
        Me.TableLayoutPanelC2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelC2.Controls.Add(Me.C2L7, 11, 0)
        Me.TableLayoutPanelC2.Controls.Add(Me.CL2AUG_TableLayoutPanelTableLayoutPanel, 8, 1)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2L5, 7, 0)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2L4, 6, 0)
        Me.TableLayoutPanelC2.Controls.Add(Me.AUXC2Label, 8, 0)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2L3, 5, 0)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2L2, 4, 0)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2L1, 3, 0)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2Data1, 3, 1)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2Data5, 7, 1)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2Data3, 5, 1)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2Data4, 6, 1)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2Data2, 4, 1)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2L6, 10, 0)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2Data6, 10, 1)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2Data7, 11, 1)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2LBatv, 0, 0)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2LChrgStatLab, 2, 0)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2DatBatVolt, 0, 1)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2DataChrState, 2, 1)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2L0, 1, 0)
        Me.TableLayoutPanelC2.Controls.Add(Me.C2Data0Wb, 1, 1)
        Me.TableLayoutPanelC2.Location = New System.Drawing.Point(12, 26)
        Me.TableLayoutPanelC2.Name = "TableLayoutPanelC2"
        Me.TableLayoutPanelC2.RowCount = 2
        Me.TableLayoutPanelC2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelC2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelC2.Size = New System.Drawing.Size(635, 30)
        Me.TableLayoutPanelC2.TabIndex = 4
        '
        'C2L7
        '
        Me.C2L7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2L7.AutoSize = True
        Me.C2L7.BackColor = System.Drawing.Color.DarkGray
        Me.C2L7.ForeColor = System.Drawing.Color.Black
        Me.C2L7.Location = New System.Drawing.Point(593, 0)
        Me.C2L7.Name = "C2L7"
        Me.C2L7.Size = New System.Drawing.Size(39, 13)
        Me.C2L7.TabIndex = 104
        Me.C2L7.Text = "Label7"
        Me.C2L7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CL2AUG_TableLayoutPanelTableLayoutPanel
        '
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.BackColor = System.Drawing.Color.Transparent
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.ColumnCount = 2
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.Controls.Add(Me.AUX2LedRedC2Box, 1, 0)
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.Controls.Add(Me.AUX1LedRedC2Box, 0, 0)
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.Location = New System.Drawing.Point(473, 15)
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.Name = "CL2AUG_TableLayoutPanelTableLayoutPanel"
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.RowCount = 1
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.Size = New System.Drawing.Size(64, 14)
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.TabIndex = 106
        '
        'AUX2LedRedC2Box
        '
        Me.AUX2LedRedC2Box.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AUX2LedRedC2Box.Image = My.Resources.Resources.led_red
        Me.AUX2LedRedC2Box.Location = New System.Drawing.Point(47, 2)
        Me.AUX2LedRedC2Box.Margin = New System.Windows.Forms.Padding(2)
        Me.AUX2LedRedC2Box.Name = "AUX2LedRedC2Box"
        Me.AUX2LedRedC2Box.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.AUX2LedRedC2Box.Size = New System.Drawing.Size(12, 11)
        Me.AUX2LedRedC2Box.TabIndex = 101
        Me.AUX2LedRedC2Box.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.AUX2LedRedC2Box, "Red = Not Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = Active")
        '
        'AUX1LedRedC2Box
        '
        Me.AUX1LedRedC2Box.Image = My.Resources.Resources.led_red
        Me.AUX1LedRedC2Box.Location = New System.Drawing.Point(5, 2)
        Me.AUX1LedRedC2Box.Margin = New System.Windows.Forms.Padding(2)
        Me.AUX1LedRedC2Box.Name = "AUX1LedRedC2Box"
        Me.AUX1LedRedC2Box.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.AUX1LedRedC2Box.Size = New System.Drawing.Size(12, 11)
        Me.AUX1LedRedC2Box.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.AUX1LedRedC2Box.TabIndex = 101
        Me.AUX1LedRedC2Box.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.AUX1LedRedC2Box, "Red = Not Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = Active")
        '
        'C2L5
        '
        Me.C2L5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2L5.AutoSize = True
        Me.C2L5.BackColor = System.Drawing.Color.DarkGray
        Me.C2L5.ForeColor = System.Drawing.Color.Black
        Me.C2L5.Location = New System.Drawing.Point(420, 0)
        Me.C2L5.Name = "C2L5"
        Me.C2L5.Size = New System.Drawing.Size(50, 13)
        Me.C2L5.TabIndex = 8
        Me.C2L5.Text = "Label5"
        Me.C2L5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2L4
        '
        Me.C2L4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2L4.AutoSize = True
        Me.C2L4.BackColor = System.Drawing.Color.DarkGray
        Me.C2L4.ForeColor = System.Drawing.Color.Black
        Me.C2L4.Location = New System.Drawing.Point(364, 0)
        Me.C2L4.Name = "C2L4"
        Me.C2L4.Size = New System.Drawing.Size(50, 13)
        Me.C2L4.TabIndex = 7
        Me.C2L4.Text = "Label4"
        Me.C2L4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AUXC2Label
        '
        Me.AUXC2Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AUXC2Label.BackColor = System.Drawing.Color.DarkGray
        Me.AUXC2Label.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AUXC2Label.ForeColor = System.Drawing.Color.Black
        Me.AUXC2Label.Location = New System.Drawing.Point(476, 0)
        Me.AUXC2Label.MinimumSize = New System.Drawing.Size(36, 13)
        Me.AUXC2Label.Name = "AUXC2Label"
        Me.AUXC2Label.Size = New System.Drawing.Size(58, 13)
        Me.AUXC2Label.TabIndex = 101
        Me.AUXC2Label.Text = "1.AUX.2"
        Me.AUXC2Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2L3
        '
        Me.C2L3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2L3.AutoSize = True
        Me.C2L3.BackColor = System.Drawing.Color.DarkGray
        Me.C2L3.ForeColor = System.Drawing.Color.Black
        Me.C2L3.Location = New System.Drawing.Point(308, 0)
        Me.C2L3.Name = "C2L3"
        Me.C2L3.Size = New System.Drawing.Size(50, 13)
        Me.C2L3.TabIndex = 6
        Me.C2L3.Text = "Label3"
        Me.C2L3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2L2
        '
        Me.C2L2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2L2.AutoSize = True
        Me.C2L2.BackColor = System.Drawing.Color.DarkGray
        Me.C2L2.ForeColor = System.Drawing.Color.Black
        Me.C2L2.Location = New System.Drawing.Point(252, 0)
        Me.C2L2.Name = "C2L2"
        Me.C2L2.Size = New System.Drawing.Size(50, 13)
        Me.C2L2.TabIndex = 5
        Me.C2L2.Text = "Label2"
        Me.C2L2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2L1
        '
        Me.C2L1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2L1.AutoSize = True
        Me.C2L1.BackColor = System.Drawing.Color.DarkGray
        Me.C2L1.ForeColor = System.Drawing.Color.Black
        Me.C2L1.Location = New System.Drawing.Point(196, 0)
        Me.C2L1.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C2L1.Name = "C2L1"
        Me.C2L1.Size = New System.Drawing.Size(50, 13)
        Me.C2L1.TabIndex = 4
        Me.C2L1.Text = "Label1"
        Me.C2L1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2Data1
        '
        Me.C2Data1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2Data1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C2Data1.ForeColor = System.Drawing.Color.DarkBlue
        Me.C2Data1.Location = New System.Drawing.Point(196, 16)
        Me.C2Data1.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C2Data1.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C2Data1.Name = "C2Data1"
        Me.C2Data1.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C2Data1.Size = New System.Drawing.Size(50, 13)
        Me.C2Data1.TabIndex = 20
        Me.C2Data1.Text = "Dat1"
        Me.C2Data1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2Data5
        '
        Me.C2Data5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2Data5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C2Data5.ForeColor = System.Drawing.Color.DarkBlue
        Me.C2Data5.Location = New System.Drawing.Point(420, 16)
        Me.C2Data5.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C2Data5.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C2Data5.Name = "C2Data5"
        Me.C2Data5.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C2Data5.Size = New System.Drawing.Size(50, 13)
        Me.C2Data5.TabIndex = 16
        Me.C2Data5.Text = "Dat5"
        Me.C2Data5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2Data3
        '
        Me.C2Data3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2Data3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C2Data3.ForeColor = System.Drawing.Color.DarkBlue
        Me.C2Data3.Location = New System.Drawing.Point(308, 16)
        Me.C2Data3.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C2Data3.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C2Data3.Name = "C2Data3"
        Me.C2Data3.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C2Data3.Size = New System.Drawing.Size(50, 13)
        Me.C2Data3.TabIndex = 15
        Me.C2Data3.Text = "Dat3"
        Me.C2Data3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2Data4
        '
        Me.C2Data4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2Data4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C2Data4.ForeColor = System.Drawing.Color.DarkBlue
        Me.C2Data4.Location = New System.Drawing.Point(364, 16)
        Me.C2Data4.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C2Data4.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C2Data4.Name = "C2Data4"
        Me.C2Data4.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C2Data4.Size = New System.Drawing.Size(50, 13)
        Me.C2Data4.TabIndex = 14
        Me.C2Data4.Text = "Dat4"
        Me.C2Data4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2Data2
        '
        Me.C2Data2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2Data2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C2Data2.ForeColor = System.Drawing.Color.DarkBlue
        Me.C2Data2.Location = New System.Drawing.Point(252, 16)
        Me.C2Data2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C2Data2.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C2Data2.Name = "C2Data2"
        Me.C2Data2.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C2Data2.Size = New System.Drawing.Size(50, 13)
        Me.C2Data2.TabIndex = 19
        Me.C2Data2.Text = "Dat2"
        Me.C2Data2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2L6
        '
        Me.C2L6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2L6.AutoSize = True
        Me.C2L6.BackColor = System.Drawing.Color.DarkGray
        Me.C2L6.ForeColor = System.Drawing.Color.Black
        Me.C2L6.Location = New System.Drawing.Point(540, 0)
        Me.C2L6.Name = "C2L6"
        Me.C2L6.Size = New System.Drawing.Size(47, 13)
        Me.C2L6.TabIndex = 9
        Me.C2L6.Text = "Label6"
        Me.C2L6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2Data6
        '
        Me.C2Data6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2Data6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C2Data6.ForeColor = System.Drawing.Color.DarkBlue
        Me.C2Data6.Location = New System.Drawing.Point(540, 16)
        Me.C2Data6.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C2Data6.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C2Data6.Name = "C2Data6"
        Me.C2Data6.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C2Data6.Size = New System.Drawing.Size(47, 13)
        Me.C2Data6.TabIndex = 18
        Me.C2Data6.Text = "Dat6"
        Me.C2Data6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2Data7
        '
        Me.C2Data7.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C2Data7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2Data7.AutoSize = True
        Me.C2Data7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C2Data7.ForeColor = System.Drawing.Color.DarkBlue
        Me.C2Data7.Location = New System.Drawing.Point(593, 16)
        Me.C2Data7.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C2Data7.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C2Data7.Name = "C2Data7"
        Me.C2Data7.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C2Data7.Size = New System.Drawing.Size(39, 13)
        Me.C2Data7.TabIndex = 107
        Me.C2Data7.Text = "Dat7"
        Me.C2Data7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2LBatv
        '
        Me.C2LBatv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2LBatv.AutoSize = True
        Me.C2LBatv.BackColor = System.Drawing.Color.DarkGray
        Me.C2LBatv.ForeColor = System.Drawing.Color.Black
        Me.C2LBatv.Location = New System.Drawing.Point(3, 0)
        Me.C2LBatv.Name = "C2LBatv"
        Me.C2LBatv.Size = New System.Drawing.Size(50, 13)
        Me.C2LBatv.TabIndex = 108
        Me.C2LBatv.Text = "Bat V"
        Me.C2LBatv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2LChrgStatLab
        '
        Me.C2LChrgStatLab.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2LChrgStatLab.AutoSize = True
        Me.C2LChrgStatLab.BackColor = System.Drawing.Color.DarkGray
        Me.C2LChrgStatLab.ForeColor = System.Drawing.Color.Black
        Me.C2LChrgStatLab.Location = New System.Drawing.Point(121, 0)
        Me.C2LChrgStatLab.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C2LChrgStatLab.Name = "C2LChrgStatLab"
        Me.C2LChrgStatLab.Size = New System.Drawing.Size(69, 13)
        Me.C2LChrgStatLab.TabIndex = 110
        Me.C2LChrgStatLab.Text = "Charge State"
        Me.C2LChrgStatLab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2DatBatVolt
        '
        Me.C2DatBatVolt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2DatBatVolt.AutoSize = True
        Me.C2DatBatVolt.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C2DatBatVolt.ForeColor = System.Drawing.Color.DarkBlue
        Me.C2DatBatVolt.Location = New System.Drawing.Point(3, 16)
        Me.C2DatBatVolt.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C2DatBatVolt.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C2DatBatVolt.Name = "C2DatBatVolt"
        Me.C2DatBatVolt.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C2DatBatVolt.Size = New System.Drawing.Size(50, 13)
        Me.C2DatBatVolt.TabIndex = 109
        Me.C2DatBatVolt.Text = "BatV"
        Me.C2DatBatVolt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2DataChrState
        '
        Me.C2DataChrState.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2DataChrState.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C2DataChrState.ForeColor = System.Drawing.Color.DarkBlue
        Me.C2DataChrState.Location = New System.Drawing.Point(121, 16)
        Me.C2DataChrState.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C2DataChrState.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C2DataChrState.Name = "C2DataChrState"
        Me.C2DataChrState.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C2DataChrState.Size = New System.Drawing.Size(69, 13)
        Me.C2DataChrState.TabIndex = 104
        Me.C2DataChrState.Text = "ChrState"
        Me.C2DataChrState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2L0
        '
        Me.C2L0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C2L0.AutoSize = True
        Me.C2L0.BackColor = System.Drawing.Color.DarkGray
        Me.C2L0.ForeColor = System.Drawing.Color.Black
        Me.C2L0.Location = New System.Drawing.Point(59, 0)
        Me.C2L0.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C2L0.Name = "C2L0"
        Me.C2L0.Size = New System.Drawing.Size(56, 13)
        Me.C2L0.TabIndex = 111
        Me.C2L0.Text = "Wb Amps"
        Me.C2L0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.575685!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 96.42432!))
        Me.TableLayoutPanel4.Controls.Add(Me.ExceptionMessageTextLabel, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.ErrorPicture_Box1, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel4.ForeColor = System.Drawing.Color.Black
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(4, 309)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(839, 44)
        Me.TableLayoutPanel4.TabIndex = 104
        '
        'Classic3GroupBox
        '
        Me.Classic3GroupBox.AutoSize = True
        Me.Classic3GroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Classic3GroupBox.BackColor = System.Drawing.Color.Transparent
        Me.Classic3GroupBox.Controls.Add(Me.ConectLedBox3)
        Me.Classic3GroupBox.Controls.Add(Me.TableLayoutPanelC3)
        Me.Classic3GroupBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Classic3GroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Classic3GroupBox.ForeColor = System.Drawing.Color.Lavender
        Me.Classic3GroupBox.Location = New System.Drawing.Point(3, 222)
        Me.Classic3GroupBox.MaximumSize = New System.Drawing.Size(0, 67)
        Me.Classic3GroupBox.MinimumSize = New System.Drawing.Size(0, 67)
        Me.Classic3GroupBox.Name = "Classic3GroupBox"
        Me.Classic3GroupBox.Size = New System.Drawing.Size(657, 67)
        Me.Classic3GroupBox.TabIndex = 105
        Me.Classic3GroupBox.TabStop = False
        Me.Classic3GroupBox.Text = "Classic Three"
        Me.ToolTipConnect.SetToolTip(Me.Classic3GroupBox, "Classic  Data")
        '
        'ConectLedBox3
        '
        Me.ConectLedBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ConectLedBox3.Image = CType(resources.GetObject("ConectLedBox3.Image"), System.Drawing.Image)
        Me.ConectLedBox3.Location = New System.Drawing.Point(0, 25)
        Me.ConectLedBox3.Name = "ConectLedBox3"
        Me.ConectLedBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.ConectLedBox3.Size = New System.Drawing.Size(15, 15)
        Me.ConectLedBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ConectLedBox3.TabIndex = 105
        Me.ConectLedBox3.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.ConectLedBox3, "Device Update" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Blue  = Update OK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Yello" & _
                "w  = Update Error" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TableLayoutPanelC3
        '
        Me.TableLayoutPanelC3.AutoSize = True
        Me.TableLayoutPanelC3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanelC3.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanelC3.ColumnCount = 12
        Me.TableLayoutPanelC3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelC3.Controls.Add(Me.C3L7, 11, 0)
        Me.TableLayoutPanelC3.Controls.Add(Me.CL3AUG_TableLayoutPanelTableLayoutPanel, 8, 1)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3L5, 7, 0)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3L4, 6, 0)
        Me.TableLayoutPanelC3.Controls.Add(Me.AUXC3Label, 8, 0)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3L3, 5, 0)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3L2, 4, 0)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3L1, 3, 0)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3Data1, 3, 1)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3Data5, 7, 1)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3Data3, 5, 1)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3Data4, 6, 1)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3Data2, 4, 1)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3L6, 10, 0)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3Data6, 10, 1)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3Data7, 11, 1)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3LBatv, 0, 0)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3LChrgStatLab, 2, 0)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3DatBatVolt, 0, 1)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3DataChrState, 2, 1)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3L0, 1, 0)
        Me.TableLayoutPanelC3.Controls.Add(Me.C3Data0Wb, 1, 1)
        Me.TableLayoutPanelC3.Location = New System.Drawing.Point(12, 26)
        Me.TableLayoutPanelC3.Name = "TableLayoutPanelC3"
        Me.TableLayoutPanelC3.RowCount = 2
        Me.TableLayoutPanelC3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelC3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelC3.Size = New System.Drawing.Size(639, 30)
        Me.TableLayoutPanelC3.TabIndex = 4
        '
        'C3L7
        '
        Me.C3L7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3L7.AutoSize = True
        Me.C3L7.BackColor = System.Drawing.Color.DarkGray
        Me.C3L7.ForeColor = System.Drawing.Color.Black
        Me.C3L7.Location = New System.Drawing.Point(593, 0)
        Me.C3L7.Name = "C3L7"
        Me.C3L7.Size = New System.Drawing.Size(43, 13)
        Me.C3L7.TabIndex = 104
        Me.C3L7.Text = "Label7"
        Me.C3L7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CL3AUG_TableLayoutPanelTableLayoutPanel
        '
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.BackColor = System.Drawing.Color.Transparent
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.ColumnCount = 2
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.Controls.Add(Me.AUX2LedRedC3Box, 1, 0)
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.Controls.Add(Me.AUX1LedRedC3Box, 0, 0)
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.Location = New System.Drawing.Point(473, 15)
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.Name = "CL3AUG_TableLayoutPanelTableLayoutPanel"
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.RowCount = 1
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.Size = New System.Drawing.Size(64, 14)
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.TabIndex = 106
        '
        'AUX2LedRedC3Box
        '
        Me.AUX2LedRedC3Box.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AUX2LedRedC3Box.Image = My.Resources.Resources.led_red
        Me.AUX2LedRedC3Box.Location = New System.Drawing.Point(47, 2)
        Me.AUX2LedRedC3Box.Margin = New System.Windows.Forms.Padding(2)
        Me.AUX2LedRedC3Box.Name = "AUX2LedRedC3Box"
        Me.AUX2LedRedC3Box.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.AUX2LedRedC3Box.Size = New System.Drawing.Size(12, 11)
        Me.AUX2LedRedC3Box.TabIndex = 101
        Me.AUX2LedRedC3Box.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.AUX2LedRedC3Box, "Red = Not Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = Active")
        '
        'AUX1LedRedC3Box
        '
        Me.AUX1LedRedC3Box.Image = My.Resources.Resources.led_red
        Me.AUX1LedRedC3Box.Location = New System.Drawing.Point(5, 2)
        Me.AUX1LedRedC3Box.Margin = New System.Windows.Forms.Padding(2)
        Me.AUX1LedRedC3Box.Name = "AUX1LedRedC3Box"
        Me.AUX1LedRedC3Box.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.AUX1LedRedC3Box.Size = New System.Drawing.Size(12, 11)
        Me.AUX1LedRedC3Box.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.AUX1LedRedC3Box.TabIndex = 101
        Me.AUX1LedRedC3Box.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.AUX1LedRedC3Box, "Red = Not Active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = Active")
        '
        'C3L5
        '
        Me.C3L5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3L5.AutoSize = True
        Me.C3L5.BackColor = System.Drawing.Color.DarkGray
        Me.C3L5.ForeColor = System.Drawing.Color.Black
        Me.C3L5.Location = New System.Drawing.Point(420, 0)
        Me.C3L5.Name = "C3L5"
        Me.C3L5.Size = New System.Drawing.Size(50, 13)
        Me.C3L5.TabIndex = 8
        Me.C3L5.Text = "Label5"
        Me.C3L5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3L4
        '
        Me.C3L4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3L4.AutoSize = True
        Me.C3L4.BackColor = System.Drawing.Color.DarkGray
        Me.C3L4.ForeColor = System.Drawing.Color.Black
        Me.C3L4.Location = New System.Drawing.Point(364, 0)
        Me.C3L4.Name = "C3L4"
        Me.C3L4.Size = New System.Drawing.Size(50, 13)
        Me.C3L4.TabIndex = 7
        Me.C3L4.Text = "Label4"
        Me.C3L4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AUXC3Label
        '
        Me.AUXC3Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AUXC3Label.BackColor = System.Drawing.Color.DarkGray
        Me.AUXC3Label.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AUXC3Label.ForeColor = System.Drawing.Color.Black
        Me.AUXC3Label.Location = New System.Drawing.Point(476, 0)
        Me.AUXC3Label.MinimumSize = New System.Drawing.Size(36, 13)
        Me.AUXC3Label.Name = "AUXC3Label"
        Me.AUXC3Label.Size = New System.Drawing.Size(58, 13)
        Me.AUXC3Label.TabIndex = 101
        Me.AUXC3Label.Text = "1.AUX.2"
        Me.AUXC3Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3L3
        '
        Me.C3L3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3L3.AutoSize = True
        Me.C3L3.BackColor = System.Drawing.Color.DarkGray
        Me.C3L3.ForeColor = System.Drawing.Color.Black
        Me.C3L3.Location = New System.Drawing.Point(308, 0)
        Me.C3L3.Name = "C3L3"
        Me.C3L3.Size = New System.Drawing.Size(50, 13)
        Me.C3L3.TabIndex = 6
        Me.C3L3.Text = "Label3"
        Me.C3L3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3L2
        '
        Me.C3L2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3L2.AutoSize = True
        Me.C3L2.BackColor = System.Drawing.Color.DarkGray
        Me.C3L2.ForeColor = System.Drawing.Color.Black
        Me.C3L2.Location = New System.Drawing.Point(252, 0)
        Me.C3L2.Name = "C3L2"
        Me.C3L2.Size = New System.Drawing.Size(50, 13)
        Me.C3L2.TabIndex = 5
        Me.C3L2.Text = "Label2"
        Me.C3L2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3L1
        '
        Me.C3L1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3L1.AutoSize = True
        Me.C3L1.BackColor = System.Drawing.Color.DarkGray
        Me.C3L1.ForeColor = System.Drawing.Color.Black
        Me.C3L1.Location = New System.Drawing.Point(196, 0)
        Me.C3L1.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C3L1.Name = "C3L1"
        Me.C3L1.Size = New System.Drawing.Size(50, 13)
        Me.C3L1.TabIndex = 4
        Me.C3L1.Text = "Label1"
        Me.C3L1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3Data1
        '
        Me.C3Data1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3Data1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C3Data1.ForeColor = System.Drawing.Color.DarkBlue
        Me.C3Data1.Location = New System.Drawing.Point(196, 16)
        Me.C3Data1.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C3Data1.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C3Data1.Name = "C3Data1"
        Me.C3Data1.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C3Data1.Size = New System.Drawing.Size(50, 13)
        Me.C3Data1.TabIndex = 20
        Me.C3Data1.Text = "Dat1"
        Me.C3Data1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3Data5
        '
        Me.C3Data5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3Data5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C3Data5.ForeColor = System.Drawing.Color.DarkBlue
        Me.C3Data5.Location = New System.Drawing.Point(420, 16)
        Me.C3Data5.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C3Data5.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C3Data5.Name = "C3Data5"
        Me.C3Data5.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C3Data5.Size = New System.Drawing.Size(50, 13)
        Me.C3Data5.TabIndex = 16
        Me.C3Data5.Text = "Dat5"
        Me.C3Data5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3Data3
        '
        Me.C3Data3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3Data3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C3Data3.ForeColor = System.Drawing.Color.DarkBlue
        Me.C3Data3.Location = New System.Drawing.Point(308, 16)
        Me.C3Data3.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C3Data3.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C3Data3.Name = "C3Data3"
        Me.C3Data3.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C3Data3.Size = New System.Drawing.Size(50, 13)
        Me.C3Data3.TabIndex = 15
        Me.C3Data3.Text = "Dat3"
        Me.C3Data3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3Data4
        '
        Me.C3Data4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3Data4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C3Data4.ForeColor = System.Drawing.Color.DarkBlue
        Me.C3Data4.Location = New System.Drawing.Point(364, 16)
        Me.C3Data4.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C3Data4.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C3Data4.Name = "C3Data4"
        Me.C3Data4.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C3Data4.Size = New System.Drawing.Size(50, 13)
        Me.C3Data4.TabIndex = 14
        Me.C3Data4.Text = "Dat4"
        Me.C3Data4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3Data2
        '
        Me.C3Data2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3Data2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C3Data2.ForeColor = System.Drawing.Color.DarkBlue
        Me.C3Data2.Location = New System.Drawing.Point(252, 16)
        Me.C3Data2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C3Data2.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C3Data2.Name = "C3Data2"
        Me.C3Data2.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C3Data2.Size = New System.Drawing.Size(50, 13)
        Me.C3Data2.TabIndex = 19
        Me.C3Data2.Text = "Dat2"
        Me.C3Data2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3L6
        '
        Me.C3L6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3L6.AutoSize = True
        Me.C3L6.BackColor = System.Drawing.Color.DarkGray
        Me.C3L6.ForeColor = System.Drawing.Color.Black
        Me.C3L6.Location = New System.Drawing.Point(540, 0)
        Me.C3L6.Name = "C3L6"
        Me.C3L6.Size = New System.Drawing.Size(47, 13)
        Me.C3L6.TabIndex = 9
        Me.C3L6.Text = "Label6"
        Me.C3L6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3Data6
        '
        Me.C3Data6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3Data6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C3Data6.ForeColor = System.Drawing.Color.DarkBlue
        Me.C3Data6.Location = New System.Drawing.Point(540, 16)
        Me.C3Data6.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C3Data6.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C3Data6.Name = "C3Data6"
        Me.C3Data6.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C3Data6.Size = New System.Drawing.Size(47, 13)
        Me.C3Data6.TabIndex = 18
        Me.C3Data6.Text = "Dat6"
        Me.C3Data6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3Data7
        '
        Me.C3Data7.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C3Data7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3Data7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C3Data7.ForeColor = System.Drawing.Color.DarkBlue
        Me.C3Data7.Location = New System.Drawing.Point(593, 16)
        Me.C3Data7.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C3Data7.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C3Data7.Name = "C3Data7"
        Me.C3Data7.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C3Data7.Size = New System.Drawing.Size(43, 13)
        Me.C3Data7.TabIndex = 107
        Me.C3Data7.Text = "Dat7"
        Me.C3Data7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3LBatv
        '
        Me.C3LBatv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3LBatv.AutoSize = True
        Me.C3LBatv.BackColor = System.Drawing.Color.DarkGray
        Me.C3LBatv.ForeColor = System.Drawing.Color.Black
        Me.C3LBatv.Location = New System.Drawing.Point(3, 0)
        Me.C3LBatv.Name = "C3LBatv"
        Me.C3LBatv.Size = New System.Drawing.Size(50, 13)
        Me.C3LBatv.TabIndex = 108
        Me.C3LBatv.Text = "Bat V"
        Me.C3LBatv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3LChrgStatLab
        '
        Me.C3LChrgStatLab.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3LChrgStatLab.AutoSize = True
        Me.C3LChrgStatLab.BackColor = System.Drawing.Color.DarkGray
        Me.C3LChrgStatLab.ForeColor = System.Drawing.Color.Black
        Me.C3LChrgStatLab.Location = New System.Drawing.Point(121, 0)
        Me.C3LChrgStatLab.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C3LChrgStatLab.Name = "C3LChrgStatLab"
        Me.C3LChrgStatLab.Size = New System.Drawing.Size(69, 13)
        Me.C3LChrgStatLab.TabIndex = 110
        Me.C3LChrgStatLab.Text = "Charge State"
        Me.C3LChrgStatLab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3DatBatVolt
        '
        Me.C3DatBatVolt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3DatBatVolt.AutoSize = True
        Me.C3DatBatVolt.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C3DatBatVolt.ForeColor = System.Drawing.Color.DarkBlue
        Me.C3DatBatVolt.Location = New System.Drawing.Point(3, 16)
        Me.C3DatBatVolt.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C3DatBatVolt.MinimumSize = New System.Drawing.Size(50, 0)
        Me.C3DatBatVolt.Name = "C3DatBatVolt"
        Me.C3DatBatVolt.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C3DatBatVolt.Size = New System.Drawing.Size(50, 13)
        Me.C3DatBatVolt.TabIndex = 109
        Me.C3DatBatVolt.Text = "BatV"
        Me.C3DatBatVolt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3DataChrState
        '
        Me.C3DataChrState.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3DataChrState.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C3DataChrState.ForeColor = System.Drawing.Color.DarkBlue
        Me.C3DataChrState.Location = New System.Drawing.Point(121, 16)
        Me.C3DataChrState.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.C3DataChrState.MinimumSize = New System.Drawing.Size(38, 0)
        Me.C3DataChrState.Name = "C3DataChrState"
        Me.C3DataChrState.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.C3DataChrState.Size = New System.Drawing.Size(69, 13)
        Me.C3DataChrState.TabIndex = 104
        Me.C3DataChrState.Text = "ChrState"
        Me.C3DataChrState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C3L0
        '
        Me.C3L0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C3L0.AutoSize = True
        Me.C3L0.BackColor = System.Drawing.Color.DarkGray
        Me.C3L0.ForeColor = System.Drawing.Color.Black
        Me.C3L0.Location = New System.Drawing.Point(59, 0)
        Me.C3L0.MaximumSize = New System.Drawing.Size(0, 44)
        Me.C3L0.Name = "C3L0"
        Me.C3L0.Size = New System.Drawing.Size(56, 13)
        Me.C3L0.TabIndex = 112
        Me.C3L0.Text = "Wb Amps"
        Me.C3L0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolTipConnect
        '
        Me.ToolTipConnect.AutomaticDelay = 0
        Me.ToolTipConnect.AutoPopDelay = 5000
        Me.ToolTipConnect.InitialDelay = 450
        Me.ToolTipConnect.IsBalloon = True
        Me.ToolTipConnect.ReshowDelay = 1
        Me.ToolTipConnect.ShowAlways = True
        '
        'OutbackGroupBox1
        '
        Me.OutbackGroupBox1.AutoSize = True
        Me.OutbackGroupBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.OutbackGroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.OutbackGroupBox1.Controls.Add(Me.ConectLedBoxOb)
        Me.OutbackGroupBox1.Controls.Add(Me.TableLayoutPanelOb)
        Me.OutbackGroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OutbackGroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutbackGroupBox1.ForeColor = System.Drawing.Color.Lavender
        Me.OutbackGroupBox1.Location = New System.Drawing.Point(3, 76)
        Me.OutbackGroupBox1.MaximumSize = New System.Drawing.Size(0, 67)
        Me.OutbackGroupBox1.MinimumSize = New System.Drawing.Size(0, 67)
        Me.OutbackGroupBox1.Name = "OutbackGroupBox1"
        Me.OutbackGroupBox1.Size = New System.Drawing.Size(663, 67)
        Me.OutbackGroupBox1.TabIndex = 106
        Me.OutbackGroupBox1.TabStop = False
        Me.OutbackGroupBox1.Text = "Outback"
        Me.ToolTipConnect.SetToolTip(Me.OutbackGroupBox1, "Outback Data")
        '
        'ConectLedBoxOb
        '
        Me.ConectLedBoxOb.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ConectLedBoxOb.Image = CType(resources.GetObject("ConectLedBoxOb.Image"), System.Drawing.Image)
        Me.ConectLedBoxOb.Location = New System.Drawing.Point(0, 25)
        Me.ConectLedBoxOb.Name = "ConectLedBoxOb"
        Me.ConectLedBoxOb.Padding = New System.Windows.Forms.Padding(2)
        Me.ConectLedBoxOb.Size = New System.Drawing.Size(15, 15)
        Me.ConectLedBoxOb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ConectLedBoxOb.TabIndex = 105
        Me.ConectLedBoxOb.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.ConectLedBoxOb, "Device Update" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Blue  = Update OK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Yello" & _
                "w  = Update Error" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TableLayoutPanelOb
        '
        Me.TableLayoutPanelOb.AutoSize = True
        Me.TableLayoutPanelOb.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanelOb.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanelOb.ColumnCount = 15
        Me.TableLayoutPanelOb.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelOb.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelOb.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelOb.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelOb.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelOb.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelOb.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelOb.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelOb.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelOb.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelOb.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelOb.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelOb.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelOb.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelOb.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelOb.Controls.Add(Me.ObBatVLabel, 6, 0)
        Me.TableLayoutPanelOb.Controls.Add(Me.AutoAcOnPictureBox, 3, 0)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObLabel7, 13, 0)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObLabel5, 9, 0)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObLabel4, 8, 0)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObLabel3, 7, 0)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObData5, 9, 1)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObData3, 7, 1)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObData4, 8, 1)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObLabel6, 12, 0)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObData6, 12, 1)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObData7, 13, 1)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObStateLabel, 0, 0)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObDataState, 0, 1)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObVACINLabel, 4, 0)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObDataVACIN, 4, 1)
        Me.TableLayoutPanelOb.Controls.Add(Me.AutoAcStatePictureBox, 3, 1)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObLabel1, 5, 0)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObLabel2, 2, 0)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObData1, 5, 1)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObData2, 2, 1)
        Me.TableLayoutPanelOb.Controls.Add(Me.AutoChargeOnCheckPictureBox, 1, 0)
        Me.TableLayoutPanelOb.Controls.Add(Me.AutoChargeOnOffPictureBox, 1, 1)
        Me.TableLayoutPanelOb.Controls.Add(Me.ObBatVData, 6, 1)
        Me.TableLayoutPanelOb.Location = New System.Drawing.Point(12, 26)
        Me.TableLayoutPanelOb.Name = "TableLayoutPanelOb"
        Me.TableLayoutPanelOb.RowCount = 2
        Me.TableLayoutPanelOb.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelOb.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelOb.Size = New System.Drawing.Size(645, 30)
        Me.TableLayoutPanelOb.TabIndex = 4
        '
        'ObBatVLabel
        '
        Me.ObBatVLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObBatVLabel.AutoSize = True
        Me.ObBatVLabel.BackColor = System.Drawing.Color.DarkGray
        Me.ObBatVLabel.ForeColor = System.Drawing.Color.Black
        Me.ObBatVLabel.Location = New System.Drawing.Point(272, 0)
        Me.ObBatVLabel.Name = "ObBatVLabel"
        Me.ObBatVLabel.Size = New System.Drawing.Size(44, 13)
        Me.ObBatVLabel.TabIndex = 115
        Me.ObBatVLabel.Text = "Bat V"
        Me.ObBatVLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AutoAcOnPictureBox
        '
        Me.AutoAcOnPictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AutoAcOnPictureBox.Image = My.Resources.Resources.led_none
        Me.AutoAcOnPictureBox.Location = New System.Drawing.Point(145, 1)
        Me.AutoAcOnPictureBox.Margin = New System.Windows.Forms.Padding(1)
        Me.AutoAcOnPictureBox.Name = "AutoAcOnPictureBox"
        Me.AutoAcOnPictureBox.Size = New System.Drawing.Size(11, 11)
        Me.AutoAcOnPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.AutoAcOnPictureBox.TabIndex = 112
        Me.AutoAcOnPictureBox.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.AutoAcOnPictureBox, "Auto Use AC Mode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Red = Auto Mode Off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = Auto Mode On")
        '
        'ObLabel7
        '
        Me.ObLabel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObLabel7.AutoSize = True
        Me.ObLabel7.BackColor = System.Drawing.Color.DarkGray
        Me.ObLabel7.ForeColor = System.Drawing.Color.Black
        Me.ObLabel7.Location = New System.Drawing.Point(570, 0)
        Me.ObLabel7.Name = "ObLabel7"
        Me.ObLabel7.Size = New System.Drawing.Size(52, 13)
        Me.ObLabel7.TabIndex = 104
        Me.ObLabel7.Text = "AuxTemp"
        Me.ObLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ObLabel5
        '
        Me.ObLabel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObLabel5.AutoSize = True
        Me.ObLabel5.BackColor = System.Drawing.Color.DarkGray
        Me.ObLabel5.ForeColor = System.Drawing.Color.Black
        Me.ObLabel5.Location = New System.Drawing.Point(446, 0)
        Me.ObLabel5.Name = "ObLabel5"
        Me.ObLabel5.Size = New System.Drawing.Size(50, 13)
        Me.ObLabel5.TabIndex = 8
        Me.ObLabel5.Text = "Error"
        Me.ObLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.ObLabel5, "0   None" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1   Low AC output voltage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2   Stacking e" & _
                "rror" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4   Over temperature error" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "8   Low battery vol" & _
                "tage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "16  Phase loss" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "32  High batt" & _
                "ery voltage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "64  AC output shorted" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "128 AC backfeed")
        '
        'ObLabel4
        '
        Me.ObLabel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObLabel4.AutoSize = True
        Me.ObLabel4.BackColor = System.Drawing.Color.DarkGray
        Me.ObLabel4.ForeColor = System.Drawing.Color.Black
        Me.ObLabel4.Location = New System.Drawing.Point(390, 0)
        Me.ObLabel4.Name = "ObLabel4"
        Me.ObLabel4.Size = New System.Drawing.Size(50, 13)
        Me.ObLabel4.TabIndex = 7
        Me.ObLabel4.Text = "Warning"
        Me.ObLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ObLabel3
        '
        Me.ObLabel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObLabel3.AutoSize = True
        Me.ObLabel3.BackColor = System.Drawing.Color.DarkGray
        Me.ObLabel3.ForeColor = System.Drawing.Color.Black
        Me.ObLabel3.Location = New System.Drawing.Point(322, 0)
        Me.ObLabel3.MinimumSize = New System.Drawing.Size(62, 0)
        Me.ObLabel3.Name = "ObLabel3"
        Me.ObLabel3.Size = New System.Drawing.Size(62, 13)
        Me.ObLabel3.TabIndex = 6
        Me.ObLabel3.Text = "Charg A AC"
        Me.ObLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ObData5
        '
        Me.ObData5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObData5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ObData5.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObData5.Location = New System.Drawing.Point(446, 16)
        Me.ObData5.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ObData5.MinimumSize = New System.Drawing.Size(50, 0)
        Me.ObData5.Name = "ObData5"
        Me.ObData5.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ObData5.Size = New System.Drawing.Size(50, 13)
        Me.ObData5.TabIndex = 16
        Me.ObData5.Text = "Dat5"
        Me.ObData5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.ObData5, resources.GetString("ObData5.ToolTip"))
        '
        'ObData3
        '
        Me.ObData3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObData3.AutoSize = True
        Me.ObData3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ObData3.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObData3.Location = New System.Drawing.Point(322, 16)
        Me.ObData3.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ObData3.MinimumSize = New System.Drawing.Size(62, 0)
        Me.ObData3.Name = "ObData3"
        Me.ObData3.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ObData3.Size = New System.Drawing.Size(62, 13)
        Me.ObData3.TabIndex = 15
        Me.ObData3.Text = "Dat3"
        Me.ObData3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ObData4
        '
        Me.ObData4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObData4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ObData4.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObData4.Location = New System.Drawing.Point(390, 16)
        Me.ObData4.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ObData4.MinimumSize = New System.Drawing.Size(50, 0)
        Me.ObData4.Name = "ObData4"
        Me.ObData4.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ObData4.Size = New System.Drawing.Size(50, 13)
        Me.ObData4.TabIndex = 14
        Me.ObData4.Text = "Dat4"
        Me.ObData4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipConnect.SetToolTip(Me.ObData4, resources.GetString("ObData4.ToolTip"))
        '
        'ObLabel6
        '
        Me.ObLabel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObLabel6.AutoSize = True
        Me.ObLabel6.BackColor = System.Drawing.Color.DarkGray
        Me.ObLabel6.ForeColor = System.Drawing.Color.Black
        Me.ObLabel6.Location = New System.Drawing.Point(502, 0)
        Me.ObLabel6.Name = "ObLabel6"
        Me.ObLabel6.Size = New System.Drawing.Size(62, 13)
        Me.ObLabel6.TabIndex = 9
        Me.ObLabel6.Text = "TranTemp"
        Me.ObLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ObData6
        '
        Me.ObData6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObData6.AutoSize = True
        Me.ObData6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ObData6.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObData6.Location = New System.Drawing.Point(502, 16)
        Me.ObData6.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ObData6.MinimumSize = New System.Drawing.Size(62, 0)
        Me.ObData6.Name = "ObData6"
        Me.ObData6.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ObData6.Size = New System.Drawing.Size(62, 13)
        Me.ObData6.TabIndex = 18
        Me.ObData6.Text = "Dat6"
        Me.ObData6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ObData7
        '
        Me.ObData7.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ObData7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObData7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ObData7.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObData7.Location = New System.Drawing.Point(570, 16)
        Me.ObData7.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ObData7.MinimumSize = New System.Drawing.Size(38, 0)
        Me.ObData7.Name = "ObData7"
        Me.ObData7.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ObData7.Size = New System.Drawing.Size(52, 13)
        Me.ObData7.TabIndex = 107
        Me.ObData7.Text = "Dat7"
        Me.ObData7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ObStateLabel
        '
        Me.ObStateLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObStateLabel.AutoSize = True
        Me.ObStateLabel.BackColor = System.Drawing.Color.DarkGray
        Me.ObStateLabel.ForeColor = System.Drawing.Color.Black
        Me.ObStateLabel.Location = New System.Drawing.Point(3, 0)
        Me.ObStateLabel.MaximumSize = New System.Drawing.Size(0, 44)
        Me.ObStateLabel.Name = "ObStateLabel"
        Me.ObStateLabel.Size = New System.Drawing.Size(69, 13)
        Me.ObStateLabel.TabIndex = 110
        Me.ObStateLabel.Text = "State"
        Me.ObStateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ObDataState
        '
        Me.ObDataState.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObDataState.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ObDataState.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObDataState.Location = New System.Drawing.Point(3, 16)
        Me.ObDataState.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ObDataState.MinimumSize = New System.Drawing.Size(38, 0)
        Me.ObDataState.Name = "ObDataState"
        Me.ObDataState.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ObDataState.Size = New System.Drawing.Size(69, 13)
        Me.ObDataState.TabIndex = 104
        Me.ObDataState.Text = "Ob State"
        Me.ObDataState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ObVACINLabel
        '
        Me.ObVACINLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObVACINLabel.AutoSize = True
        Me.ObVACINLabel.BackColor = System.Drawing.Color.DarkGray
        Me.ObVACINLabel.ForeColor = System.Drawing.Color.Black
        Me.ObVACINLabel.Location = New System.Drawing.Point(160, 0)
        Me.ObVACINLabel.Name = "ObVACINLabel"
        Me.ObVACINLabel.Size = New System.Drawing.Size(50, 13)
        Me.ObVACINLabel.TabIndex = 108
        Me.ObVACINLabel.Text = "AC In V"
        Me.ObVACINLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ObDataVACIN
        '
        Me.ObDataVACIN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObDataVACIN.AutoSize = True
        Me.ObDataVACIN.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ObDataVACIN.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObDataVACIN.Location = New System.Drawing.Point(160, 16)
        Me.ObDataVACIN.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ObDataVACIN.MinimumSize = New System.Drawing.Size(50, 0)
        Me.ObDataVACIN.Name = "ObDataVACIN"
        Me.ObDataVACIN.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ObDataVACIN.Size = New System.Drawing.Size(50, 13)
        Me.ObDataVACIN.TabIndex = 109
        Me.ObDataVACIN.Text = "VAC"
        Me.ObDataVACIN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AutoAcStatePictureBox
        '
        Me.AutoAcStatePictureBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AutoAcStatePictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AutoAcStatePictureBox.Image = My.Resources.Resources.led_none
        Me.AutoAcStatePictureBox.Location = New System.Drawing.Point(145, 18)
        Me.AutoAcStatePictureBox.Margin = New System.Windows.Forms.Padding(1)
        Me.AutoAcStatePictureBox.Name = "AutoAcStatePictureBox"
        Me.AutoAcStatePictureBox.Size = New System.Drawing.Size(11, 11)
        Me.AutoAcStatePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.AutoAcStatePictureBox.TabIndex = 111
        Me.AutoAcStatePictureBox.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.AutoAcStatePictureBox, "Auto Use AC State" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Yellow = Changing, Conditions met waiti" & _
                "ng on Delay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Red = Inverting Not useing AC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gree" & _
                "n = Useing AC")
        '
        'ObLabel1
        '
        Me.ObLabel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObLabel1.AutoSize = True
        Me.ObLabel1.BackColor = System.Drawing.Color.DarkGray
        Me.ObLabel1.ForeColor = System.Drawing.Color.Black
        Me.ObLabel1.Location = New System.Drawing.Point(216, 0)
        Me.ObLabel1.MaximumSize = New System.Drawing.Size(0, 44)
        Me.ObLabel1.Name = "ObLabel1"
        Me.ObLabel1.Size = New System.Drawing.Size(50, 13)
        Me.ObLabel1.TabIndex = 4
        Me.ObLabel1.Text = "Out Amp"
        Me.ObLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ObLabel2
        '
        Me.ObLabel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObLabel2.AutoSize = True
        Me.ObLabel2.BackColor = System.Drawing.Color.DarkGray
        Me.ObLabel2.ForeColor = System.Drawing.Color.Black
        Me.ObLabel2.Location = New System.Drawing.Point(91, 0)
        Me.ObLabel2.Name = "ObLabel2"
        Me.ObLabel2.Size = New System.Drawing.Size(50, 13)
        Me.ObLabel2.TabIndex = 5
        Me.ObLabel2.Text = "Use AC"
        Me.ObLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ObData1
        '
        Me.ObData1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObData1.AutoSize = True
        Me.ObData1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ObData1.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObData1.Location = New System.Drawing.Point(216, 16)
        Me.ObData1.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ObData1.MinimumSize = New System.Drawing.Size(50, 0)
        Me.ObData1.Name = "ObData1"
        Me.ObData1.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ObData1.Size = New System.Drawing.Size(50, 13)
        Me.ObData1.TabIndex = 20
        Me.ObData1.Text = "Dat1"
        Me.ObData1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ObData2
        '
        Me.ObData2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObData2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ObData2.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObData2.Location = New System.Drawing.Point(91, 16)
        Me.ObData2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ObData2.MinimumSize = New System.Drawing.Size(50, 0)
        Me.ObData2.Name = "ObData2"
        Me.ObData2.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ObData2.Size = New System.Drawing.Size(50, 13)
        Me.ObData2.TabIndex = 19
        Me.ObData2.Text = "Dat2"
        Me.ObData2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AutoChargeOnCheckPictureBox
        '
        Me.AutoChargeOnCheckPictureBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AutoChargeOnCheckPictureBox.Image = My.Resources.Resources.led_none
        Me.AutoChargeOnCheckPictureBox.Location = New System.Drawing.Point(76, 1)
        Me.AutoChargeOnCheckPictureBox.Margin = New System.Windows.Forms.Padding(1)
        Me.AutoChargeOnCheckPictureBox.Name = "AutoChargeOnCheckPictureBox"
        Me.AutoChargeOnCheckPictureBox.Size = New System.Drawing.Size(11, 11)
        Me.AutoChargeOnCheckPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.AutoChargeOnCheckPictureBox.TabIndex = 113
        Me.AutoChargeOnCheckPictureBox.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.AutoChargeOnCheckPictureBox, "Program Auto Charge On/Use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Red = Auto Charge Mode Off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green " & _
                "= Auto Charge  Mode On" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'AutoChargeOnOffPictureBox
        '
        Me.AutoChargeOnOffPictureBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AutoChargeOnOffPictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AutoChargeOnOffPictureBox.Image = My.Resources.Resources.led_none
        Me.AutoChargeOnOffPictureBox.Location = New System.Drawing.Point(76, 18)
        Me.AutoChargeOnOffPictureBox.Margin = New System.Windows.Forms.Padding(1)
        Me.AutoChargeOnOffPictureBox.Name = "AutoChargeOnOffPictureBox"
        Me.AutoChargeOnOffPictureBox.Size = New System.Drawing.Size(11, 11)
        Me.AutoChargeOnOffPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.AutoChargeOnOffPictureBox.TabIndex = 114
        Me.AutoChargeOnOffPictureBox.TabStop = False
        Me.ToolTipConnect.SetToolTip(Me.AutoChargeOnOffPictureBox, "Auto Use Charger State" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Red = Not Chargeing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green = Ch" & _
                "argeing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Blue  =  Charging @ V, Count Down Timer Running")
        '
        'ObBatVData
        '
        Me.ObBatVData.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ObBatVData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObBatVData.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ObBatVData.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObBatVData.Location = New System.Drawing.Point(272, 16)
        Me.ObBatVData.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ObBatVData.MinimumSize = New System.Drawing.Size(38, 0)
        Me.ObBatVData.Name = "ObBatVData"
        Me.ObBatVData.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ObBatVData.Size = New System.Drawing.Size(44, 13)
        Me.ObBatVData.TabIndex = 116
        Me.ObBatVData.Text = "BatV"
        Me.ObBatVData.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CountDownTimeLabel
        '
        Me.CountDownTimeLabel.AutoSize = True
        Me.CountDownTimeLabel.BackColor = System.Drawing.Color.Transparent
        Me.CountDownTimeLabel.ForeColor = System.Drawing.Color.White
        Me.CountDownTimeLabel.Location = New System.Drawing.Point(460, 0)
        Me.CountDownTimeLabel.Name = "CountDownTimeLabel"
        Me.CountDownTimeLabel.Size = New System.Drawing.Size(0, 13)
        Me.CountDownTimeLabel.TabIndex = 108
        Me.ToolTipConnect.SetToolTip(Me.CountDownTimeLabel, "Outback FX Charge Timer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Time left to Charge")
        '
        'TableLayoutPanelMainDevices
        '
        Me.TableLayoutPanelMainDevices.AutoSize = True
        Me.TableLayoutPanelMainDevices.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanelMainDevices.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanelMainDevices.ColumnCount = 1
        Me.TableLayoutPanelMainDevices.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelMainDevices.Controls.Add(Me.Classic1GroupBox, 0, 0)
        Me.TableLayoutPanelMainDevices.Controls.Add(Me.Classic3GroupBox, 0, 3)
        Me.TableLayoutPanelMainDevices.Controls.Add(Me.OutbackGroupBox1, 0, 1)
        Me.TableLayoutPanelMainDevices.Controls.Add(Me.Classic2GroupBox, 0, 2)
        Me.TableLayoutPanelMainDevices.Location = New System.Drawing.Point(112, 8)
        Me.TableLayoutPanelMainDevices.Name = "TableLayoutPanelMainDevices"
        Me.TableLayoutPanelMainDevices.RowCount = 4
        Me.TableLayoutPanelMainDevices.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelMainDevices.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelMainDevices.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelMainDevices.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelMainDevices.Size = New System.Drawing.Size(669, 292)
        Me.TableLayoutPanelMainDevices.TabIndex = 107
        '
        'UseAC_Timer1
        '
        Me.UseAC_Timer1.Interval = 30000
        '
        'NotUseAC_Timer2
        '
        Me.NotUseAC_Timer2.Interval = 30000
        '
        'CountDownTimer
        '
        Me.CountDownTimer.Interval = 1000
        '
        'ProgramMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImage = My.Resources.Resources.Bluetool2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(853, 353)
        Me.Controls.Add(Me.CountDownTimeLabel)
        Me.Controls.Add(Me.TableLayoutPanelMainDevices)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.SettingsPictureBox1)
        Me.Controls.Add(Me.TableLayoutPanel4)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(100, 100)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(300, 158)
        Me.Name = "ProgramMain"
        Me.Padding = New System.Windows.Forms.Padding(4, 0, 10, 0)
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Text = "Classic / AXS Status Monitor"
        Me.Classic1GroupBox.ResumeLayout(False)
        Me.Classic1GroupBox.PerformLayout()
        Me.TableLayoutPanelC1.ResumeLayout(False)
        Me.TableLayoutPanelC1.PerformLayout()
        Me.CL1AUG_TableLayoutPa.ResumeLayout(False)
        Me.CL1AUG_TableLayoutPa.PerformLayout()
        CType(Me.AUX2LedBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AUG1LedBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConectLedBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SettingsPictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.StatUsPicBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotWattsBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanelAsxTemp.ResumeLayout(False)
        Me.TableLayoutPanelAsxTemp.PerformLayout()
        CType(Me.PictureBoxAXSTemp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorPicture_Box1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.AUG1LedRedBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Classic2GroupBox.ResumeLayout(False)
        Me.Classic2GroupBox.PerformLayout()
        CType(Me.ConectLedBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanelC2.ResumeLayout(False)
        Me.TableLayoutPanelC2.PerformLayout()
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.ResumeLayout(False)
        Me.CL2AUG_TableLayoutPanelTableLayoutPanel.PerformLayout()
        CType(Me.AUX2LedRedC2Box, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AUX1LedRedC2Box, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.Classic3GroupBox.ResumeLayout(False)
        Me.Classic3GroupBox.PerformLayout()
        CType(Me.ConectLedBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanelC3.ResumeLayout(False)
        Me.TableLayoutPanelC3.PerformLayout()
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.ResumeLayout(False)
        Me.CL3AUG_TableLayoutPanelTableLayoutPanel.PerformLayout()
        CType(Me.AUX2LedRedC3Box, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AUX1LedRedC3Box, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OutbackGroupBox1.ResumeLayout(False)
        Me.OutbackGroupBox1.PerformLayout()
        CType(Me.ConectLedBoxOb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanelOb.ResumeLayout(False)
        Me.TableLayoutPanelOb.PerformLayout()
        CType(Me.AutoAcOnPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutoAcStatePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutoChargeOnCheckPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutoChargeOnOffPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanelMainDevices.ResumeLayout(False)
        Me.TableLayoutPanelMainDevices.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
