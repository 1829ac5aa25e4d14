' Polls an OutBack AXS hub and paints its readings, connection state and automation LEDs onto the
' form's OutBack group box. GetAXSData gets a status code from
' UpdateAxsDataClass.UpdateAllAxsData. That code picks which field indices of the first inverter's
' data block feed the labels. It then reads the auxiliary temperature and runs the auto-charge and
' auto-AC checks. ExceptionMessageOb, UseingAC and ObBatV are shared with other code, and the
' click handler clears the hub's last message from the error label before refreshing.
Partial Public Class ProgramMain
    Inherits System.Windows.Forms.Form




    ''' <summary>
    ''' Any failure, in the poll or while painting, ends with a yellow connection LED and a message
    ''' in ExceptionMessageOb; success ends with a blue LED.
    ''' </summary>
    Friend Sub GetAXSData()
        ' Holds the code from UpdateAllAxsData, or -1 if that call throws; only 0, 277, 312 and
        ' 410 count as reachable.
        Dim AXS_Connected As Integer
        Dim tempValueNum As Decimal

        Try
            ToolTipConnect.BackColor = Color.BlanchedAlmond
            ToolTipConnect.Active = True
            ToolTipConnect.ToolTipTitle = "Please Wait...."
            ' The hint stays up for at most 3000 ms and is also hidden explicitly after the poll,
            ' on both the success and the error path.
            ToolTipConnect.Show("Connecting To Outback AXS," + System.Environment.NewLine + "There may be a delay if the Outback AXS is not found ", OutbackGroupBox1, OutbackGroupBox1.Location.X + 20, OutbackGroupBox1.Location.Y + 5, 3000)

            Cursor.Current = Cursors.WaitCursor

            AXS_Ip = My.Settings.OutbackAXSIPT
            AXS_Port = My.Settings.OutbackAXSPort

            ' A box narrower than 150 pixels shows only the hub name, without the address and
            ' time.
            If OutbackGroupBox1.Width >= 150 Then
                OutbackGroupBox1.Text = My.Settings.OutbackAXSName & "   IP :  " & AXS_Ip & ":" & AXS_Port & "  , " & TimeOfDay.ToShortTimeString()
            Else
                OutbackGroupBox1.Text = My.Settings.OutbackAXSName
            End If

            ' This LED depends only on the setting, so it is updated even when the hub cannot be
            ' reached.
            If My.Settings.AutoAcUseAutoOnOffCheck Then
                AutoAcOnPictureBox.Image = My.Resources.led_green
            Else
                AutoAcOnPictureBox.Image = My.Resources.led_red
            End If

            ' A throw here sets the code to -1, which sends control to the Else branch below, so
            ' the message set in this Catch is replaced there; the modal dialog blocks until it is
            ' closed.
            Try
                AXS_Connected = UpdateAxsDataClass.UpdateAllAxsData()
            Catch ex As Exception
                AXS_Connected = -1
                AXS_Disconnect()
                MyDialogBoxForm.MyDialogBoxMsg = "Error occurred, ErrorCode: " & ex.Message
                MyDialogBoxForm.MyDialogBoxType = 3
                MyDialogBoxForm.ShowDialog()

                ConectLedBoxOb.Image = My.Resources.led_yellow
                ExceptionMessageOb = "OutBack AXS Inverter Not Available No Device Found At  Ip/Port  " & AXS_Ip & ":" & AXS_Port
            End Try


            ' Code 0 is treated as reachable with no inverter, so the inverter fields are skipped
            ' and the temperature and automation steps still run.
            If AXS_Connected = 0 Or AXS_Connected = 277 Or AXS_Connected = 312 Or AXS_Connected = 410 Then
                ' With neither FX nor GS enabled, the inverter labels keep whatever text they had
                ' before.
                If My.Settings.AddOutbackAXSFXCheck Or My.Settings.AddOutbackAXSGSCheck Then
                    Dim myObArray As Array
                    If AXS_Connected = 410 Then
                        ' Layout for code 410: state is at index 13, battery at 16, and the AC-use
                        ' flag at 24, which is also shown in ObData2.
                        myObArray = AsxGetBlockArrayName(FirstInverter_Data_BlockNum)
                        ObDataState.Text = myObArray(13).Value
                        ObData2.Text = myObArray(24).Value
                        ObDataVACIN.Text = myObArray(23).Value
                        ObData1.Text = myObArray(8).Value
                        ObData3.Text = myObArray(9).Value
                        ObBatVData.Text = myObArray(16).Value
                        ObBatV = myObArray(16).RawData
                        ' Raw battery data is scaled down by ten, so a raw 524 becomes 52.4 where
                        ' ObBatV keeps fractions.
                        ObBatV = ObBatV / 10
                        ObData4.Text = myObArray(15).RawData
                        ' The label turns yellow for any positive raw value and gray for zero or
                        ' less.
                        If myObArray(15).RawData > 0 Then
                            ObLabel4.BackColor = Color.Yellow
                        Else
                            ObLabel4.BackColor = Color.DarkGray
                        End If
                        ObData5.Text = myObArray(14).RawData
                        If myObArray(14).RawData > 0 Then
                            ObLabel5.BackColor = Color.DarkOrange
                        Else
                            ObLabel5.BackColor = Color.DarkGray
                        End If
                        ObData6.Text = myObArray(19).Value
                        ' A flag of exactly 1 lights green, and any other value red; the auto-AC
                        ' block further down may override this LED.
                        UseingAC = myObArray(24).RawData
                        If UseingAC = 1 Then
                            AutoAcStatePictureBox.Image = My.Resources.led_green
                        Else
                            AutoAcStatePictureBox.Image = My.Resources.led_red
                        End If

                    ElseIf AXS_Connected = 312 Then
                        myObArray = AsxGetBlockArrayName(FirstInverter_Data_BlockNum)
                        ' Layout for code 312 shifts the indices and joins paired fields, for
                        ' example 8 with 15 and 9 with 16, into one label.
                        ObDataState.Text = myObArray(22).Value
                        ObData2.Text = myObArray(39).Value
                        ObDataVACIN.Text = myObArray(38).Value
                        ObData1.Text = myObArray(8).Value & " L1&L2 " & myObArray(15).Value
                        ObData3.Text = myObArray(9).Value & " L1&L2 " & myObArray(16).Value
                        ObBatVData.Text = myObArray(25).Value
                        ObBatV = myObArray(25).RawData
                        ObBatV = ObBatV / 10
                        ObData4.Text = myObArray(24).RawData
                        If myObArray(24).RawData > 0 Then
                            ObLabel4.BackColor = Color.Yellow
                        Else
                            ObLabel4.BackColor = Color.DarkGray
                        End If
                        ObData5.Text = myObArray(23).RawData
                        If myObArray(23).RawData > 0 Then
                            ObLabel5.BackColor = Color.DarkOrange
                        Else
                            ObLabel5.BackColor = Color.DarkGray
                        End If
                        ObData6.Text = myObArray(29).Value & " L&R " & myObArray(32).Value
                        UseingAC = myObArray(39).RawData
                        If UseingAC = 1 Then

                            AutoAcStatePictureBox.Image = My.Resources.led_green
                        Else
                            AutoAcStatePictureBox.Image = My.Resources.led_red
                        End If


                    ElseIf AXS_Connected = 277 Then
                        ' Layout for code 277 uses state 15, battery 18 and AC-use flag 32.
                        myObArray = AsxGetBlockArrayName(FirstInverter_Data_BlockNum)
                        ObDataState.Text = myObArray(15).Value
                        ObData2.Text = myObArray(32).Value
                        ObDataVACIN.Text = myObArray(31).Value
                        ObData1.Text = myObArray(8).Value
                        ObData3.Text = myObArray(9).Value
                        ObBatVData.Text = myObArray(18).Value
                        ObBatV = myObArray(18).RawData
                        ObBatV = ObBatV / 10
                        ObData4.Text = myObArray(17).RawData
                        If myObArray(17).RawData > 0 Then
                            ObLabel4.BackColor = Color.Yellow
                        Else
                            ObLabel4.BackColor = Color.DarkGray
                        End If
                        ObData5.Text = myObArray(16).RawData
                        If myObArray(16).RawData > 0 Then
                            ObLabel5.BackColor = Color.DarkOrange
                        Else
                            ObLabel5.BackColor = Color.DarkGray
                        End If
                        ObData6.Text = myObArray(22).Value & " L&R " & myObArray(25).Value
                        UseingAC = myObArray(32).RawData
                        If UseingAC = 1 Then

                            AutoAcStatePictureBox.Image = My.Resources.led_green
                        Else
                            AutoAcStatePictureBox.Image = My.Resources.led_red
                        End If
                    End If
                End If
                ' Reads index 48 of B2aryfieldsDataFields for every reachable code, including 0.
                ObData7.Text = B2aryfieldsDataFields(48).Value
                tempValueNum = CDec(B2aryfieldsDataFields(48).RawData)
                ' Treats the raw value as Celsius: a raw 25 gives 25*9/5+32 = 77, shown as "77 F".
                tempValueNum = ((tempValueNum * 9) / 5) + 32
                ObDataAuxTemp.Text = Decimal.Round(tempValueNum, 1) & " F"

                If My.Settings.AutoChargeOnChec Then
                    AutoChargeOnCheckPictureBox.Image = My.Resources.led_green
                    ' AutoCharge_CheckIf runs before ChargOffOn and AutoCharge_TimerRuning are
                    ' read. Blue replaces green while the charge timer runs.
                    AutoCharge_CheckIf()
                    AutoChargeOnOffPictureBox.Visible = True
                    If ChargOffOn Then
                        AutoChargeOnOffPictureBox.Image = My.Resources.led_green
                        If AutoCharge_TimerRuning Then
                            AutoChargeOnOffPictureBox.Image = My.Resources.led_blue
                        End If
                    Else
                        AutoChargeOnOffPictureBox.Image = My.Resources.led_red
                    End If
                Else
                    AutoChargeOnOffPictureBox.Visible = False
                    AutoChargeOnCheckPictureBox.Image = My.Resources.led_red
                End If

                If My.Settings.AutoAcUseAutoOnOffCheck Then
                    ' The check runs first. Yellow shows while either AC timer runs. Otherwise
                    ' UseingAC decides, and it may be left from an earlier poll when no inverter
                    ' branch ran.
                    AutoUseAC_CheckIf()
                    If UseAC_TimerRuning Or NotUseAC_TimerRuning Then
                        AutoAcStatePictureBox.Image = My.Resources.led_yellow
                    Else
                        If UseingAC = 1 Then
                            AutoAcStatePictureBox.Image = My.Resources.led_green
                        Else
                            AutoAcStatePictureBox.Image = My.Resources.led_red
                        End If
                    End If
                End If


                ' Clearing the message marks a healthy poll; only code 0 adds a note that no
                ' inverter is listed.
                ConectLedBoxOb.Image = My.Resources.led_blue
                ExceptionMessageOb = ""
                If AXS_Connected = 0 Then
                    ExceptionMessageOb = " OutBack AXS OK, No Inverter Found Listed in AXS"
                End If
            Else
                ' Reached for unknown codes and for -1 after an exception in the poll.
                ExceptionMessageOb = "OutBack AXS Not Available No Device Found At  Ip/Port  " & AXS_Ip & ":" & AXS_Port


            End If

        Catch ex As Exception

            ' Unlike the inner Catch, this one shows no dialog; it only records the message,
            ' disconnects and shows yellow.
            ExceptionMessageOb = "Error occurred, ErrorCode: " & ex.Message
            AXS_Disconnect()

            ConectLedBoxOb.Image = My.Resources.led_yellow

        End Try
        ' Runs after either outcome, so the tooltip and wait cursor never outlive the poll.
        ToolTipConnect.Hide(OutbackGroupBox1)
        ToolTipConnect.ToolTipTitle = ""
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Clicking the hub's LED refreshes the OutBack group box at once with the poll's AXS part,
    ''' UpdateAxsUnit. The hub's message from before the click leaves the error label;
    ''' the other units' messages of the last poll stay.
    ''' </summary>
    Private Sub ConectLedBoxOb_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConectLedBoxOb.Click
        ' An empty message is skipped because String.Replace throws on an empty search string.
        ' Every copy of the message is removed, and doubled line breaks and edge CR/LF are
        ' trimmed.
        If My.Settings.AddOutbackAXSCheckBox = True And ExceptionMessageOb <> "" Then
            ExceptionMessageTextLabel.Text = ExceptionMessageTextLabel.Text.Replace(ExceptionMessageOb, "").Replace(vbCrLf & vbCrLf, vbCrLf).Trim(ControlChars.Cr, ControlChars.Lf)
        End If
        UpdateAxsUnit()
        ' The error icon stays visible only if other units' messages remain after the refresh.
        If My.Settings.AddOutbackAXSCheckBox = True Then ErrorPicture_Box1.Visible = ExceptionMessageTextLabel.Text <> ""
    End Sub


End Class
