' Copies saved settings into the form's fields (device addresses, ports, names, timeouts and
' update intervals) and shows or hides each group box, data field and label to match the saved
' checks. Once the form is shown, UpdateTimer1 starts with a five-second first interval. Each tick
' stops the timer and, only while the settings, tabbed data and device control windows are all
' hidden, calls Clasic1UpDate and re-arms the timer with UpdateTime. Group box titles show the
' name, IP, port and current time when the box is at least 150 pixels wide, and only the name
' otherwise. The SizeChanged handlers rebuild the titles with the same rule.
Imports MCOBControl.GlobalDeviceControl
Imports System.Math
Imports System.Drawing.Text

Partial Public Class ProgramMain
    Inherits System.Windows.Forms.Form

    Private Sub main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Restores the saved window size and position first, so the width checks on the group
        ' boxes further down see the restored layout.
        Me.Size = My.Settings.MyMainFormSize
        Me.Location = My.Settings.MyMainFormLocation


        ' The Classic 1 resize handler reads these fields, not My.Settings, to build its title.
        ' Only Classic 1 sets a serial and an update time here. Its interval is the one the update
        ' timer uses.
        Classic1_Ip = My.Settings.Classic1IP
        Classic1_Port = My.Settings.Classic1Port
        Classic1_Name = My.Settings.Classic1Name
        Classic1_Serial = My.Settings.Classic1Ser
        C1Con_TimeOut = My.Settings.C1ConTimeOut
        C1UpDate_Time = My.Settings.C1UpDateTime
        ' For example, a saved update time of 2 minutes gives UpdateTime = 2 * 60000 = 120000 ms.
        ' UpdateTimer1 uses this value after its first tick.
        UpdateTime = C1UpDate_Time * 60000  'convert time in minutes to milliseconds

        ' Either Outback setting is enough to show the group. Or evaluates both sides, but each is
        ' only a setting read. The temperature panel is shown only when the group is shown and its
        ' own setting is on. Otherwise both are hidden.
        If My.Settings.AddOutbackAXSFXCheck = True Or My.Settings.AddOutbackAXSGSCheck = True Then
            Me.OutbackGroupBox1.Visible = True
            If My.Settings.ObCheckAxsTempShow = True Then
                TableLayoutPanelAsxTemp.Visible = True
            Else
                TableLayoutPanelAsxTemp.Visible = False
            End If

        Else
            Me.OutbackGroupBox1.Visible = False
            TableLayoutPanelAsxTemp.Visible = False

        End If

        ' The Classic 2 and 3 visibility set here is set again to the same values further down,
        ' next to each unit's own setup.
        If My.Settings.AddSecondClassic_Check = True Then
            Me.Classic2GroupBox.Visible = True
        Else
            Me.Classic2GroupBox.Visible = False
        End If

        If My.Settings.AddThirdClassic_Check = True Then
            Me.Classic3GroupBox.Visible = True
        Else
            Me.Classic3GroupBox.Visible = False
        End If



        ' Uses 150 pixels as the width limit. The long form is name + "   IP :  " + ip + ":" +
        ' port + "  , " + the short time of day. The time is only as fresh as the last time a
        ' title was rebuilt, here or in a resize handler.
        If Me.Classic1GroupBox.Width >= 150 Then
            Me.Classic1GroupBox.Text = My.Settings.Classic1Name & "   IP :  " & My.Settings.Classic1IP & ":" & My.Settings.Classic1Port & "  , " & TimeOfDay.ToShortTimeString
        Else
            Me.Classic1GroupBox.Text = My.Settings.Classic1Name
        End If
        'Select the Outputs that are to be displayed.
        'Main Display Panels
        'Panel 1 Classic 1
        If My.Settings.CL1WbJrInst = True Then
            ' The Wbjr setting switches two data controls together and has no separate caption
            ' label. Every other setting below switches a data control together with its caption
            ' label.
            C1DataWbAmp.Visible = True
            C1DataWbNet.Visible = True
        Else
            C1DataWbAmp.Visible = False
            C1DataWbNet.Visible = False
        End If
        If My.Settings.CL1Show_V_In_Check = True Then
            C1Data1.Visible = True
            C1L1.Visible = True
        Else
            C1Data1.Visible = False
            C1L1.Visible = False
        End If
        If My.Settings.CL1Show_Watts_Check = True Then
            C1Data2.Visible = True
            C1L2.Visible = True
        Else
            C1Data2.Visible = False
            C1L2.Visible = False
        End If
        If My.Settings.Cl1Show_A_out_Check = True Then
            C1Data3.Visible = True
            C1L3.Visible = True
        Else
            C1Data3.Visible = False
            C1L3.Visible = False
        End If
        If My.Settings.CL1Show_KwhDay_Check = True Then
            C1Data4.Visible = True
            C1L4.Visible = True
        Else
            C1Data4.Visible = False
            C1L4.Visible = False
        End If
        If My.Settings.CL1AmpHours_Day_Check = True Then
            C1Data5.Visible = True
            C1L5.Visible = True
        Else
            C1Data5.Visible = False
            C1L5.Visible = False
        End If

        If My.Settings.CL1Charge_Status_Check = True Then
            ' Only the one charge state label is switched, because panel 1 has no separate caption
            ' for it.
            ChargeStateLabel.Visible = True            'This label control is hiden at design time.
        Else
            ChargeStateLabel.Visible = False           'This label control is hiden at design time.
        End If
        If My.Settings.CL1AUX_Check = True Then
            ' The AUX table and its heading label are shown or hidden together from one setting.
            CL1AUG_TableLayoutPa.Visible = True       'The AUX data table with Farenhight values
            AUXLabel1.Visible = True
        Else
            CL1AUG_TableLayoutPa.Visible = False      'hidden Outside temp table
            AUXLabel1.Visible = False                 'Aux lables are hidden
        End If

        If My.Settings.CL1Float_Time_Check = True Then    'If we use this Show it
            C1Data6.Visible = True
            C1L6.Visible = True
        Else
            C1Data6.Visible = False                      'Data and lable invisible both
            C1L6.Visible = False
        End If
        If My.Settings.CL18_Unused_Check = True Then     'if we use unused
            ' This setting pairs C1Data8 with the total watts box instead of a caption label.
            C1Data8.Visible = True
            TotWattsBox.Visible = True
        Else
            C1Data8.Visible = False                      'Data and lable invisible both
            TotWattsBox.Visible = False                              'Unused total watt box invisible both
        End If

        ' End of Classic 1 Configure Display

        AXS_Ip = My.Settings.OutbackAXSIPT                'Set IP,Port,Name and Values if Outback AXS in used here.
        ' The next three timings are entered in minutes and converted to milliseconds, e.g. an
        ' auto charge time of 3 gives 3 * 60000 = 180000 ms.
        AXS_Port = My.Settings.OutbackAXSPort
        AutoCharge_Time = My.Settings.AutoChargeTime * 60000    'convert time in minutes to milliseconds
        UseAC_UpdateTime = My.Settings.AutoAcUseYesDelay * 60000
        NotUseAC_UpdateTime = My.Settings.AutoAcUseNoDelay * 60000


        ' Same 150-pixel rule as Classic 1. It builds from the AXS_Ip and AXS_Port fields just
        ' loaded, which the Outback resize handler also uses.
        If Me.OutbackGroupBox1.Width >= 150 Then
            Me.OutbackGroupBox1.Text = My.Settings.OutbackAXSName & "   IP :  " & AXS_Ip & ":" & AXS_Port & "  , " & TimeOfDay.ToShortTimeString
        Else
            Me.OutbackGroupBox1.Text = My.Settings.OutbackAXSName
        End If


        ' Each Outback setting switches one data control and its caption label together, using the
        ' same pattern as the Classic panels.
        If My.Settings.ObChecked8Show = True Then
            Me.ObDataState.Visible = True
            Me.ObStateLabel.Visible = True
        Else
            Me.ObDataState.Visible = False
            Me.ObStateLabel.Visible = False
        End If
        If My.Settings.ObChecked0Show = True Then
            Me.ObDataVACIN.Visible = True
            Me.ObVACINLabel.Visible = True
        Else
            Me.ObDataVACIN.Visible = False
            Me.ObVACINLabel.Visible = False
        End If
        If My.Settings.ObChecked1Show = True Then
            Me.ObData1.Visible = True
            Me.ObLabel1.Visible = True
        Else
            Me.ObData1.Visible = False
            Me.ObLabel1.Visible = False
        End If
        If My.Settings.ObChecked2Show = True Then
            Me.ObData2.Visible = True
            Me.ObLabel2.Visible = True
        Else
            Me.ObData2.Visible = False
            Me.ObLabel2.Visible = False
        End If
        If My.Settings.ObCheckedBatVShow = True Then
            Me.ObBatVData.Visible = True
            Me.ObBatVLabel.Visible = True
        Else
            Me.ObBatVData.Visible = False
            Me.ObBatVLabel.Visible = False
        End If
        If My.Settings.ObChecked3Show = True Then
            Me.ObData3.Visible = True
            Me.ObLabel3.Visible = True
        Else
            Me.ObData3.Visible = False
            Me.ObLabel3.Visible = False
        End If
        If My.Settings.ObChecked4Show = True Then
            Me.ObData4.Visible = True
            Me.ObLabel4.Visible = True
        Else
            Me.ObData4.Visible = False
            Me.ObLabel4.Visible = False
        End If
        If My.Settings.ObChecked5Show = True Then
            Me.ObData5.Visible = True
            Me.ObLabel5.Visible = True
        Else
            Me.ObData5.Visible = False
            Me.ObLabel5.Visible = False
        End If
        If My.Settings.ObChecked6Show = True Then
            Me.ObData6.Visible = True
            Me.ObLabel6.Visible = True
        Else
            Me.ObData6.Visible = False
            Me.ObLabel6.Visible = False
        End If
        If My.Settings.ObChecked7Show = True Then
            Me.ObData7.Visible = True
            Me.ObLabel7.Visible = True
        Else
            Me.ObData7.Visible = False
            Me.ObLabel7.Visible = False
        End If

        ' Classic 2 loads only address, port, name and timeout. It has no update time of its own,
        ' because the single timer interval comes from Classic 1.
        Classic2_Ip = My.Settings.Classic2IP
        Classic2_Port = My.Settings.Classic2Port
        Classic2_Name = My.Settings.Classic2Name
        C2Con_TimeOut = My.Settings.C2ConTimeOut

        ' This title is built from My.Settings. The Classic 2 resize handler builds it from the
        ' Classic2_Ip and Classic2_Port fields set just above.
        If Me.Classic2GroupBox.Width >= 150 Then
            Me.Classic2GroupBox.Text = My.Settings.Classic2Name & "   IP :  " & My.Settings.Classic2IP & ":" & My.Settings.Classic2Port & "  , " & TimeOfDay.ToShortTimeString
        Else
            Me.Classic2GroupBox.Text = My.Settings.Classic2Name
        End If

        If My.Settings.AddSecondClassic_Check = True Then
            Me.Classic2GroupBox.Visible = True
        Else
            Me.Classic2GroupBox.Visible = False
        End If
        'Panel 2 display set up
        If My.Settings.CL2Show_V_Bat_Check = True Then
            ' Panel 2 has a battery voltage pair and, further down, a battery temperature pair
            ' that panel 1 does not have. It has no total watts box.
            Me.C2DatBatVolt.Visible = True
            Me.C2LBatv.Visible = True
        Else
            Me.C2DatBatVolt.Visible = False
            Me.C2LBatv.Visible = False
        End If
        If My.Settings.CL2WbJrInst = True Then
            ' Unlike panel 1, the Wbjr data here has its own caption label, C2L0.
            Me.C2Data0Wb.Visible = True
            Me.C2L0.Visible = True
        Else
            Me.C2Data0Wb.Visible = False
            Me.C2L0.Visible = False
        End If

        If My.Settings.CL2Show_V_In_Check = True Then
            Me.C2Data1.Visible = True
            Me.C2L1.Visible = True
        Else
            Me.C2Data1.Visible = False
            Me.C2L1.Visible = False
        End If
        If My.Settings.CL2Show_Watts_Check = True Then
            Me.C2Data2.Visible = True
            Me.C2L2.Visible = True
        Else
            Me.C2Data2.Visible = False
            Me.C2L2.Visible = False
        End If
        If My.Settings.Cl2Show_A_out_Check = True Then
            Me.C2Data3.Visible = True
            Me.C2L3.Visible = True
        Else
            Me.C2Data3.Visible = False
            Me.C2L3.Visible = False
        End If
        If My.Settings.CL2Show_KwhDay_Check = True Then
            Me.C2Data4.Visible = True
            Me.C2L4.Visible = True
        Else
            Me.C2Data4.Visible = False
            Me.C2L4.Visible = False
        End If
        If My.Settings.CL2AmpHours_Day_Check = True Then
            Me.C2Data5.Visible = True
            Me.C2L5.Visible = True
        Else
            Me.C2Data5.Visible = False
            Me.C2L5.Visible = False
        End If

        If My.Settings.CL2Charge_Status_Check = True Then
            Me.C2DataChrState.Visible = True            'This label control is hiden at design time.
            Me.C2LChrgStatLab.Visible = True            'This label control is hiden at design time.
        Else
            Me.C2DataChrState.Visible = False           'This label control is hiden at design time.
            Me.C2LChrgStatLab.Visible = False           'This label control is hiden at design time.
        End If
        If My.Settings.CL2AUX_Check = True Then
            ' The Classic 2 AUX table and its heading are switched together, the same way as panel
            ' 1.
            CL2AUG_TableLayoutPanelTableLayoutPanel.Visible = True       'The AUX data table with Farenhight values
            Me.AUXC2Label.Visible = True
        Else
            CL2AUG_TableLayoutPanelTableLayoutPanel.Visible = False      'hidden Outside temp table
            AUXC2Label.Visible = False                 'Aux lables are hidden
        End If

        If My.Settings.CL2Float_Time_Check = True Then    'If we use this Show it
            Me.C2Data6.Visible = True
            Me.C2L6.Visible = True
        Else
            Me.C2Data6.Visible = False                      'Data and lable invisible both
            Me.C2L6.Visible = False
        End If
        ' The battery temperature pair uses its own _Checked setting name, not the _Check pattern
        ' used by the settings above.
        If My.Settings.CL2_TempBat_Checked = True Then
            Me.C2Data7.Visible = True
            Me.C2L7.Visible = True
        Else
            Me.C2Data7.Visible = False
            Me.C2L7.Visible = False
        End If

        ' Classic 3 follows the Classic 2 pattern step for step. Address, port, name and timeout
        ' are copied to fields, and the update interval still comes from Classic 1.
        Classic3_Ip = My.Settings.Classic3IP
        Classic3_Port = My.Settings.Classic3Port
        Classic3_Name = My.Settings.Classic3Name
        C3Con_TimeOut = My.Settings.C3ConTimeOut

        ' This title is built from My.Settings. The Classic 3 resize handler uses the Classic3_Ip
        ' and Classic3_Port fields instead.
        If Me.Classic3GroupBox.Width >= 150 Then
            Me.Classic3GroupBox.Text = My.Settings.Classic3Name & "   IP :  " & My.Settings.Classic3IP & ":" & My.Settings.Classic3Port & "  , " & TimeOfDay.ToShortTimeString
        Else
            Me.Classic3GroupBox.Text = My.Settings.Classic3Name
        End If

        If My.Settings.AddThirdClassic_Check = True Then
            Me.Classic3GroupBox.Visible = True
        Else
            Me.Classic3GroupBox.Visible = False
        End If
        'Panel 3 display set-up
        If My.Settings.CL3Show_V_Bat_Check = True Then
            Me.C3DatBatVolt.Visible = True
            Me.C3LBatv.Visible = True
        Else
            Me.C3DatBatVolt.Visible = False
            Me.C3LBatv.Visible = False
        End If

        If My.Settings.CL3WbJrInst = True Then
            Me.C3Data0Wb.Visible = True
            Me.C3L0.Visible = True
        Else
            Me.C3Data0Wb.Visible = False
            Me.C3L0.Visible = False
        End If

        If My.Settings.CL3Show_V_In_Check = True Then
            Me.C3Data1.Visible = True
            Me.C3L1.Visible = True
        Else
            Me.C3Data1.Visible = False
            Me.C3L1.Visible = False
        End If
        If My.Settings.CL3Show_Watts_Check = True Then
            Me.C3Data2.Visible = True
            Me.C3L2.Visible = True
        Else
            Me.C3Data2.Visible = False
            Me.C3L2.Visible = False
        End If
        If My.Settings.Cl3Show_A_out_Check = True Then
            Me.C3Data3.Visible = True
            Me.C3L3.Visible = True
        Else
            Me.C3Data3.Visible = False
            Me.C3L3.Visible = False
        End If
        If My.Settings.CL3Show_KwhDay_Check = True Then
            Me.C3Data4.Visible = True
            Me.C3L4.Visible = True
        Else
            Me.C3Data4.Visible = False
            Me.C3L4.Visible = False
        End If
        If My.Settings.CL3AmpHours_Day_Check = True Then
            Me.C3Data5.Visible = True
            Me.C3L5.Visible = True
        Else
            Me.C3Data5.Visible = False
            Me.C3L5.Visible = False
        End If

        If My.Settings.CL3Charge_Status_Check = True Then
            Me.C3DataChrState.Visible = True            'This label control is hiden at design time.
            Me.C3LChrgStatLab.Visible = True            'This label control is hiden at design time.
        Else
            Me.C3DataChrState.Visible = False           'This label control is hiden at design time.
            Me.C3LChrgStatLab.Visible = False           'This label control is hiden at design time.
        End If
        If My.Settings.CL3AUX_Check = True Then
            CL3AUG_TableLayoutPanelTableLayoutPanel.Visible = True       'The AUX data table with Farenhight values
            Me.AUXC3Label.Visible = True
        Else
            CL3AUG_TableLayoutPanelTableLayoutPanel.Visible = False      'hidden Outside temp table
            AUXC3Label.Visible = False                 'Aux lables are hidden
        End If

        If My.Settings.CL3Float_Time_Check = True Then    'If we use this Show it
            Me.C3Data6.Visible = True
            Me.C3L6.Visible = True
        Else
            Me.C3Data6.Visible = False                      'Data and lable invisible both
            Me.C3L6.Visible = False
        End If
        If My.Settings.CL3_TempBat_Checked = True Then
            Me.C3Data7.Visible = True
            Me.C3L7.Visible = True
        Else
            Me.C3Data7.Visible = False
            Me.C3L7.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Shown runs after the form is first displayed, so every visibility choice from Load is in
    ''' place before the first update. The first tick comes after 5 seconds, whatever UpdateTime is.
    ''' </summary>
    Private Sub main_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        UpdateTimer1.Interval = 5000                         'Wait five seconds before updating the screen data and operations
        UpdateTimer1.Enabled = True
        UpdateTimer1.Start()

    End Sub

    Private Sub UpdateTimer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateTimer1.Tick

        ' Stopping the timer first keeps another tick from being raised while Clasic1UpDate is
        ' running. The timer is restarted only after the update returns.
        UpdateTimer1.Enabled = False                          'Disable the timer while we are working with it.
        UpdateTimer1.Stop()

        ' All three windows must be hidden. If any of them is visible, this handler leaves the
        ' timer stopped and does not call the update.
        If MainSettings.Visible = False And TabedDatamain.Visible = False And DeviceControlDialog.Visible = False Then
            ' Per the note, this one call also covers Classic 2 or 3 when they are selected, so
            ' there is no separate update call for them here.
            Clasic1UpDate()                                  'Initiate update on Classic 1 This automatically will update the destination classic 2 or 3 if selected to be updated!!!
            ' From the second tick on, the interval is UpdateTime, e.g. 120000 ms for a 2-minute
            ' setting. Timer.Interval rejects values below 1, so a zero update time would throw
            ' here.
            UpdateTimer1.Interval = UpdateTime
            UpdateTimer1.Enabled = True
            UpdateTimer1.Start()
        End If

    End Sub

    ''' <summary>
    ''' This hover handler is wired to the picture box but has no body, so hovering does nothing.
    ''' </summary>
    Private Sub SettingsPictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles SettingsPictureBox1.MouseHover

    End Sub

    Private Sub SettingsPictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SettingsPictureBox1.MouseUp
        ' Releasing the mouse over the settings picture shows the main menu. It is made visible
        ' only, not opened modally.
        MainMenu.Visible = True
    End Sub

    ''' <summary>
    ''' These two handlers have no Handles clause and no body, so they run only if wired elsewhere.
    ''' </summary>
    Private Sub SettingsPictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SettingsPictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' This handler is wired to both the Classic 1 and Classic 2 SizeChanged events. Resizing
    ''' Classic 2 therefore also rebuilds the Classic 1 title, and the Classic 2 handler runs as
    ''' well. It reads the Classic1 fields rather than My.Settings. Each rebuild stamps the current
    ''' time.
    ''' </summary>
    Private Sub Classic1GroupBox_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Classic1GroupBox.SizeChanged, Classic2GroupBox.SizeChanged
        If Me.Classic1GroupBox.Width >= 150 Then
            Me.Classic1GroupBox.Text = Classic1_Name & "   IP :   " & Classic1_Ip & ":" & Classic1_Port & "  , " & TimeOfDay.ToShortTimeString
        Else
            Me.Classic1GroupBox.Text = Classic1_Name
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the Outback title on resize with the same 150-pixel rule. The name comes from
    ''' My.Settings, and the address and port come from the fields loaded at startup.
    ''' </summary>
    Private Sub OutbackGroupBox1_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutbackGroupBox1.SizeChanged
        If Me.OutbackGroupBox1.Width >= 150 Then
            Me.OutbackGroupBox1.Text = My.Settings.OutbackAXSName & "   IP :  " & AXS_Ip & ":" & AXS_Port & "  , " & TimeOfDay.ToShortTimeString
        Else
            Me.OutbackGroupBox1.Text = My.Settings.OutbackAXSName
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the Classic 2 title with the same 150-pixel rule. The name comes from My.Settings,
    ''' and the IP and port come from the fields loaded in main_Load.
    ''' </summary>
    Private Sub Classic2GroupBox_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Classic2GroupBox.SizeChanged
        If Me.Classic2GroupBox.Width >= 150 Then
            Me.Classic2GroupBox.Text = My.Settings.Classic2Name & "   IP :  " & Classic2_Ip & ":" & Classic2_Port & "  , " & TimeOfDay.ToShortTimeString
        Else
            Me.Classic2GroupBox.Text = My.Settings.Classic2Name
        End If
    End Sub

    ''' <summary>
    ''' Works the same way as the Classic 2 handler, but for the Classic 3 group box and its fields.
    ''' </summary>
    Private Sub Classic3GroupBox_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Classic3GroupBox.SizeChanged
        If Me.Classic3GroupBox.Width >= 150 Then
            Me.Classic3GroupBox.Text = My.Settings.Classic3Name & "   IP :  " & Classic3_Ip & ":" & Classic3_Port & "  , " & TimeOfDay.ToShortTimeString
        Else
            Me.Classic3GroupBox.Text = My.Settings.Classic3Name
        End If
    End Sub

End Class
