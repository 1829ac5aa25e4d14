Partial Class DeviceControlDialog
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.C3ControlGroupBox = New System.Windows.Forms.GroupBox()
        Me.C3ControlErrLabel = New System.Windows.Forms.Label()
        Me.C3Aux1ContGroupBox = New System.Windows.Forms.GroupBox()
        Me.C3ControlAux1AutoRadio = New System.Windows.Forms.RadioButton()
        Me.C3ControlAux1OnRadio = New System.Windows.Forms.RadioButton()
        Me.C3ControlAux1OffRadio = New System.Windows.Forms.RadioButton()
        Me.C3Aux2ContGroupBox = New System.Windows.Forms.GroupBox()
        Me.C3ControlAux2AutoRadio = New System.Windows.Forms.RadioButton()
        Me.C3ControlAux2OnRadio = New System.Windows.Forms.RadioButton()
        Me.C3ControlAux2OffRadio = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.C3ClearLog4354Button = New System.Windows.Forms.Button()
        Me.C2ControlGroupBox = New System.Windows.Forms.GroupBox()
        Me.C2ControlErrLabel = New System.Windows.Forms.Label()
        Me.C2Aux1ContGroupBox = New System.Windows.Forms.GroupBox()
        Me.C2ControlAux1AutoRadio = New System.Windows.Forms.RadioButton()
        Me.C2ControlAux1OnRadio = New System.Windows.Forms.RadioButton()
        Me.C2ControlAux1OffRadio = New System.Windows.Forms.RadioButton()
        Me.C2Aux2ContGroupBox = New System.Windows.Forms.GroupBox()
        Me.C2ControlAux2AutoRadio = New System.Windows.Forms.RadioButton()
        Me.C2ControlAux2OnRadio = New System.Windows.Forms.RadioButton()
        Me.C2ControlAux2OffRadio = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.C2ClearLog4354Button = New System.Windows.Forms.Button()
        Me.C1ControlGroupBox = New System.Windows.Forms.GroupBox()
        Me.Aux1AutoControllGroupBox = New System.Windows.Forms.GroupBox()
        Me.AutoUseC1Aux1Chec = New System.Windows.Forms.CheckBox()
        Me.AutoAux1AutoRadioRadioButton2 = New System.Windows.Forms.RadioButton()
        Me.AutoAux1OFFRadioButton1 = New System.Windows.Forms.RadioButton()
        Me.AutoAux1MinuOFFNumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.AutoAux1AmpsOFFNumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.AutoAux1AmpsONNumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.C1ControlErrLabel = New System.Windows.Forms.Label()
        Me.C1Aux1ContGroupBox = New System.Windows.Forms.GroupBox()
        Me.C1ControlAux1AutoRadio = New System.Windows.Forms.RadioButton()
        Me.C1ControlAux1OnRadio = New System.Windows.Forms.RadioButton()
        Me.C1ControlAux1OffRadio = New System.Windows.Forms.RadioButton()
        Me.C1Aux2ContGroupBox = New System.Windows.Forms.GroupBox()
        Me.C1ControlAux2AutoRadio = New System.Windows.Forms.RadioButton()
        Me.C1ControlAux2OnRadio = New System.Windows.Forms.RadioButton()
        Me.C1ControlAux2OffRadio = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.C1ClearLog4354Button = New System.Windows.Forms.Button()
        Me.ObControlGroupBox = New System.Windows.Forms.GroupBox()
        Me.AutoChargeGroupBox = New System.Windows.Forms.GroupBox()
        Me.AutoChargeTimeNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CharStopLabel6 = New System.Windows.Forms.Label()
        Me.AutoChrStopVoltNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.ChargStartLabel5 = New System.Windows.Forms.Label()
        Me.AutoChrStartVoltNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.AutoOnLabel5 = New System.Windows.Forms.Label()
        Me.AutoChargeOnCheckBox = New System.Windows.Forms.CheckBox()
        Me.ObManualControlsGroupBox = New System.Windows.Forms.GroupBox()
        Me.ObGroupBoxUseAc = New System.Windows.Forms.GroupBox()
        Me.ObUseAcNoRadio = New System.Windows.Forms.RadioButton()
        Me.ObUseAcYesRadio = New System.Windows.Forms.RadioButton()
        Me.testLabel1 = New System.Windows.Forms.Label()
        Me.ObGroupBoxCharge = New System.Windows.Forms.GroupBox()
        Me.ObChargeAutoRadio = New System.Windows.Forms.RadioButton()
        Me.ObChargeOnRadio = New System.Windows.Forms.RadioButton()
        Me.ObChargeOffRadio = New System.Windows.Forms.RadioButton()
        Me.ObGroupBoxInverter = New System.Windows.Forms.GroupBox()
        Me.ObInverterSearchRadio = New System.Windows.Forms.RadioButton()
        Me.ObInverterOnRadio = New System.Windows.Forms.RadioButton()
        Me.ObInverterOffRadio = New System.Windows.Forms.RadioButton()
        Me.ObAutoControlsGroupBox = New System.Windows.Forms.GroupBox()
        Me.AutoUseACGroupBox = New System.Windows.Forms.GroupBox()
        Me.ObBatVLabel = New System.Windows.Forms.Label()
        Me.NotInFloatLabel = New System.Windows.Forms.Label()
        Me.ObUseAC_ACPresentCheck = New System.Windows.Forms.CheckBox()
        Me.ObAcUseAutoCheckBox = New System.Windows.Forms.CheckBox()
        Me.ObUseACInFloatCheck = New System.Windows.Forms.CheckBox()
        Me.NumericUpDownUseDelay = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NumericUpDownNoUseDelay = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NumericUpDownOffVoltBat = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownOnVoltBat = New System.Windows.Forms.NumericUpDown()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.MessageTextLabel = New System.Windows.Forms.Label()
        Me.ToolTipConnect = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.C3ControlGroupBox.SuspendLayout()
        Me.C3Aux1ContGroupBox.SuspendLayout()
        Me.C3Aux2ContGroupBox.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.C2ControlGroupBox.SuspendLayout()
        Me.C2Aux1ContGroupBox.SuspendLayout()
        Me.C2Aux2ContGroupBox.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.C1ControlGroupBox.SuspendLayout()
        Me.Aux1AutoControllGroupBox.SuspendLayout()
        CType(Me.AutoAux1MinuOFFNumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutoAux1AmpsOFFNumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutoAux1AmpsONNumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Aux1ContGroupBox.SuspendLayout()
        Me.C1Aux2ContGroupBox.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.ObControlGroupBox.SuspendLayout()
        Me.AutoChargeGroupBox.SuspendLayout()
        CType(Me.AutoChargeTimeNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutoChrStopVoltNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutoChrStartVoltNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ObManualControlsGroupBox.SuspendLayout()
        Me.ObGroupBoxUseAc.SuspendLayout()
        Me.ObGroupBoxCharge.SuspendLayout()
        Me.ObGroupBoxInverter.SuspendLayout()
        Me.ObAutoControlsGroupBox.SuspendLayout()
        Me.AutoUseACGroupBox.SuspendLayout()
        CType(Me.NumericUpDownUseDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownNoUseDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownOffVoltBat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownOnVoltBat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        'TableLayoutPanel1
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.RoyalBlue
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(279, 6)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 28)
        Me.TableLayoutPanel1.TabIndex = 0
        'OK_Button
        Me.OK_Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OK_Button.BackColor = System.Drawing.Color.AliceBlue
        Me.OK_Button.ForeColor = System.Drawing.Color.Black
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 22)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        Me.OK_Button.UseVisualStyleBackColor = False
        'Cancel_Button
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.BackColor = System.Drawing.Color.AliceBlue
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.ForeColor = System.Drawing.Color.Black
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 22)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        Me.Cancel_Button.UseVisualStyleBackColor = False
        'TableLayoutPanel2
        Me.TableLayoutPanel2.AutoScrollMargin = New System.Drawing.Size(20, 20)
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.C3ControlGroupBox, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.C2ControlGroupBox, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.C1ControlGroupBox, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ObControlGroupBox, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.MessageTextLabel, 0, 5)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(12, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 6
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(712, 642)
        Me.TableLayoutPanel2.TabIndex = 1
        'C3ControlGroupBox
        Me.C3ControlGroupBox.AutoSize = True
        Me.C3ControlGroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.C3ControlGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.C3ControlGroupBox.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.C3ControlGroupBox.Controls.Add(Me.C3ControlErrLabel)
        Me.C3ControlGroupBox.Controls.Add(Me.C3Aux1ContGroupBox)
        Me.C3ControlGroupBox.Controls.Add(Me.C3Aux2ContGroupBox)
        Me.C3ControlGroupBox.Controls.Add(Me.GroupBox4)
        Me.C3ControlGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C3ControlGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.C3ControlGroupBox.Location = New System.Drawing.Point(3, 461)
        Me.C3ControlGroupBox.MinimumSize = New System.Drawing.Size(706, 0)
        Me.C3ControlGroupBox.Name = "C3ControlGroupBox"
        Me.C3ControlGroupBox.Size = New System.Drawing.Size(706, 105)
        Me.C3ControlGroupBox.TabIndex = 3
        Me.C3ControlGroupBox.TabStop = False
        Me.C3ControlGroupBox.Text = "Classic 3 Controls"
        'C3ControlErrLabel
        Me.C3ControlErrLabel.AutoSize = True
        Me.C3ControlErrLabel.ForeColor = System.Drawing.Color.Yellow
        Me.C3ControlErrLabel.Location = New System.Drawing.Point(18, 75)
        Me.C3ControlErrLabel.MinimumSize = New System.Drawing.Size(50, 14)
        Me.C3ControlErrLabel.Name = "C3ControlErrLabel"
        Me.C3ControlErrLabel.Size = New System.Drawing.Size(50, 14)
        Me.C3ControlErrLabel.TabIndex = 11
        'C3Aux1ContGroupBox
        Me.C3Aux1ContGroupBox.Controls.Add(Me.C3ControlAux1AutoRadio)
        Me.C3Aux1ContGroupBox.Controls.Add(Me.C3ControlAux1OnRadio)
        Me.C3Aux1ContGroupBox.Controls.Add(Me.C3ControlAux1OffRadio)
        Me.C3Aux1ContGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.C3Aux1ContGroupBox.Location = New System.Drawing.Point(19, 17)
        Me.C3Aux1ContGroupBox.Name = "C3Aux1ContGroupBox"
        Me.C3Aux1ContGroupBox.Size = New System.Drawing.Size(153, 54)
        Me.C3Aux1ContGroupBox.TabIndex = 10
        Me.C3Aux1ContGroupBox.TabStop = False
        Me.C3Aux1ContGroupBox.Text = " Aux 1 Manual On Off"
        'C3ControlAux1AutoRadio
        Me.C3ControlAux1AutoRadio.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C3ControlAux1AutoRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C3ControlAux1AutoRadio.Location = New System.Drawing.Point(57, 19)
        Me.C3ControlAux1AutoRadio.Name = "C3ControlAux1AutoRadio"
        Me.C3ControlAux1AutoRadio.Size = New System.Drawing.Size(47, 17)
        Me.C3ControlAux1AutoRadio.TabIndex = 6
        Me.C3ControlAux1AutoRadio.TabStop = True
        Me.C3ControlAux1AutoRadio.Text = "Auto"
        Me.C3ControlAux1AutoRadio.UseVisualStyleBackColor = True
        'C3ControlAux1OnRadio
        Me.C3ControlAux1OnRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C3ControlAux1OnRadio.Location = New System.Drawing.Point(108, 19)
        Me.C3ControlAux1OnRadio.Name = "C3ControlAux1OnRadio"
        Me.C3ControlAux1OnRadio.Size = New System.Drawing.Size(39, 17)
        Me.C3ControlAux1OnRadio.TabIndex = 5
        Me.C3ControlAux1OnRadio.TabStop = True
        Me.C3ControlAux1OnRadio.Text = "On"
        Me.C3ControlAux1OnRadio.UseVisualStyleBackColor = True
        'C3ControlAux1OffRadio
        Me.C3ControlAux1OffRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C3ControlAux1OffRadio.Location = New System.Drawing.Point(6, 19)
        Me.C3ControlAux1OffRadio.Name = "C3ControlAux1OffRadio"
        Me.C3ControlAux1OffRadio.Size = New System.Drawing.Size(45, 17)
        Me.C3ControlAux1OffRadio.TabIndex = 4
        Me.C3ControlAux1OffRadio.TabStop = True
        Me.C3ControlAux1OffRadio.Text = "OFF"
        Me.C3ControlAux1OffRadio.UseVisualStyleBackColor = True
        'C3Aux2ContGroupBox
        Me.C3Aux2ContGroupBox.Controls.Add(Me.C3ControlAux2AutoRadio)
        Me.C3Aux2ContGroupBox.Controls.Add(Me.C3ControlAux2OnRadio)
        Me.C3Aux2ContGroupBox.Controls.Add(Me.C3ControlAux2OffRadio)
        Me.C3Aux2ContGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.C3Aux2ContGroupBox.Location = New System.Drawing.Point(192, 17)
        Me.C3Aux2ContGroupBox.Name = "C3Aux2ContGroupBox"
        Me.C3Aux2ContGroupBox.Size = New System.Drawing.Size(174, 54)
        Me.C3Aux2ContGroupBox.TabIndex = 9
        Me.C3Aux2ContGroupBox.TabStop = False
        Me.C3Aux2ContGroupBox.Text = " Aux  2 Manual On Off"
        'C3ControlAux2AutoRadio
        Me.C3ControlAux2AutoRadio.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C3ControlAux2AutoRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C3ControlAux2AutoRadio.Location = New System.Drawing.Point(56, 20)
        Me.C3ControlAux2AutoRadio.Name = "C3ControlAux2AutoRadio"
        Me.C3ControlAux2AutoRadio.Size = New System.Drawing.Size(47, 17)
        Me.C3ControlAux2AutoRadio.TabIndex = 6
        Me.C3ControlAux2AutoRadio.TabStop = True
        Me.C3ControlAux2AutoRadio.Text = "Auto"
        Me.C3ControlAux2AutoRadio.UseVisualStyleBackColor = True
        'C3ControlAux2OnRadio
        Me.C3ControlAux2OnRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C3ControlAux2OnRadio.Location = New System.Drawing.Point(107, 20)
        Me.C3ControlAux2OnRadio.Name = "C3ControlAux2OnRadio"
        Me.C3ControlAux2OnRadio.Size = New System.Drawing.Size(39, 17)
        Me.C3ControlAux2OnRadio.TabIndex = 5
        Me.C3ControlAux2OnRadio.TabStop = True
        Me.C3ControlAux2OnRadio.Text = "On"
        Me.C3ControlAux2OnRadio.UseVisualStyleBackColor = True
        'C3ControlAux2OffRadio
        Me.C3ControlAux2OffRadio.AllowDrop = True
        Me.C3ControlAux2OffRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C3ControlAux2OffRadio.Location = New System.Drawing.Point(5, 20)
        Me.C3ControlAux2OffRadio.Name = "C3ControlAux2OffRadio"
        Me.C3ControlAux2OffRadio.Size = New System.Drawing.Size(45, 17)
        Me.C3ControlAux2OffRadio.TabIndex = 4
        Me.C3ControlAux2OffRadio.TabStop = True
        Me.C3ControlAux2OffRadio.Text = "OFF"
        Me.C3ControlAux2OffRadio.UseVisualStyleBackColor = True
        'GroupBox4
        Me.GroupBox4.Controls.Add(Me.C3ClearLog4354Button)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox4.Location = New System.Drawing.Point(379, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(137, 54)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Classic Reset Flags"
        'C3ClearLog4354Button
        Me.C3ClearLog4354Button.BackColor = System.Drawing.Color.AliceBlue
        Me.C3ClearLog4354Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C3ClearLog4354Button.Location = New System.Drawing.Point(22, 20)
        Me.C3ClearLog4354Button.Name = "C3ClearLog4354Button"
        Me.C3ClearLog4354Button.Size = New System.Drawing.Size(92, 23)
        Me.C3ClearLog4354Button.TabIndex = 0
        Me.C3ClearLog4354Button.Text = "Clear Logs 4354"
        Me.ToolTipConnect.SetToolTip(Me.C3ClearLog4354Button, "Click to Select Log to Clear ")
        Me.C3ClearLog4354Button.UseVisualStyleBackColor = False
        'C2ControlGroupBox
        Me.C2ControlGroupBox.AutoSize = True
        Me.C2ControlGroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.C2ControlGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.C2ControlGroupBox.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.C2ControlGroupBox.Controls.Add(Me.C2ControlErrLabel)
        Me.C2ControlGroupBox.Controls.Add(Me.C2Aux1ContGroupBox)
        Me.C2ControlGroupBox.Controls.Add(Me.C2Aux2ContGroupBox)
        Me.C2ControlGroupBox.Controls.Add(Me.GroupBox3)
        Me.C2ControlGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2ControlGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.C2ControlGroupBox.Location = New System.Drawing.Point(3, 350)
        Me.C2ControlGroupBox.MinimumSize = New System.Drawing.Size(706, 0)
        Me.C2ControlGroupBox.Name = "C2ControlGroupBox"
        Me.C2ControlGroupBox.Size = New System.Drawing.Size(706, 105)
        Me.C2ControlGroupBox.TabIndex = 2
        Me.C2ControlGroupBox.TabStop = False
        Me.C2ControlGroupBox.Text = "Classic 2 Controls"
        'C2ControlErrLabel
        Me.C2ControlErrLabel.AutoSize = True
        Me.C2ControlErrLabel.Location = New System.Drawing.Point(19, 75)
        Me.C2ControlErrLabel.MinimumSize = New System.Drawing.Size(50, 14)
        Me.C2ControlErrLabel.Name = "C2ControlErrLabel"
        Me.C2ControlErrLabel.Size = New System.Drawing.Size(50, 14)
        Me.C2ControlErrLabel.TabIndex = 9
        'C2Aux1ContGroupBox
        Me.C2Aux1ContGroupBox.Controls.Add(Me.C2ControlAux1AutoRadio)
        Me.C2Aux1ContGroupBox.Controls.Add(Me.C2ControlAux1OnRadio)
        Me.C2Aux1ContGroupBox.Controls.Add(Me.C2ControlAux1OffRadio)
        Me.C2Aux1ContGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.C2Aux1ContGroupBox.Location = New System.Drawing.Point(21, 18)
        Me.C2Aux1ContGroupBox.Name = "C2Aux1ContGroupBox"
        Me.C2Aux1ContGroupBox.Size = New System.Drawing.Size(153, 54)
        Me.C2Aux1ContGroupBox.TabIndex = 8
        Me.C2Aux1ContGroupBox.TabStop = False
        Me.C2Aux1ContGroupBox.Text = " Aux 1 Manual On Off"
        'C2ControlAux1AutoRadio
        Me.C2ControlAux1AutoRadio.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C2ControlAux1AutoRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2ControlAux1AutoRadio.Location = New System.Drawing.Point(57, 19)
        Me.C2ControlAux1AutoRadio.Name = "C2ControlAux1AutoRadio"
        Me.C2ControlAux1AutoRadio.Size = New System.Drawing.Size(47, 17)
        Me.C2ControlAux1AutoRadio.TabIndex = 6
        Me.C2ControlAux1AutoRadio.TabStop = True
        Me.C2ControlAux1AutoRadio.Text = "Auto"
        Me.C2ControlAux1AutoRadio.UseVisualStyleBackColor = True
        'C2ControlAux1OnRadio
        Me.C2ControlAux1OnRadio.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C2ControlAux1OnRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2ControlAux1OnRadio.Location = New System.Drawing.Point(108, 19)
        Me.C2ControlAux1OnRadio.Name = "C2ControlAux1OnRadio"
        Me.C2ControlAux1OnRadio.Size = New System.Drawing.Size(39, 17)
        Me.C2ControlAux1OnRadio.TabIndex = 5
        Me.C2ControlAux1OnRadio.TabStop = True
        Me.C2ControlAux1OnRadio.Text = "On"
        Me.C2ControlAux1OnRadio.UseVisualStyleBackColor = True
        'C2ControlAux1OffRadio
        Me.C2ControlAux1OffRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2ControlAux1OffRadio.Location = New System.Drawing.Point(6, 19)
        Me.C2ControlAux1OffRadio.Name = "C2ControlAux1OffRadio"
        Me.C2ControlAux1OffRadio.Size = New System.Drawing.Size(45, 17)
        Me.C2ControlAux1OffRadio.TabIndex = 4
        Me.C2ControlAux1OffRadio.TabStop = True
        Me.C2ControlAux1OffRadio.Text = "OFF"
        Me.C2ControlAux1OffRadio.UseVisualStyleBackColor = True
        'C2Aux2ContGroupBox
        Me.C2Aux2ContGroupBox.AutoSize = True
        Me.C2Aux2ContGroupBox.Controls.Add(Me.C2ControlAux2AutoRadio)
        Me.C2Aux2ContGroupBox.Controls.Add(Me.C2ControlAux2OnRadio)
        Me.C2Aux2ContGroupBox.Controls.Add(Me.C2ControlAux2OffRadio)
        Me.C2Aux2ContGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.C2Aux2ContGroupBox.Location = New System.Drawing.Point(194, 18)
        Me.C2Aux2ContGroupBox.Name = "C2Aux2ContGroupBox"
        Me.C2Aux2ContGroupBox.Size = New System.Drawing.Size(174, 56)
        Me.C2Aux2ContGroupBox.TabIndex = 7
        Me.C2Aux2ContGroupBox.TabStop = False
        Me.C2Aux2ContGroupBox.Text = " Aux  2 Manual On Off"
        'C2ControlAux2AutoRadio
        Me.C2ControlAux2AutoRadio.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C2ControlAux2AutoRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2ControlAux2AutoRadio.Location = New System.Drawing.Point(56, 20)
        Me.C2ControlAux2AutoRadio.Name = "C2ControlAux2AutoRadio"
        Me.C2ControlAux2AutoRadio.Size = New System.Drawing.Size(47, 17)
        Me.C2ControlAux2AutoRadio.TabIndex = 6
        Me.C2ControlAux2AutoRadio.TabStop = True
        Me.C2ControlAux2AutoRadio.Text = "Auto"
        Me.C2ControlAux2AutoRadio.UseVisualStyleBackColor = True
        'C2ControlAux2OnRadio
        Me.C2ControlAux2OnRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2ControlAux2OnRadio.Location = New System.Drawing.Point(107, 20)
        Me.C2ControlAux2OnRadio.Name = "C2ControlAux2OnRadio"
        Me.C2ControlAux2OnRadio.Size = New System.Drawing.Size(39, 17)
        Me.C2ControlAux2OnRadio.TabIndex = 5
        Me.C2ControlAux2OnRadio.TabStop = True
        Me.C2ControlAux2OnRadio.Text = "On"
        Me.C2ControlAux2OnRadio.UseVisualStyleBackColor = True
        'C2ControlAux2OffRadio
        Me.C2ControlAux2OffRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2ControlAux2OffRadio.Location = New System.Drawing.Point(5, 20)
        Me.C2ControlAux2OffRadio.Name = "C2ControlAux2OffRadio"
        Me.C2ControlAux2OffRadio.Size = New System.Drawing.Size(45, 17)
        Me.C2ControlAux2OffRadio.TabIndex = 4
        Me.C2ControlAux2OffRadio.TabStop = True
        Me.C2ControlAux2OffRadio.Text = "OFF"
        Me.C2ControlAux2OffRadio.UseVisualStyleBackColor = True
        'GroupBox3
        Me.GroupBox3.Controls.Add(Me.C2ClearLog4354Button)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox3.Location = New System.Drawing.Point(381, 18)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(137, 54)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Classic Reset Flags"
        'C2ClearLog4354Button
        Me.C2ClearLog4354Button.BackColor = System.Drawing.Color.AliceBlue
        Me.C2ClearLog4354Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2ClearLog4354Button.Location = New System.Drawing.Point(22, 20)
        Me.C2ClearLog4354Button.Name = "C2ClearLog4354Button"
        Me.C2ClearLog4354Button.Size = New System.Drawing.Size(92, 23)
        Me.C2ClearLog4354Button.TabIndex = 0
        Me.C2ClearLog4354Button.Text = "Clear Logs 4354"
        Me.ToolTipConnect.SetToolTip(Me.C2ClearLog4354Button, "Click to Select Log to Clear ")
        Me.C2ClearLog4354Button.UseVisualStyleBackColor = False
        'C1ControlGroupBox
        Me.C1ControlGroupBox.AutoSize = True
        Me.C1ControlGroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.C1ControlGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.C1ControlGroupBox.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.C1ControlGroupBox.Controls.Add(Me.Aux1AutoControllGroupBox)
        Me.C1ControlGroupBox.Controls.Add(Me.C1ControlErrLabel)
        Me.C1ControlGroupBox.Controls.Add(Me.C1Aux1ContGroupBox)
        Me.C1ControlGroupBox.Controls.Add(Me.C1Aux2ContGroupBox)
        Me.C1ControlGroupBox.Controls.Add(Me.GroupBox2)
        Me.C1ControlGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1ControlGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.C1ControlGroupBox.Location = New System.Drawing.Point(3, 3)
        Me.C1ControlGroupBox.MinimumSize = New System.Drawing.Size(706, 0)
        Me.C1ControlGroupBox.Name = "C1ControlGroupBox"
        Me.C1ControlGroupBox.Padding = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.C1ControlGroupBox.Size = New System.Drawing.Size(706, 131)
        Me.C1ControlGroupBox.TabIndex = 0
        Me.C1ControlGroupBox.TabStop = False
        Me.C1ControlGroupBox.Text = "Classic 1 Controls"
        Me.ToolTipConnect.SetToolTip(Me.C1ControlGroupBox, "Classic 1 Controls")
        'Aux1AutoControllGroupBox
        Me.Aux1AutoControllGroupBox.Controls.Add(Me.AutoUseC1Aux1Chec)
        Me.Aux1AutoControllGroupBox.Controls.Add(Me.AutoAux1AutoRadioRadioButton2)
        Me.Aux1AutoControllGroupBox.Controls.Add(Me.AutoAux1OFFRadioButton1)
        Me.Aux1AutoControllGroupBox.Controls.Add(Me.AutoAux1MinuOFFNumericUpDown3)
        Me.Aux1AutoControllGroupBox.Controls.Add(Me.Label8)
        Me.Aux1AutoControllGroupBox.Controls.Add(Me.AutoAux1AmpsOFFNumericUpDown2)
        Me.Aux1AutoControllGroupBox.Controls.Add(Me.Label7)
        Me.Aux1AutoControllGroupBox.Controls.Add(Me.AutoAux1AmpsONNumericUpDown1)
        Me.Aux1AutoControllGroupBox.Controls.Add(Me.Label6)
        Me.Aux1AutoControllGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aux1AutoControllGroupBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.Aux1AutoControllGroupBox.Location = New System.Drawing.Point(20, 77)
        Me.Aux1AutoControllGroupBox.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.Aux1AutoControllGroupBox.Name = "Aux1AutoControllGroupBox"
        Me.Aux1AutoControllGroupBox.Padding = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.Aux1AutoControllGroupBox.Size = New System.Drawing.Size(661, 40)
        Me.Aux1AutoControllGroupBox.TabIndex = 8
        Me.Aux1AutoControllGroupBox.TabStop = False
        Me.Aux1AutoControllGroupBox.Text = "Aux1  Auto Control"
        'AutoUseC1Aux1Chec
        Me.AutoUseC1Aux1Chec.AutoSize = True
        Me.AutoUseC1Aux1Chec.Checked = My.MySettings.Default.AutoUseC1Aux1RadioCheck
        Me.AutoUseC1Aux1Chec.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AutoUseC1Aux1RadioCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AutoUseC1Aux1Chec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoUseC1Aux1Chec.ForeColor = System.Drawing.Color.Navy
        Me.AutoUseC1Aux1Chec.Location = New System.Drawing.Point(7, 16)
        Me.AutoUseC1Aux1Chec.Name = "AutoUseC1Aux1Chec"
        Me.AutoUseC1Aux1Chec.Size = New System.Drawing.Size(110, 17)
        Me.AutoUseC1Aux1Chec.TabIndex = 107
        Me.AutoUseC1Aux1Chec.Text = "Use Auto Aux1"
        Me.AutoUseC1Aux1Chec.UseVisualStyleBackColor = True
        'AutoAux1AutoRadioRadioButton2
        Me.AutoAux1AutoRadioRadioButton2.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.AutoAux1AutoRadioRadioButton2.Checked = My.MySettings.Default.AutoAux1AutoRadioCheck
        Me.AutoAux1AutoRadioRadioButton2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AutoAux1AutoRadioCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AutoAux1AutoRadioRadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoAux1AutoRadioRadioButton2.Location = New System.Drawing.Point(337, 15)
        Me.AutoAux1AutoRadioRadioButton2.Name = "AutoAux1AutoRadioRadioButton2"
        Me.AutoAux1AutoRadioRadioButton2.Size = New System.Drawing.Size(47, 17)
        Me.AutoAux1AutoRadioRadioButton2.TabIndex = 106
        Me.AutoAux1AutoRadioRadioButton2.Text = "Auto"
        Me.AutoAux1AutoRadioRadioButton2.UseVisualStyleBackColor = True
        'AutoAux1OFFRadioButton1
        Me.AutoAux1OFFRadioButton1.Checked = My.MySettings.Default.AutoAux1OFFRadioCheck
        Me.AutoAux1OFFRadioButton1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AutoAux1OFFRadioCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AutoAux1OFFRadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoAux1OFFRadioButton1.Location = New System.Drawing.Point(293, 15)
        Me.AutoAux1OFFRadioButton1.Name = "AutoAux1OFFRadioButton1"
        Me.AutoAux1OFFRadioButton1.Size = New System.Drawing.Size(45, 17)
        Me.AutoAux1OFFRadioButton1.TabIndex = 105
        Me.AutoAux1OFFRadioButton1.TabStop = True
        Me.AutoAux1OFFRadioButton1.Text = "OFF"
        Me.AutoAux1OFFRadioButton1.UseVisualStyleBackColor = True
        'AutoAux1MinuOFFNumericUpDown3
        Me.AutoAux1MinuOFFNumericUpDown3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AutoAux1MinuOFFNumericUpDown3.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AutoAux1AmpsOFFTime", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AutoAux1MinuOFFNumericUpDown3.DecimalPlaces = 1
        Me.AutoAux1MinuOFFNumericUpDown3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoAux1MinuOFFNumericUpDown3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.AutoAux1MinuOFFNumericUpDown3.Location = New System.Drawing.Point(600, 15)
        Me.AutoAux1MinuOFFNumericUpDown3.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.AutoAux1MinuOFFNumericUpDown3.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.AutoAux1MinuOFFNumericUpDown3.Name = "AutoAux1MinuOFFNumericUpDown3"
        Me.AutoAux1MinuOFFNumericUpDown3.Size = New System.Drawing.Size(46, 16)
        Me.AutoAux1MinuOFFNumericUpDown3.TabIndex = 104
        Me.AutoAux1MinuOFFNumericUpDown3.TabStop = False
        Me.AutoAux1MinuOFFNumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTipConnect.SetToolTip(Me.AutoAux1MinuOFFNumericUpDown3, "Delay Equals 3 * Update Time + This Delay Time")
        Me.AutoAux1MinuOFFNumericUpDown3.Value = My.MySettings.Default.AutoAux1AmpsOFFTime
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Navy
        Me.Label8.Location = New System.Drawing.Point(510, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(87, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Wait For Minutes"
        'AutoAux1AmpsOFFNumericUpDown2
        Me.AutoAux1AmpsOFFNumericUpDown2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AutoAux1AmpsOFFNumericUpDown2.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AutoAux1AmpsValueOFF", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AutoAux1AmpsOFFNumericUpDown2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoAux1AmpsOFFNumericUpDown2.Location = New System.Drawing.Point(458, 15)
        Me.AutoAux1AmpsOFFNumericUpDown2.Name = "AutoAux1AmpsOFFNumericUpDown2"
        Me.AutoAux1AmpsOFFNumericUpDown2.Size = New System.Drawing.Size(46, 16)
        Me.AutoAux1AmpsOFFNumericUpDown2.TabIndex = 8
        Me.AutoAux1AmpsOFFNumericUpDown2.TabStop = False
        Me.AutoAux1AmpsOFFNumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTipConnect.SetToolTip(Me.AutoAux1AmpsOFFNumericUpDown2, "Turn ON Aux 1 If  WBjr amps >  (This Amps)")
        Me.AutoAux1AmpsOFFNumericUpDown2.Value = My.MySettings.Default.AutoAux1AmpsValueOFF
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Navy
        Me.Label7.Location = New System.Drawing.Point(390, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "If Amps  <  "
        'AutoAux1AmpsONNumericUpDown1
        Me.AutoAux1AmpsONNumericUpDown1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AutoAux1AmpsONNumericUpDown1.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AutoAux1AmpsValueON", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AutoAux1AmpsONNumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoAux1AmpsONNumericUpDown1.Location = New System.Drawing.Point(228, 15)
        Me.AutoAux1AmpsONNumericUpDown1.Name = "AutoAux1AmpsONNumericUpDown1"
        Me.AutoAux1AmpsONNumericUpDown1.Size = New System.Drawing.Size(46, 16)
        Me.AutoAux1AmpsONNumericUpDown1.TabIndex = 6
        Me.AutoAux1AmpsONNumericUpDown1.TabStop = False
        Me.AutoAux1AmpsONNumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTipConnect.SetToolTip(Me.AutoAux1AmpsONNumericUpDown1, "Turn ON Aux 1 If  WBjr amps >  (This Amps)")
        Me.AutoAux1AmpsONNumericUpDown1.Value = My.MySettings.Default.AutoAux1AmpsValueON
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Navy
        Me.Label6.Location = New System.Drawing.Point(130, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(97, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "On If  WBjr Amps >"
        'C1ControlErrLabel
        Me.C1ControlErrLabel.AutoSize = True
        Me.C1ControlErrLabel.ForeColor = System.Drawing.Color.Yellow
        Me.C1ControlErrLabel.Location = New System.Drawing.Point(19, 77)
        Me.C1ControlErrLabel.MinimumSize = New System.Drawing.Size(50, 14)
        Me.C1ControlErrLabel.Name = "C1ControlErrLabel"
        Me.C1ControlErrLabel.Size = New System.Drawing.Size(50, 14)
        Me.C1ControlErrLabel.TabIndex = 7
        'C1Aux1ContGroupBox
        Me.C1Aux1ContGroupBox.Controls.Add(Me.C1ControlAux1AutoRadio)
        Me.C1Aux1ContGroupBox.Controls.Add(Me.C1ControlAux1OnRadio)
        Me.C1Aux1ContGroupBox.Controls.Add(Me.C1ControlAux1OffRadio)
        Me.C1Aux1ContGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.C1Aux1ContGroupBox.Location = New System.Drawing.Point(20, 17)
        Me.C1Aux1ContGroupBox.Name = "C1Aux1ContGroupBox"
        Me.C1Aux1ContGroupBox.Size = New System.Drawing.Size(153, 54)
        Me.C1Aux1ContGroupBox.TabIndex = 6
        Me.C1Aux1ContGroupBox.TabStop = False
        Me.C1Aux1ContGroupBox.Text = " Aux 1 Manual On Off"
        'C1ControlAux1AutoRadio
        Me.C1ControlAux1AutoRadio.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C1ControlAux1AutoRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1ControlAux1AutoRadio.Location = New System.Drawing.Point(57, 19)
        Me.C1ControlAux1AutoRadio.Name = "C1ControlAux1AutoRadio"
        Me.C1ControlAux1AutoRadio.Size = New System.Drawing.Size(47, 17)
        Me.C1ControlAux1AutoRadio.TabIndex = 6
        Me.C1ControlAux1AutoRadio.TabStop = True
        Me.C1ControlAux1AutoRadio.Text = "Auto"
        Me.C1ControlAux1AutoRadio.UseVisualStyleBackColor = True
        'C1ControlAux1OnRadio
        Me.C1ControlAux1OnRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1ControlAux1OnRadio.Location = New System.Drawing.Point(108, 19)
        Me.C1ControlAux1OnRadio.Name = "C1ControlAux1OnRadio"
        Me.C1ControlAux1OnRadio.Size = New System.Drawing.Size(39, 17)
        Me.C1ControlAux1OnRadio.TabIndex = 5
        Me.C1ControlAux1OnRadio.TabStop = True
        Me.C1ControlAux1OnRadio.Text = "On"
        Me.C1ControlAux1OnRadio.UseVisualStyleBackColor = True
        'C1ControlAux1OffRadio
        Me.C1ControlAux1OffRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1ControlAux1OffRadio.Location = New System.Drawing.Point(6, 19)
        Me.C1ControlAux1OffRadio.Name = "C1ControlAux1OffRadio"
        Me.C1ControlAux1OffRadio.Size = New System.Drawing.Size(45, 17)
        Me.C1ControlAux1OffRadio.TabIndex = 4
        Me.C1ControlAux1OffRadio.TabStop = True
        Me.C1ControlAux1OffRadio.Text = "OFF"
        Me.C1ControlAux1OffRadio.UseVisualStyleBackColor = True
        'C1Aux2ContGroupBox
        Me.C1Aux2ContGroupBox.Controls.Add(Me.C1ControlAux2AutoRadio)
        Me.C1Aux2ContGroupBox.Controls.Add(Me.C1ControlAux2OnRadio)
        Me.C1Aux2ContGroupBox.Controls.Add(Me.C1ControlAux2OffRadio)
        Me.C1Aux2ContGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.C1Aux2ContGroupBox.Location = New System.Drawing.Point(193, 17)
        Me.C1Aux2ContGroupBox.Name = "C1Aux2ContGroupBox"
        Me.C1Aux2ContGroupBox.Size = New System.Drawing.Size(174, 54)
        Me.C1Aux2ContGroupBox.TabIndex = 5
        Me.C1Aux2ContGroupBox.TabStop = False
        Me.C1Aux2ContGroupBox.Text = " Aux  2 Manual On Off"
        'C1ControlAux2AutoRadio
        Me.C1ControlAux2AutoRadio.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.C1ControlAux2AutoRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1ControlAux2AutoRadio.Location = New System.Drawing.Point(56, 20)
        Me.C1ControlAux2AutoRadio.Name = "C1ControlAux2AutoRadio"
        Me.C1ControlAux2AutoRadio.Size = New System.Drawing.Size(47, 17)
        Me.C1ControlAux2AutoRadio.TabIndex = 6
        Me.C1ControlAux2AutoRadio.TabStop = True
        Me.C1ControlAux2AutoRadio.Text = "Auto"
        Me.C1ControlAux2AutoRadio.UseVisualStyleBackColor = True
        'C1ControlAux2OnRadio
        Me.C1ControlAux2OnRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1ControlAux2OnRadio.Location = New System.Drawing.Point(107, 20)
        Me.C1ControlAux2OnRadio.Name = "C1ControlAux2OnRadio"
        Me.C1ControlAux2OnRadio.Size = New System.Drawing.Size(39, 17)
        Me.C1ControlAux2OnRadio.TabIndex = 5
        Me.C1ControlAux2OnRadio.TabStop = True
        Me.C1ControlAux2OnRadio.Text = "On"
        Me.C1ControlAux2OnRadio.UseVisualStyleBackColor = True
        'C1ControlAux2OffRadio
        Me.C1ControlAux2OffRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1ControlAux2OffRadio.Location = New System.Drawing.Point(5, 20)
        Me.C1ControlAux2OffRadio.Name = "C1ControlAux2OffRadio"
        Me.C1ControlAux2OffRadio.Size = New System.Drawing.Size(45, 17)
        Me.C1ControlAux2OffRadio.TabIndex = 4
        Me.C1ControlAux2OffRadio.TabStop = True
        Me.C1ControlAux2OffRadio.Text = "OFF"
        Me.C1ControlAux2OffRadio.UseVisualStyleBackColor = True
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.C1ClearLog4354Button)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox2.Location = New System.Drawing.Point(380, 17)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(137, 54)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Classic Reset Flags"
        'C1ClearLog4354Button
        Me.C1ClearLog4354Button.BackColor = System.Drawing.Color.AliceBlue
        Me.C1ClearLog4354Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1ClearLog4354Button.Location = New System.Drawing.Point(22, 20)
        Me.C1ClearLog4354Button.Name = "C1ClearLog4354Button"
        Me.C1ClearLog4354Button.Size = New System.Drawing.Size(92, 23)
        Me.C1ClearLog4354Button.TabIndex = 0
        Me.C1ClearLog4354Button.Text = "Clear Logs 4354"
        Me.ToolTipConnect.SetToolTip(Me.C1ClearLog4354Button, "Click to Select Log to Clear ")
        Me.C1ClearLog4354Button.UseVisualStyleBackColor = False
        'ObControlGroupBox
        Me.ObControlGroupBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ObControlGroupBox.BackColor = System.Drawing.Color.DarkGray
        Me.ObControlGroupBox.Controls.Add(Me.AutoChargeGroupBox)
        Me.ObControlGroupBox.Controls.Add(Me.ObManualControlsGroupBox)
        Me.ObControlGroupBox.Controls.Add(Me.ObAutoControlsGroupBox)
        Me.ObControlGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObControlGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.ObControlGroupBox.Location = New System.Drawing.Point(3, 140)
        Me.ObControlGroupBox.Name = "ObControlGroupBox"
        Me.ObControlGroupBox.Size = New System.Drawing.Size(706, 204)
        Me.ObControlGroupBox.TabIndex = 1
        Me.ObControlGroupBox.TabStop = False
        Me.ObControlGroupBox.Text = "Outback Controls  For  FX Inverter Only"
        Me.ToolTipConnect.SetToolTip(Me.ObControlGroupBox, "Outback Control Fuctions")
        'AutoChargeGroupBox
        Me.AutoChargeGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.AutoChargeGroupBox.Controls.Add(Me.AutoChargeTimeNumericUpDown)
        Me.AutoChargeGroupBox.Controls.Add(Me.Label5)
        Me.AutoChargeGroupBox.Controls.Add(Me.CharStopLabel6)
        Me.AutoChargeGroupBox.Controls.Add(Me.AutoChrStopVoltNumericUpDown)
        Me.AutoChargeGroupBox.Controls.Add(Me.ChargStartLabel5)
        Me.AutoChargeGroupBox.Controls.Add(Me.AutoChrStartVoltNumericUpDown)
        Me.AutoChargeGroupBox.Controls.Add(Me.AutoOnLabel5)
        Me.AutoChargeGroupBox.Controls.Add(Me.AutoChargeOnCheckBox)
        Me.AutoChargeGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.AutoChargeGroupBox.Location = New System.Drawing.Point(186, 128)
        Me.AutoChargeGroupBox.Name = "AutoChargeGroupBox"
        Me.AutoChargeGroupBox.Size = New System.Drawing.Size(350, 52)
        Me.AutoChargeGroupBox.TabIndex = 4
        Me.AutoChargeGroupBox.TabStop = False
        Me.AutoChargeGroupBox.Text = "Auto Charge Control"
        Me.ToolTipConnect.SetToolTip(Me.AutoChargeGroupBox, "Auto Charge Control")
        'AutoChargeTimeNumericUpDown
        Me.AutoChargeTimeNumericUpDown.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AutoChargeTimeNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AutoChargeTime", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AutoChargeTimeNumericUpDown.DecimalPlaces = 1
        Me.AutoChargeTimeNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoChargeTimeNumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.AutoChargeTimeNumericUpDown.Location = New System.Drawing.Point(298, 32)
        Me.AutoChargeTimeNumericUpDown.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.AutoChargeTimeNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.AutoChargeTimeNumericUpDown.Name = "AutoChargeTimeNumericUpDown"
        Me.AutoChargeTimeNumericUpDown.Size = New System.Drawing.Size(46, 16)
        Me.AutoChargeTimeNumericUpDown.TabIndex = 115
        Me.AutoChargeTimeNumericUpDown.TabStop = False
        Me.AutoChargeTimeNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTipConnect.SetToolTip(Me.AutoChargeTimeNumericUpDown, "Delay Equals 2 * Update Time + This Delay Time")
        Me.AutoChargeTimeNumericUpDown.Value = My.MySettings.Default.AutoChargeTime
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.LightGray
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label5.Location = New System.Drawing.Point(171, 34)
        Me.Label5.Margin = New System.Windows.Forms.Padding(1, 4, 1, 2)
        Me.Label5.MinimumSize = New System.Drawing.Size(40, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(124, 13)
        Me.Label5.TabIndex = 114
        Me.Label5.Text = "And Hold For Min After V"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'CharStopLabel6
        Me.CharStopLabel6.AutoSize = True
        Me.CharStopLabel6.BackColor = System.Drawing.Color.LightGray
        Me.CharStopLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CharStopLabel6.ForeColor = System.Drawing.Color.DarkBlue
        Me.CharStopLabel6.Location = New System.Drawing.Point(62, 33)
        Me.CharStopLabel6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 2)
        Me.CharStopLabel6.MinimumSize = New System.Drawing.Size(56, 0)
        Me.CharStopLabel6.Name = "CharStopLabel6"
        Me.CharStopLabel6.Size = New System.Drawing.Size(56, 13)
        Me.CharStopLabel6.TabIndex = 113
        Me.CharStopLabel6.Text = "Stop if V >"
        Me.CharStopLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'AutoChrStopVoltNumericUpDown
        Me.AutoChrStopVoltNumericUpDown.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AutoChrStopVoltNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AutoChargeStopVolts", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AutoChrStopVoltNumericUpDown.DecimalPlaces = 1
        Me.AutoChrStopVoltNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoChrStopVoltNumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.AutoChrStopVoltNumericUpDown.Location = New System.Drawing.Point(120, 32)
        Me.AutoChrStopVoltNumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.AutoChrStopVoltNumericUpDown.Minimum = New Decimal(New Integer() {125, 0, 0, 65536})
        Me.AutoChrStopVoltNumericUpDown.Name = "AutoChrStopVoltNumericUpDown"
        Me.AutoChrStopVoltNumericUpDown.Size = New System.Drawing.Size(46, 16)
        Me.AutoChrStopVoltNumericUpDown.TabIndex = 112
        Me.AutoChrStopVoltNumericUpDown.TabStop = False
        Me.AutoChrStopVoltNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTipConnect.SetToolTip(Me.AutoChrStopVoltNumericUpDown, "FX Battery Volts To Stop Charger At")
        Me.AutoChrStopVoltNumericUpDown.Value = My.MySettings.Default.AutoChargeStopVolts
        'ChargStartLabel5
        Me.ChargStartLabel5.AutoSize = True
        Me.ChargStartLabel5.BackColor = System.Drawing.Color.LightGray
        Me.ChargStartLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChargStartLabel5.ForeColor = System.Drawing.Color.DarkBlue
        Me.ChargStartLabel5.Location = New System.Drawing.Point(142, 14)
        Me.ChargStartLabel5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 2)
        Me.ChargStartLabel5.MinimumSize = New System.Drawing.Size(56, 0)
        Me.ChargStartLabel5.Name = "ChargStartLabel5"
        Me.ChargStartLabel5.Size = New System.Drawing.Size(56, 13)
        Me.ChargStartLabel5.TabIndex = 111
        Me.ChargStartLabel5.Text = "Chrg if V <"
        Me.ChargStartLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'AutoChrStartVoltNumericUpDown
        Me.AutoChrStartVoltNumericUpDown.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AutoChrStartVoltNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AutoChargeStartVolts", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AutoChrStartVoltNumericUpDown.DecimalPlaces = 1
        Me.AutoChrStartVoltNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoChrStartVoltNumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.AutoChrStartVoltNumericUpDown.Location = New System.Drawing.Point(202, 12)
        Me.AutoChrStartVoltNumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.AutoChrStartVoltNumericUpDown.Minimum = New Decimal(New Integer() {11, 0, 0, 0})
        Me.AutoChrStartVoltNumericUpDown.Name = "AutoChrStartVoltNumericUpDown"
        Me.AutoChrStartVoltNumericUpDown.Size = New System.Drawing.Size(46, 16)
        Me.AutoChrStartVoltNumericUpDown.TabIndex = 110
        Me.AutoChrStartVoltNumericUpDown.TabStop = False
        Me.AutoChrStartVoltNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTipConnect.SetToolTip(Me.AutoChrStartVoltNumericUpDown, "FX Battery Volts To Start Charger At" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  If AC is Available")
        Me.AutoChrStartVoltNumericUpDown.Value = My.MySettings.Default.AutoChargeStartVolts
        'AutoOnLabel5
        Me.AutoOnLabel5.AutoSize = True
        Me.AutoOnLabel5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoOnLabel5.Location = New System.Drawing.Point(3, 18)
        Me.AutoOnLabel5.Name = "AutoOnLabel5"
        Me.AutoOnLabel5.Size = New System.Drawing.Size(80, 14)
        Me.AutoOnLabel5.TabIndex = 109
        Me.AutoOnLabel5.Text = "Use Auto Chr"
        'AutoChargeOnCheckBox
        Me.AutoChargeOnCheckBox.AutoSize = True
        Me.AutoChargeOnCheckBox.Checked = My.MySettings.Default.AutoChargeOnChec
        Me.AutoChargeOnCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AutoChargeOnChec", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AutoChargeOnCheckBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoChargeOnCheckBox.Location = New System.Drawing.Point(25, 33)
        Me.AutoChargeOnCheckBox.Name = "AutoChargeOnCheckBox"
        Me.AutoChargeOnCheckBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AutoChargeOnCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.AutoChargeOnCheckBox.TabIndex = 108
        Me.AutoChargeOnCheckBox.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.AutoChargeOnCheckBox.UseVisualStyleBackColor = True
        'ObManualControlsGroupBox
        Me.ObManualControlsGroupBox.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.ObManualControlsGroupBox.Controls.Add(Me.ObGroupBoxUseAc)
        Me.ObManualControlsGroupBox.Controls.Add(Me.testLabel1)
        Me.ObManualControlsGroupBox.Controls.Add(Me.ObGroupBoxCharge)
        Me.ObManualControlsGroupBox.Controls.Add(Me.ObGroupBoxInverter)
        Me.ObManualControlsGroupBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.ObManualControlsGroupBox.Location = New System.Drawing.Point(8, 22)
        Me.ObManualControlsGroupBox.Name = "ObManualControlsGroupBox"
        Me.ObManualControlsGroupBox.Size = New System.Drawing.Size(165, 174)
        Me.ObManualControlsGroupBox.TabIndex = 5
        Me.ObManualControlsGroupBox.TabStop = False
        Me.ObManualControlsGroupBox.Text = "Manual Control Only"
        'ObGroupBoxUseAc
        Me.ObGroupBoxUseAc.Controls.Add(Me.ObUseAcNoRadio)
        Me.ObGroupBoxUseAc.Controls.Add(Me.ObUseAcYesRadio)
        Me.ObGroupBoxUseAc.ForeColor = System.Drawing.Color.Navy
        Me.ObGroupBoxUseAc.Location = New System.Drawing.Point(6, 18)
        Me.ObGroupBoxUseAc.Name = "ObGroupBoxUseAc"
        Me.ObGroupBoxUseAc.Size = New System.Drawing.Size(88, 49)
        Me.ObGroupBoxUseAc.TabIndex = 0
        Me.ObGroupBoxUseAc.TabStop = False
        Me.ObGroupBoxUseAc.Text = "FX Use AC"
        Me.ToolTipConnect.SetToolTip(Me.ObGroupBoxUseAc, "Change Use AC Yes/No")
        'ObUseAcNoRadio
        Me.ObUseAcNoRadio.AutoSize = True
        Me.ObUseAcNoRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObUseAcNoRadio.Location = New System.Drawing.Point(15, 30)
        Me.ObUseAcNoRadio.Name = "ObUseAcNoRadio"
        Me.ObUseAcNoRadio.Size = New System.Drawing.Size(39, 17)
        Me.ObUseAcNoRadio.TabIndex = 1
        Me.ObUseAcNoRadio.TabStop = True
        Me.ObUseAcNoRadio.Text = "No"
        Me.ObUseAcNoRadio.UseVisualStyleBackColor = True
        'ObUseAcYesRadio
        Me.ObUseAcYesRadio.AutoSize = True
        Me.ObUseAcYesRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObUseAcYesRadio.Location = New System.Drawing.Point(15, 13)
        Me.ObUseAcYesRadio.Name = "ObUseAcYesRadio"
        Me.ObUseAcYesRadio.Size = New System.Drawing.Size(43, 17)
        Me.ObUseAcYesRadio.TabIndex = 0
        Me.ObUseAcYesRadio.TabStop = True
        Me.ObUseAcYesRadio.Text = "Yes"
        Me.ObUseAcYesRadio.UseVisualStyleBackColor = True
        'testLabel1
        Me.testLabel1.AutoSize = True
        Me.testLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testLabel1.ForeColor = System.Drawing.Color.Yellow
        Me.testLabel1.Location = New System.Drawing.Point(11, 76)
        Me.testLabel1.Name = "testLabel1"
        Me.testLabel1.Size = New System.Drawing.Size(0, 13)
        Me.testLabel1.TabIndex = 2
        'ObGroupBoxCharge
        Me.ObGroupBoxCharge.Controls.Add(Me.ObChargeAutoRadio)
        Me.ObGroupBoxCharge.Controls.Add(Me.ObChargeOnRadio)
        Me.ObGroupBoxCharge.Controls.Add(Me.ObChargeOffRadio)
        Me.ObGroupBoxCharge.ForeColor = System.Drawing.Color.Navy
        Me.ObGroupBoxCharge.Location = New System.Drawing.Point(6, 93)
        Me.ObGroupBoxCharge.Name = "ObGroupBoxCharge"
        Me.ObGroupBoxCharge.Size = New System.Drawing.Size(153, 33)
        Me.ObGroupBoxCharge.TabIndex = 1
        Me.ObGroupBoxCharge.TabStop = False
        Me.ObGroupBoxCharge.Text = "FX Charger Mode"
        Me.ToolTipConnect.SetToolTip(Me.ObGroupBoxCharge, "Change FX Charger Mode")
        'ObChargeAutoRadio
        Me.ObChargeAutoRadio.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ObChargeAutoRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObChargeAutoRadio.Location = New System.Drawing.Point(57, 14)
        Me.ObChargeAutoRadio.Name = "ObChargeAutoRadio"
        Me.ObChargeAutoRadio.Size = New System.Drawing.Size(47, 17)
        Me.ObChargeAutoRadio.TabIndex = 3
        Me.ObChargeAutoRadio.TabStop = True
        Me.ObChargeAutoRadio.Text = "Auto"
        Me.ObChargeAutoRadio.UseVisualStyleBackColor = True
        'ObChargeOnRadio
        Me.ObChargeOnRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObChargeOnRadio.Location = New System.Drawing.Point(108, 14)
        Me.ObChargeOnRadio.Name = "ObChargeOnRadio"
        Me.ObChargeOnRadio.Size = New System.Drawing.Size(39, 17)
        Me.ObChargeOnRadio.TabIndex = 2
        Me.ObChargeOnRadio.TabStop = True
        Me.ObChargeOnRadio.Text = "On"
        Me.ObChargeOnRadio.UseVisualStyleBackColor = True
        'ObChargeOffRadio
        Me.ObChargeOffRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObChargeOffRadio.Location = New System.Drawing.Point(6, 14)
        Me.ObChargeOffRadio.Name = "ObChargeOffRadio"
        Me.ObChargeOffRadio.Size = New System.Drawing.Size(45, 17)
        Me.ObChargeOffRadio.TabIndex = 1
        Me.ObChargeOffRadio.TabStop = True
        Me.ObChargeOffRadio.Text = "OFF"
        Me.ObChargeOffRadio.UseVisualStyleBackColor = True
        'ObGroupBoxInverter
        Me.ObGroupBoxInverter.Controls.Add(Me.ObInverterSearchRadio)
        Me.ObGroupBoxInverter.Controls.Add(Me.ObInverterOnRadio)
        Me.ObGroupBoxInverter.Controls.Add(Me.ObInverterOffRadio)
        Me.ObGroupBoxInverter.ForeColor = System.Drawing.Color.Navy
        Me.ObGroupBoxInverter.Location = New System.Drawing.Point(5, 132)
        Me.ObGroupBoxInverter.Name = "ObGroupBoxInverter"
        Me.ObGroupBoxInverter.Size = New System.Drawing.Size(154, 36)
        Me.ObGroupBoxInverter.TabIndex = 2
        Me.ObGroupBoxInverter.TabStop = False
        Me.ObGroupBoxInverter.Text = "FX Inverter Mode"
        Me.ToolTipConnect.SetToolTip(Me.ObGroupBoxInverter, "Change FX Inverter Mode")
        'ObInverterSearchRadio
        Me.ObInverterSearchRadio.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ObInverterSearchRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObInverterSearchRadio.Location = New System.Drawing.Point(88, 14)
        Me.ObInverterSearchRadio.Name = "ObInverterSearchRadio"
        Me.ObInverterSearchRadio.Size = New System.Drawing.Size(59, 17)
        Me.ObInverterSearchRadio.TabIndex = 3
        Me.ObInverterSearchRadio.TabStop = True
        Me.ObInverterSearchRadio.Text = "Search"
        Me.ObInverterSearchRadio.UseVisualStyleBackColor = True
        'ObInverterOnRadio
        Me.ObInverterOnRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObInverterOnRadio.Location = New System.Drawing.Point(49, 14)
        Me.ObInverterOnRadio.Name = "ObInverterOnRadio"
        Me.ObInverterOnRadio.Size = New System.Drawing.Size(39, 17)
        Me.ObInverterOnRadio.TabIndex = 2
        Me.ObInverterOnRadio.TabStop = True
        Me.ObInverterOnRadio.Text = "On"
        Me.ObInverterOnRadio.UseVisualStyleBackColor = True
        'ObInverterOffRadio
        Me.ObInverterOffRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObInverterOffRadio.Location = New System.Drawing.Point(6, 14)
        Me.ObInverterOffRadio.Name = "ObInverterOffRadio"
        Me.ObInverterOffRadio.Size = New System.Drawing.Size(45, 17)
        Me.ObInverterOffRadio.TabIndex = 1
        Me.ObInverterOffRadio.TabStop = True
        Me.ObInverterOffRadio.Text = "OFF"
        Me.ObInverterOffRadio.UseVisualStyleBackColor = True
        'ObAutoControlsGroupBox
        Me.ObAutoControlsGroupBox.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.ObAutoControlsGroupBox.Controls.Add(Me.AutoUseACGroupBox)
        Me.ObAutoControlsGroupBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.ObAutoControlsGroupBox.Location = New System.Drawing.Point(178, 22)
        Me.ObAutoControlsGroupBox.Name = "ObAutoControlsGroupBox"
        Me.ObAutoControlsGroupBox.Size = New System.Drawing.Size(522, 174)
        Me.ObAutoControlsGroupBox.TabIndex = 6
        Me.ObAutoControlsGroupBox.TabStop = False
        Me.ObAutoControlsGroupBox.Text = "Auto Control Only"
        'AutoUseACGroupBox
        Me.AutoUseACGroupBox.Controls.Add(Me.ObBatVLabel)
        Me.AutoUseACGroupBox.Controls.Add(Me.NotInFloatLabel)
        Me.AutoUseACGroupBox.Controls.Add(Me.ObUseAC_ACPresentCheck)
        Me.AutoUseACGroupBox.Controls.Add(Me.ObAcUseAutoCheckBox)
        Me.AutoUseACGroupBox.Controls.Add(Me.ObUseACInFloatCheck)
        Me.AutoUseACGroupBox.Controls.Add(Me.NumericUpDownUseDelay)
        Me.AutoUseACGroupBox.Controls.Add(Me.Label4)
        Me.AutoUseACGroupBox.Controls.Add(Me.NumericUpDownNoUseDelay)
        Me.AutoUseACGroupBox.Controls.Add(Me.Label3)
        Me.AutoUseACGroupBox.Controls.Add(Me.Label2)
        Me.AutoUseACGroupBox.Controls.Add(Me.Label1)
        Me.AutoUseACGroupBox.Controls.Add(Me.NumericUpDownOffVoltBat)
        Me.AutoUseACGroupBox.Controls.Add(Me.NumericUpDownOnVoltBat)
        Me.AutoUseACGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.AutoUseACGroupBox.Location = New System.Drawing.Point(6, 18)
        Me.AutoUseACGroupBox.Name = "AutoUseACGroupBox"
        Me.AutoUseACGroupBox.Size = New System.Drawing.Size(510, 82)
        Me.AutoUseACGroupBox.TabIndex = 3
        Me.AutoUseACGroupBox.TabStop = False
        Me.AutoUseACGroupBox.Text = "FX Auto Use AC Control"
        'ObBatVLabel
        Me.ObBatVLabel.AutoSize = True
        Me.ObBatVLabel.Location = New System.Drawing.Point(183, 13)
        Me.ObBatVLabel.Name = "ObBatVLabel"
        Me.ObBatVLabel.Size = New System.Drawing.Size(0, 13)
        Me.ObBatVLabel.TabIndex = 110
        'NotInFloatLabel
        Me.NotInFloatLabel.AutoSize = True
        Me.NotInFloatLabel.BackColor = System.Drawing.Color.LightGray
        Me.NotInFloatLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotInFloatLabel.ForeColor = System.Drawing.Color.DarkBlue
        Me.NotInFloatLabel.Location = New System.Drawing.Point(160, 58)
        Me.NotInFloatLabel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 2)
        Me.NotInFloatLabel.MinimumSize = New System.Drawing.Size(56, 0)
        Me.NotInFloatLabel.Name = "NotInFloatLabel"
        Me.NotInFloatLabel.Size = New System.Drawing.Size(57, 13)
        Me.NotInFloatLabel.TabIndex = 109
        Me.NotInFloatLabel.Text = "Or Resting"
        Me.NotInFloatLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NotInFloatLabel.Visible = False
        'ObUseAC_ACPresentCheck
        Me.ObUseAC_ACPresentCheck.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ObUseAC_ACPresentCheck.AutoSize = True
        Me.ObUseAC_ACPresentCheck.BackColor = System.Drawing.Color.LightGray
        Me.ObUseAC_ACPresentCheck.Checked = My.MySettings.Default.AutoUseAC_ACPresentCheck
        Me.ObUseAC_ACPresentCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ObUseAC_ACPresentCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AutoUseAC_ACPresentCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ObUseAC_ACPresentCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObUseAC_ACPresentCheck.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObUseAC_ACPresentCheck.Location = New System.Drawing.Point(233, 56)
        Me.ObUseAC_ACPresentCheck.Name = "ObUseAC_ACPresentCheck"
        Me.ObUseAC_ACPresentCheck.Size = New System.Drawing.Size(109, 17)
        Me.ObUseAC_ACPresentCheck.TabIndex = 108
        Me.ObUseAC_ACPresentCheck.Text = "And AC IsPresent"
        Me.ObUseAC_ACPresentCheck.UseVisualStyleBackColor = False
        'ObAcUseAutoCheckBox
        Me.ObAcUseAutoCheckBox.AutoSize = True
        Me.ObAcUseAutoCheckBox.Checked = My.MySettings.Default.AutoAcUseAutoOnOffCheck
        Me.ObAcUseAutoCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AutoAcUseAutoOnOffCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ObAcUseAutoCheckBox.Location = New System.Drawing.Point(14, 15)
        Me.ObAcUseAutoCheckBox.Name = "ObAcUseAutoCheckBox"
        Me.ObAcUseAutoCheckBox.Size = New System.Drawing.Size(115, 17)
        Me.ObAcUseAutoCheckBox.TabIndex = 107
        Me.ObAcUseAutoCheckBox.Text = "UseAc Auto ON"
        Me.ObAcUseAutoCheckBox.UseVisualStyleBackColor = True
        'ObUseACInFloatCheck
        Me.ObUseACInFloatCheck.AutoSize = True
        Me.ObUseACInFloatCheck.BackColor = System.Drawing.Color.LightGray
        Me.ObUseACInFloatCheck.Checked = My.MySettings.Default.AutoAcUseIsInFloatCheck
        Me.ObUseACInFloatCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AutoAcUseIsInFloatCheck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ObUseACInFloatCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObUseACInFloatCheck.ForeColor = System.Drawing.Color.DarkBlue
        Me.ObUseACInFloatCheck.Location = New System.Drawing.Point(212, 33)
        Me.ObUseACInFloatCheck.Name = "ObUseACInFloatCheck"
        Me.ObUseACInFloatCheck.Size = New System.Drawing.Size(82, 17)
        Me.ObUseACInFloatCheck.TabIndex = 106
        Me.ObUseACInFloatCheck.Text = "And in Float"
        Me.ObUseACInFloatCheck.UseVisualStyleBackColor = False
        'NumericUpDownUseDelay
        Me.NumericUpDownUseDelay.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDownUseDelay.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AutoAcUseYesDelay", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownUseDelay.DecimalPlaces = 1
        Me.NumericUpDownUseDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownUseDelay.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownUseDelay.Location = New System.Drawing.Point(443, 55)
        Me.NumericUpDownUseDelay.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDownUseDelay.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownUseDelay.Name = "NumericUpDownUseDelay"
        Me.NumericUpDownUseDelay.Size = New System.Drawing.Size(46, 16)
        Me.NumericUpDownUseDelay.TabIndex = 105
        Me.NumericUpDownUseDelay.TabStop = False
        Me.NumericUpDownUseDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTipConnect.SetToolTip(Me.NumericUpDownUseDelay, "Delay Equals 3 * Update Time + This Delay Time")
        Me.NumericUpDownUseDelay.Value = My.MySettings.Default.AutoAcUseYesDelay
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.LightGray
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label4.Location = New System.Drawing.Point(348, 58)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 2)
        Me.Label4.MinimumSize = New System.Drawing.Size(56, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 13)
        Me.Label4.TabIndex = 104
        Me.Label4.Text = "Yes if V < for Min"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'NumericUpDownNoUseDelay
        Me.NumericUpDownNoUseDelay.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDownNoUseDelay.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AutoAcUseNoDelay", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownNoUseDelay.DecimalPlaces = 1
        Me.NumericUpDownNoUseDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownNoUseDelay.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownNoUseDelay.Location = New System.Drawing.Point(443, 33)
        Me.NumericUpDownNoUseDelay.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDownNoUseDelay.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownNoUseDelay.Name = "NumericUpDownNoUseDelay"
        Me.NumericUpDownNoUseDelay.Size = New System.Drawing.Size(46, 16)
        Me.NumericUpDownNoUseDelay.TabIndex = 103
        Me.NumericUpDownNoUseDelay.TabStop = False
        Me.NumericUpDownNoUseDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTipConnect.SetToolTip(Me.NumericUpDownNoUseDelay, "Delay Equals 3 * Update Time + This Delay Time")
        Me.NumericUpDownNoUseDelay.Value = My.MySettings.Default.AutoAcUseNoDelay
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.LightGray
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label3.Location = New System.Drawing.Point(297, 35)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 2)
        Me.Label3.MinimumSize = New System.Drawing.Size(56, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(142, 13)
        Me.Label3.TabIndex = 102
        Me.Label3.Text = "And At  Volts For,  Delay Min"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.LightGray
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label2.Location = New System.Drawing.Point(6, 58)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 2)
        Me.Label2.MinimumSize = New System.Drawing.Size(56, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 13)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = " Use AC if BatV <"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.LightGray
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1.Location = New System.Drawing.Point(6, 36)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 2)
        Me.Label1.MinimumSize = New System.Drawing.Size(56, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 13)
        Me.Label1.TabIndex = 100
        Me.Label1.Text = "Drop AC Use if FX  BatV is  >"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'NumericUpDownOffVoltBat
        Me.NumericUpDownOffVoltBat.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDownOffVoltBat.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AutoAcBatVLess", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownOffVoltBat.DecimalPlaces = 1
        Me.NumericUpDownOffVoltBat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownOffVoltBat.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownOffVoltBat.Location = New System.Drawing.Point(102, 56)
        Me.NumericUpDownOffVoltBat.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDownOffVoltBat.Name = "NumericUpDownOffVoltBat"
        Me.NumericUpDownOffVoltBat.Size = New System.Drawing.Size(46, 16)
        Me.NumericUpDownOffVoltBat.TabIndex = 6
        Me.NumericUpDownOffVoltBat.TabStop = False
        Me.NumericUpDownOffVoltBat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTipConnect.SetToolTip(Me.NumericUpDownOffVoltBat, "AC Use, if FX  BatV is  < This Volts")
        Me.NumericUpDownOffVoltBat.Value = My.MySettings.Default.AutoAcBatVLess
        'NumericUpDownOnVoltBat
        Me.NumericUpDownOnVoltBat.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDownOnVoltBat.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AutoAcBatVMore", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownOnVoltBat.DecimalPlaces = 1
        Me.NumericUpDownOnVoltBat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownOnVoltBat.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownOnVoltBat.Location = New System.Drawing.Point(158, 35)
        Me.NumericUpDownOnVoltBat.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDownOnVoltBat.Name = "NumericUpDownOnVoltBat"
        Me.NumericUpDownOnVoltBat.Size = New System.Drawing.Size(46, 16)
        Me.NumericUpDownOnVoltBat.TabIndex = 5
        Me.NumericUpDownOnVoltBat.TabStop = False
        Me.NumericUpDownOnVoltBat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTipConnect.SetToolTip(Me.NumericUpDownOnVoltBat, "Drop AC Use if FX  BatV is  > This Volts")
        Me.NumericUpDownOnVoltBat.Value = My.MySettings.Default.AutoAcBatVMore
        'TableLayoutPanel3
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.99999!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel1, 1, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 572)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(706, 37)
        Me.TableLayoutPanel3.TabIndex = 4
        'MessageTextLabel
        Me.MessageTextLabel.AutoSize = True
        Me.MessageTextLabel.BackColor = System.Drawing.Color.Transparent
        Me.MessageTextLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageTextLabel.ForeColor = System.Drawing.Color.Red
        Me.MessageTextLabel.Location = New System.Drawing.Point(3, 612)
        Me.MessageTextLabel.MinimumSize = New System.Drawing.Size(31, 30)
        Me.MessageTextLabel.Name = "MessageTextLabel"
        Me.MessageTextLabel.Size = New System.Drawing.Size(31, 30)
        Me.MessageTextLabel.TabIndex = 9
        Me.MessageTextLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'ToolTipConnect
        Me.ToolTipConnect.AutomaticDelay = 0
        Me.ToolTipConnect.AutoPopDelay = 2500
        Me.ToolTipConnect.InitialDelay = 150
        Me.ToolTipConnect.IsBalloon = True
        Me.ToolTipConnect.ReshowDelay = 1
        Me.ToolTipConnect.ShowAlways = True
        'DeviceControlDialog
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BackgroundImage = My.Resources.Resources.Bluetool2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(821, 608)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(850, 640)
        Me.MinimizeBox = False
        Me.Name = "DeviceControlDialog"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Device Control"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout
        Me.C3ControlGroupBox.ResumeLayout(false)
        Me.C3ControlGroupBox.PerformLayout
        Me.C3Aux1ContGroupBox.ResumeLayout(false)
        Me.C3Aux2ContGroupBox.ResumeLayout(false)
        Me.GroupBox4.ResumeLayout(false)
        Me.C2ControlGroupBox.ResumeLayout(false)
        Me.C2ControlGroupBox.PerformLayout
        Me.C2Aux1ContGroupBox.ResumeLayout(false)
        Me.C2Aux2ContGroupBox.ResumeLayout(false)
        Me.GroupBox3.ResumeLayout(false)
        Me.C1ControlGroupBox.ResumeLayout(false)
        Me.C1ControlGroupBox.PerformLayout
        Me.Aux1AutoControllGroupBox.ResumeLayout(false)
        Me.Aux1AutoControllGroupBox.PerformLayout
        CType(Me.AutoAux1MinuOFFNumericUpDown3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.AutoAux1AmpsOFFNumericUpDown2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.AutoAux1AmpsONNumericUpDown1,System.ComponentModel.ISupportInitialize).EndInit
        Me.C1Aux1ContGroupBox.ResumeLayout(false)
        Me.C1Aux2ContGroupBox.ResumeLayout(false)
        Me.GroupBox2.ResumeLayout(false)
        Me.ObControlGroupBox.ResumeLayout(false)
        Me.AutoChargeGroupBox.ResumeLayout(false)
        Me.AutoChargeGroupBox.PerformLayout
        CType(Me.AutoChargeTimeNumericUpDown,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.AutoChrStopVoltNumericUpDown,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.AutoChrStartVoltNumericUpDown,System.ComponentModel.ISupportInitialize).EndInit
        Me.ObManualControlsGroupBox.ResumeLayout(false)
        Me.ObManualControlsGroupBox.PerformLayout
        Me.ObGroupBoxUseAc.ResumeLayout(false)
        Me.ObGroupBoxUseAc.PerformLayout
        Me.ObGroupBoxCharge.ResumeLayout(false)
        Me.ObGroupBoxInverter.ResumeLayout(false)
        Me.ObAutoControlsGroupBox.ResumeLayout(false)
        Me.AutoUseACGroupBox.ResumeLayout(false)
        Me.AutoUseACGroupBox.PerformLayout
        CType(Me.NumericUpDownUseDelay,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownNoUseDelay,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownOffVoltBat,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownOnVoltBat,System.ComponentModel.ISupportInitialize).EndInit
        Me.TableLayoutPanel3.ResumeLayout(false)
        Me.TableLayoutPanel3.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub

End Class
