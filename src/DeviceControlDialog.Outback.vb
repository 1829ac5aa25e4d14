' Builds and drives a dialog with controls for up to three Classic controllers and, when the
' settings enable it, an Outback AXS/FX group. On load the form grows by the height of each
' visible group box, the AXS address is resolved and connected once, and UpDateFormDisplay reads
' the device blocks and sets the use-AC, charger and inverter radios from a status register. Each
' Outback radio has two handlers: CheckedChanged marks a pending change only while isInitialised
' is True, and MouseClick then sends the write through Change_UseAC, ChangeCharge_Mode or
' Change_Inverter_Mode. Each writer reports its result in MessageTextLabel and rereads the device
' when the write does not return 1.
Partial Public Class DeviceControlDialog
    Inherits System.Windows.Forms.Form
    'Control Outback Dialog


    Private Sub DeviceControlDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Controller 1 is always updated, whatever the settings say.
        UpdateAux12RadioButtons(1, ReturnedRegisters1(63))

        ' Base size with only the Controller 1 box; each optional group box shown below adds its
        ' own height to both the form and TableLayoutPanel2, so an Outback box 100 high plus a
        ' second Classic box 120 high would give a form of 440 and a panel of 424.
        Me.Height = 220

        C1ControlGroupBox.Text = My.Settings.Classic1Name & "  Classic Controls"

        TableLayoutPanel2.Height = 204

        If My.Settings.AddOutbackAXSFXCheck = True Then
            ObControlGroupBox.Visible = True
            TableLayoutPanel2.Height = TableLayoutPanel2.Height + ObControlGroupBox.Height
            Me.Height = Me.Height + ObControlGroupBox.Height
        Else
            ' With the Outback box hidden, both auto check boxes are cleared so no automatic
            ' Outback option stays selected out of view.
            AutoChargeOnCheckBox.Checked = False
            ObAcUseAutoCheckBox.Checked = False
            ObControlGroupBox.Visible = False
        End If

        If My.Settings.AddSecondClassic_Check = True Then
            C2ControlGroupBox.Visible = True
            C2ControlGroupBox.Text = My.Settings.Classic2Name & " Classic Controls"
            TableLayoutPanel2.Height = TableLayoutPanel2.Height + C2ControlGroupBox.Height
            Me.Height = Me.Height + C2ControlGroupBox.Height
            ' The second controller's radios are filled from element 63 of its own register array,
            ' the same way Controller 1's are.
            UpdateAux12RadioButtons(2, ReturnedRegisters2(63))
        Else
            C2ControlGroupBox.Visible = False
        End If


        If My.Settings.AddThirdClassic_Check = True Then
            C3ControlGroupBox.Visible = True
            C3ControlGroupBox.Text = My.Settings.Classic3Name & "  Classic Controls"
            TableLayoutPanel2.Height = TableLayoutPanel2.Height + C3ControlGroupBox.Height
            Me.Height = Me.Height + C3ControlGroupBox.Height
            UpdateAux12RadioButtons(3, ReturnedRegisters3(63))
        Else
            C3ControlGroupBox.Visible = False
        End If


        ' The label starts from the saved setting; at run time ObUseACInFloatCheck_CheckedChanged
        ' drives the same label.
        If My.Settings.AutoAcUseIsInFloatCheck = True Then
            NotInFloatLabel.Visible = True
        Else
            NotInFloatLabel.Visible = False
        End If


        If My.Settings.CL1WbJrInst = True Then
            Aux1AutoControllGroupBox.Visible = True
        Else
            ' AutoUseC1Aux1Chec is unchecked whenever its group is hidden, so it cannot stay
            ' selected while invisible.
            AutoUseC1Aux1Chec.Checked = False
            Aux1AutoControllGroupBox.Visible = False
        End If


        If My.Settings.AddOutbackAXSFXCheck = True Then

            ' A setting that is already a literal IP skips DNS; otherwise the name is resolved
            ' and, on success, axsipAddress is replaced by the resolved address.
            Dim ValidIp As Boolean = IsValidIPAddress(axsipAddress)

            If Not ValidIp Then
                'Lets Look up the IP address by the name provided
                Dim ResolvedIp As String = DnsLookup(axsipAddress)

                ValidIp = IsValidIPAddress(ResolvedIp)
                If ValidIp Then
                    axsipAddress = ResolvedIp
                Else
                    ' On a failed lookup the Outback connection and first refresh are skipped;
                    ' isInitialised is set before leaving so the Classic controls still respond.
                    MyDialogBoxForm.MyDialogBoxMsg = "Requested Remote Device Address " & axsipAddress & ":" & axstcpPort & "  Dns lookup Failed,  Check Settings, Ip Address " & Chr(13) & DnsErrorText
                    MyDialogBoxForm.MyDialogBoxType = 3
                    MyDialogBoxForm.ShowDialog()
                    isInitialised = True
                    Exit Sub
                End If
            End If

            ' The connection is made only when mainAXSconnected is False; if it is already True
            ' the form goes straight to the refresh.
            If mainAXSconnected = False Then
                Try
                    Dim BlockCount As Integer = ConnectOutbackAXS(AXS_Ip, AXS_Port)
                    ' A return of 1 or more is the block count. The message lists -1 and -2, and 0
                    ' also counts as a failure. Each failure path sets isInitialised, so the Classic
                    ' controls still answer, and leaves.
                    If BlockCount >= 1 Then  'Device connected and ready
                        mainAXSconnected = True
                        ' Stores the block count reported by the connect call.
                        BlocksFound = BlockCount
                    Else
                        MyDialogBoxForm.MyDialogBoxMsg = "Failed To Connect To Outback AXS, " & BlockCount & System.Environment.NewLine & _
                       "-1 = Connection failed: bad ip or port ?" & System.Environment.NewLine & _
                       "-2 = Outback AXS Device Not Detected at ip and/or port!" & System.Environment.NewLine & _
                       " Please Check Settings and or Try Again"
                        MyDialogBoxForm.MyDialogBoxType = 3
                        MyDialogBoxForm.ShowDialog()
                        isInitialised = True
                        Exit Sub
                    End If

                Catch Ex As Exception
                    ' An exception during connect is handled like a failed return: message,
                    ' isInitialised set, and no refresh.
                    MyDialogBoxForm.MyDialogBoxMsg = "conection Error MainUpdate, ErrorCode: " & Ex.Message
                    MyDialogBoxForm.MyDialogBoxType = 3
                    MyDialogBoxForm.ShowDialog()
                    isInitialised = True
                    Exit Sub
                End Try
            End If
            ' LoadForm_Update selects the first-load branch in UpDateFormDisplay, which sets the
            ' charger radios from the float and auto bits; it is cleared right after so later
            ' refreshes take the other branch.
            LoadForm_Update = True
            UpDateFormDisplay()
            LoadForm_Update = False
        End If


        isInitialised = True

    End Sub

    Private Sub UpDateFormDisplay()
        ' Cleared while the radios are set from device data, so the CheckedChanged handlers do not
        ' treat these programmatic changes as operator changes. Set again when the refresh ends,
        ' also after a read error, which leaves the radios as they were.
        isInitialised = False

        Dim BlockArray As System.Array
        Dim Charger_Mode As UInt16
        Dim Mate_Info_Reg As UInt16 = 0
        Charger_Mode = Nothing

        ' Reads all AXS blocks first; only a result of 410 is treated as a good read, and any
        ' other value shows an error dialog with that code and leaves the radios unchanged.
        Dim err As Integer = UpdateAxsDataClass.UpdateAllAxsData()

        ' BlockArray is fetched before err is checked, but its elements are only read inside the
        ' 410 branch.
        BlockArray = AsxGetBlockArrayName(FirstInverter_Data_BlockNum)

        If err = 410 Then

            ' Element 24 of the first inverter block drives the main window's AC LED: 1 gives
            ' green, any other value red.
            UseingAC = BlockArray(24).RawData


            If UseingAC = 1 Then
                ProgramMain.AutoAcStatePictureBox.Image = My.Resources.led_green
            Else
                ProgramMain.AutoAcStatePictureBox.Image = My.Resources.led_red
            End If


            ' Element 13 of the same block is kept as Charger_Mode before BlockArray is reused for
            ' the control block.
            Charger_Mode = BlockArray(13).RawData

            BlockArray = AsxGetBlockArrayName(OB_Control_Block)

            ' Element 11 of the control block is the bit field decoded below.
            Mate_Info_Reg = BlockArray(11).RawData

            ObBatVLabel.Text = "Current FX Bat V " & ObBatV

            ' Each flag is the register masked with one bit and converted to Boolean, so any
            ' non-zero result is True; a register of 772 (bits 2, 8 and 9) gives Useing_AC_Bit,
            ' ChargeAuto and ChargeFloat True and all the others False.
            Dim Useing_AC_Bit As Boolean = Mate_Info_Reg And 4 'Bit 2 Is Using Utility
            Dim ChargeOff As Boolean = Mate_Info_Reg And 1    'bit 0 charger disabled
            Dim ChargeOn As Boolean = Mate_Info_Reg And 2    'bit 1 charger enabled
            Dim ChargeAuto As Boolean = Mate_Info_Reg And 256    'bit 8 charger auto enabled
            Dim ChargeFloat As Boolean = Mate_Info_Reg And 512  'bit 9 in float

            Dim InverterAuto As Boolean = Mate_Info_Reg And 128  'bit 7 inverter enabled
            Dim InverterOff As Boolean = Mate_Info_Reg And 8    'bit 3 is off
            Dim InverterSearch As Boolean = Mate_Info_Reg And 16    'bit 4 serach
            Dim InverterOn As Boolean = Mate_Info_Reg And 32    'bit 5 is on


            ' The Yes/No pair is set on every good read; because isInitialised is False here,
            ' their CheckedChanged handlers do not mark a pending change.
            If Useing_AC_Bit = True Then
                ObUseAcYesRadio.Checked = True
            Else
                ObUseAcNoRadio.Checked = True
            End If

            ' On first load the float bit is copied to On and the auto bit to Auto, and a
            ' Charger_Mode of 7 then checks Off after both; in the 772 example On and Auto are
            ' both assigned True, and Off is checked last only if Charger_Mode is 7.
            If LoadForm_Update Then 'If Form First Loaded Then
                ObChargeOnRadio.Checked = ChargeFloat
                ObChargeAutoRadio.Checked = ChargeAuto
                If Charger_Mode = 7 Then
                    ObChargeOffRadio.Checked = True
                End If

            Else

                ' VB evaluates And before Or, so Off is checked when both charger bits are clear
                ' or when bit 7 is clear; a register of 2 has bit 1 set but bit 7 clear and still
                ' checks Off, while 130 (bits 1 and 7) leaves the charger radios as they are.
                If ChargeOff = False And ChargeOn = False Or InverterAuto = False Then
                    ObChargeOffRadio.Checked = True
                End If
            End If

            ' The inverter radios copy bits 3, 4 and 5 on every good read; a clear bit assigns
            ' False to its radio.
            ObInverterOffRadio.Checked = InverterOff
            ObInverterSearchRadio.Checked = InverterSearch
            ObInverterOnRadio.Checked = InverterOn

        Else
            MyDialogBoxForm.MyDialogBoxMsg = "Update Data Error Occurred, FX Inverter Not Found" & vbCr & "Error isFX: " & err
            MyDialogBoxForm.MyDialogBoxType = 3
            MyDialogBoxForm.ShowDialog()
            isInitialised = True
            Exit Sub
        End If


        testLabel1.Text = B5aryfieldsDataFields(13).Value

        isInitialised = True

    End Sub

    ''' <summary>
    ''' CheckedChanged only marks that the use-AC choice changed; the write happens in the
    ''' MouseClick handlers, which in Windows Forms fire after the click has changed Checked.
    ''' </summary>
    Private Sub ObUseAcYesRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObUseAcYesRadio.CheckedChanged
        If Not isInitialised Then Exit Sub
        UseAC_Changeed = True

    End Sub

    Private Sub ObUseAcNoRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObUseAcNoRadio.CheckedChanged
        If Not isInitialised Then Exit Sub
        UseAC_Changeed = True
    End Sub

    ''' <summary>
    ''' Sends mode 1 for Yes only when a change is pending, so clicking the radio that is already
    ''' checked raises no CheckedChanged and sends nothing; the flag is cleared after the write.
    ''' </summary>
    Private Sub ObUseAcYesRadio_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ObUseAcYesRadio.MouseClick
        If UseAC_Changeed = True Then
            Change_UseAC(1)
            UseAC_Changeed = False
        End If
    End Sub

    ''' <summary>
    ''' Mode 2 stands for No in Change_UseAC.
    ''' </summary>
    Private Sub ObUseAcNoRadio_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ObUseAcNoRadio.MouseClick
        If UseAC_Changeed = True Then
            Change_UseAC(2)
            UseAC_Changeed = False
        End If
    End Sub


    ''' <summary>
    ''' The three charger radios share Charge_Changed, which the MouseClick handlers below consume.
    ''' </summary>
    Private Sub ObChargeOffRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObChargeOffRadio.CheckedChanged
        If Not isInitialised Then Exit Sub
        Charge_Changed = True
    End Sub

    Private Sub ObChargeOnRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObChargeOnRadio.CheckedChanged
        If Not isInitialised Then Exit Sub
        Charge_Changed = True
    End Sub

    Private Sub ObChargeAutoRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObChargeAutoRadio.CheckedChanged
        If Not isInitialised Then Exit Sub
        Charge_Changed = True
    End Sub

    ''' <summary>
    ''' Off sends charge mode 1 and also stops the automatic charge cycle: the main window's charge
    ''' LED goes red, ChargeTimer is disabled, AutoCharge_TimerRuning is cleared and
    ''' AutoCharge_TimeUp is set.
    ''' </summary>
    Private Sub ObChargeOffRadio_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ObChargeOffRadio.MouseClick
        If Charge_Changed Then
            ToolTipConnect.BackColor = Color.BlanchedAlmond
            ToolTipConnect.Active = True
            ToolTipConnect.ToolTipTitle = "Please Wait...."
            ' The wait tooltip is placed near the group box's top-left for 3000 ms;
            ' ChangeCharge_Mode shows the same tooltip again before writing and hides it
            ' afterwards.
            ToolTipConnect.Show("Connecting To Outback," & System.Environment.NewLine & _
                                "Updating Device" & System.Environment.NewLine & _
                                "There may be a delay if the Device is not found ", ObControlGroupBox, ObControlGroupBox.Location.X + 5, ObControlGroupBox.Location.Y + 5, 3000)
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            MessageTextLabel.Text = ""
            ChangeCharge_Mode(1)
            ChargOffOn = False
            ProgramMain.AutoChargeOnOffPictureBox.Image = My.Resources.led_red
            AutoCharge_TimerRuning = False
            AutoCharge_TimeUp = True

            ProgramMain.ChargeTimer.Enabled = False

            Charge_Changed = False
        End If


    End Sub

    ''' <summary>
    ''' On sends charge mode 3 and clears AutoCharge_TimeUp, leaving ChargeTimer and the charge LED
    ''' as they are.
    ''' </summary>
    Private Sub ObChargeOnRadio_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ObChargeOnRadio.MouseClick
        If Charge_Changed Then
            ToolTipConnect.BackColor = Color.BlanchedAlmond
            ToolTipConnect.Active = True
            ToolTipConnect.ToolTipTitle = "Please Wait...."
            ToolTipConnect.Show("Connecting To Outback," & System.Environment.NewLine & _
                                "Updating Device" & System.Environment.NewLine & _
                                "There may be a delay if the Device is not found ", ObControlGroupBox, ObControlGroupBox.Location.X + 5, ObControlGroupBox.Location.Y + 5, 3000)
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            MessageTextLabel.Text = ""
            ChangeCharge_Mode(3)
            AutoCharge_TimeUp = False
            Charge_Changed = False
        End If
    End Sub

    ''' <summary>
    ''' Auto sends charge mode 2; like On, it clears AutoCharge_TimeUp.
    ''' </summary>
    Private Sub ObChargeAutoRadio_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ObChargeAutoRadio.MouseClick
        If Charge_Changed Then
            ToolTipConnect.BackColor = Color.BlanchedAlmond
            ToolTipConnect.Active = True
            ToolTipConnect.ToolTipTitle = "Please Wait...."
            ToolTipConnect.Show("Connecting To Outback," & System.Environment.NewLine & _
                                "Updating Device" & System.Environment.NewLine & _
                                "There may be a delay if the Device is not found ", ObControlGroupBox, ObControlGroupBox.Location.X + 5, ObControlGroupBox.Location.Y + 5, 3000)
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            MessageTextLabel.Text = ""
            ChangeCharge_Mode(2)

            AutoCharge_TimeUp = False
            Charge_Changed = False
        End If
    End Sub

    ''' <summary>
    ''' The three inverter radios share Inverter_Changed, consumed by the MouseClick handlers below.
    ''' </summary>
    Private Sub ObInverterOffRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObInverterOffRadio.CheckedChanged
        If Not isInitialised Then Exit Sub
        Inverter_Changed = True
    End Sub

    Private Sub ObInverterOnRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObInverterOnRadio.CheckedChanged
        If Not isInitialised Then Exit Sub
        Inverter_Changed = True
    End Sub

    Private Sub ObInverterSearchRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObInverterSearchRadio.CheckedChanged
        If Not isInitialised Then Exit Sub
        Inverter_Changed = True
    End Sub
    ''' <summary>
    ''' Inverter codes are Off 1, Search 2 and On 3, each sent only when Inverter_Changed was set by
    ''' a CheckedChanged handler.
    ''' </summary>
    Private Sub ObInverterOffRadio_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ObInverterOffRadio.MouseClick

        If Inverter_Changed = True Then
            Change_Inverter_Mode(1)
            Inverter_Changed = False
        End If
    End Sub

    Private Sub ObInverterOnRadio_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ObInverterOnRadio.MouseClick

        If Inverter_Changed = True Then
            Change_Inverter_Mode(3)
            Inverter_Changed = False
        End If
    End Sub

    Private Sub ObInverterSearchRadio_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ObInverterSearchRadio.MouseClick

        If Inverter_Changed = True Then
            Change_Inverter_Mode(2)
            Inverter_Changed = False
        End If

    End Sub


    ''' <summary>
    ''' Writes the use-AC choice (1 Yes, 2 No) only while the AXS connection is up; otherwise
    ''' nothing is sent and no message appears. It does not show the wait tooltip itself, but still
    ''' hides it and resets the cursor.
    ''' </summary>
    Private Sub Change_UseAC(ByVal mode As Integer)
        Dim WriteResult As Integer


        If mainAXSconnected = True Then
            Try
                WriteResult = Use_AC_Mode_Change(mode)
            Catch Ex As Exception
                MyDialogBoxForm.MyDialogBoxMsg = "Error : Changing Change_UseAC_Mode," & vbCr & "Error : " & Ex.Message
                MyDialogBoxForm.MyDialogBoxType = 3
                MyDialogBoxForm.ShowDialog()
            End Try

            ToolTipConnect.Hide(ObControlGroupBox)
            ToolTipConnect.ToolTipTitle = ""
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            ' If Use_AC_Mode_Change throws, WriteResult keeps its default of 0 and lands in Case
            ' Else.
            Select Case WriteResult
                ' 1 is the only success code; -3 has its own message and every other value gets
                ' the generic one.
                Case 1
                    MessageTextLabel.Text = " Use AC Mode Change Successful, Mode = " & mode

                Case -3
                    MessageTextLabel.Text = WriteResult & "  Use AC Mode Change Write Failed"
                Case Else

                    MessageTextLabel.Text = WriteResult & "  Error Changing Mode"
            End Select
            ' After a failed write the display is reread so the radios show the device's state
            ' rather than the operator's choice.
            If WriteResult <> 1 Then
                UpDateFormDisplay()
            End If


        End If
    End Sub

    ''' <summary>
    ''' Same flow as Change_UseAC for the charger (1 Off, 2 Auto, 3 On), but the wait tooltip and
    ''' cursor are set inside the Try and an exception shows dialog type 1; if Charge_Mode_Change
    ''' throws, WriteResult stays 0 and the generic error is shown.
    ''' </summary>
    Private Sub ChangeCharge_Mode(ByVal mode As Integer)
        Dim WriteResult As Integer
        If mainAXSconnected = True Then
            Try
                ToolTipConnect.BackColor = Color.BlanchedAlmond
                ToolTipConnect.Active = True
                ToolTipConnect.ToolTipTitle = "Please Wait...."
                ToolTipConnect.Show("Connecting To Outback," & System.Environment.NewLine & _
                                    "Updating Device" & System.Environment.NewLine & _
                                    "There may be a delay if the Device is not found ", ObControlGroupBox, ObControlGroupBox.Location.X + 5, ObControlGroupBox.Location.Y + 5, 3000)
                System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
                MessageTextLabel.Text = ""
                WriteResult = Charge_Mode_Change(mode)

            Catch Ex As Exception
                MyDialogBoxForm.MyDialogBoxMsg = "Error : Changeing ChangeCharge_Mode," & vbCr & "Error : " & Ex.Message
                MyDialogBoxForm.MyDialogBoxType = 1
                MyDialogBoxForm.ShowDialog()
            End Try
            ToolTipConnect.Hide(ObControlGroupBox)
            ToolTipConnect.ToolTipTitle = ""
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            Select Case WriteResult
                Case 1
                    MessageTextLabel.Text = " Charge Mode Change Successful, Mode = " & mode


                Case -3
                    MessageTextLabel.Text = WriteResult & "  Charge Mode Change Write Failed"
                Case Else

                    MessageTextLabel.Text = WriteResult & "  Error Changing Mode"

            End Select
            ' The display is refreshed after every charge write, and a second time when the result
            ' is not 1.
            UpDateFormDisplay()
            If WriteResult <> 1 Then
                UpDateFormDisplay()
            End If


        End If

    End Sub

    ''' <summary>
    ''' Inverter writer (1 Off, 2 Search, 3 On); it rereads the device only when the write does not
    ''' return 1.
    ''' </summary>
    Private Sub Change_Inverter_Mode(ByVal mode As Integer)
        Dim WriteResult As Integer
        If mainAXSconnected = True Then
            Try
                ToolTipConnect.BackColor = Color.BlanchedAlmond
                ToolTipConnect.Active = True
                ToolTipConnect.ToolTipTitle = "Please Wait...."
                ToolTipConnect.Show("Connecting To Outback," & System.Environment.NewLine & _
                                    "Updating Device" & System.Environment.NewLine & _
                                    "There may be a delay if the Device is not found ", ObControlGroupBox, ObControlGroupBox.Location.X + 5, ObControlGroupBox.Location.Y + 5, 3000)
                System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

                MessageTextLabel.Text = ""
                WriteResult = Inverter_Mode_Change(mode)

            Catch Ex As Exception
                MyDialogBoxForm.MyDialogBoxMsg = " Error: Change_Inverter_Mode " & vbCr & "Error : " & Ex.Message
                MyDialogBoxForm.MyDialogBoxType = 1
                MyDialogBoxForm.ShowDialog()
            End Try
            ToolTipConnect.Hide(ObControlGroupBox)
            ToolTipConnect.ToolTipTitle = ""
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

            Select Case WriteResult

                Case 1
                    MessageTextLabel.Text = " Inverter Mode Change Successful, Mode = " & mode

                Case -3
                    MessageTextLabel.Text = WriteResult & "  Inverter Mode Change Write Failed"

                Case Else
                    MessageTextLabel.Text = WriteResult & "  Error Changing Mode"

            End Select
            If WriteResult <> 1 Then
                UpDateFormDisplay()
            End If
        End If

    End Sub


    ''' <summary>
    ''' Only the label changes here; nothing is written to the device or to settings.
    ''' </summary>
    Private Sub ObUseACInFloatCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObUseACInFloatCheck.CheckedChanged
        If ObUseACInFloatCheck.Checked = True Then
            NotInFloatLabel.Visible = True
        Else
            NotInFloatLabel.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Each clear-log button loads its controller's name, address, port and Ser setting (as CCL_PW)
    ''' into the single ClearClassicLogs1 form and shows it, so the last button clicked decides
    ''' which controller that form targets.
    ''' </summary>
    Private Sub C1ClearLog4354Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1ClearLog4354Button.Click
        ClearClassicLogs1.CCL_Name = My.Settings.Classic1Name
        ClearClassicLogs1.CCL_Ip = My.Settings.Classic1IP
        ClearClassicLogs1.CCL_Port = My.Settings.Classic1Port
        ClearClassicLogs1.CCL_PW = My.Settings.Classic1Ser
        ClearClassicLogs1.Show()
    End Sub

    ''' <summary>
    ''' Same as the Controller 1 button, using the Classic2 settings.
    ''' </summary>
    Private Sub C2ClearLog4354Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C2ClearLog4354Button.Click
        ClearClassicLogs1.CCL_Name = My.Settings.Classic2Name
        ClearClassicLogs1.CCL_Ip = My.Settings.Classic2IP
        ClearClassicLogs1.CCL_Port = My.Settings.Classic2Port
        ClearClassicLogs1.CCL_PW = My.Settings.Classic2Ser
        ClearClassicLogs1.Show()
    End Sub

    ''' <summary>
    ''' Same again, using the Classic3 settings.
    ''' </summary>
    Private Sub C3ClearLog4354Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C3ClearLog4354Button.Click
        ClearClassicLogs1.CCL_Name = My.Settings.Classic3Name
        ClearClassicLogs1.CCL_Ip = My.Settings.Classic3IP
        ClearClassicLogs1.CCL_Port = My.Settings.Classic3Port
        ClearClassicLogs1.CCL_PW = My.Settings.Classic3Ser
        ClearClassicLogs1.Show()
    End Sub

    ''' <summary>
    ''' Double-clicking the Outback group rereads the device only once a connection exists; with
    ''' LoadForm_Update False this takes the later-refresh charger branch.
    ''' </summary>
    Private Sub ObControlGroupBox_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObControlGroupBox.DoubleClick
        If mainAXSconnected = True Then
            UpDateFormDisplay()
        End If
    End Sub

End Class
