' Shows and changes the two aux output modes of up to three Classic devices, using one 16-bit
' register value per Classic. Each Classic has a set of Off/Auto/On radio buttons for Aux1 and for
' Aux2. When one of those buttons becomes checked, its CheckedChanged handler passes a mode (0
' Off, 1 Auto, 2 On) and the cached value in element 63 of that Classic's ReturnedRegisters array
' to WriteAux12ClassicValue. That function splices the mode into the value, resolves the address
' from settings, connects, sets the write password, writes register 4165, and then caches and
' redisplays what came back before disconnecting. isInitialised is the shared gate: it is cleared
' around every redisplay by code, so buttons set by code never start another write. Failures
' return -1 and put text on the Classic's error label, and the handler then redraws the buttons
' from the unchanged cache.
#Region " Imports "
Imports System.Data.OleDb
Imports Microsoft.Win32.Registry
Imports System.Security.Permissions
Imports System.Net.IPAddress
Imports System.Net
Imports System.Net.Sockets
Imports System.text
Imports System.Convert
Imports System.Runtime.InteropServices
Imports System.Math


#End Region
Partial Public Class DeviceControlDialog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows one Classic's aux modes from a 16-bit field: bits 6–7 give Aux1, bits 14–15 give Aux2,
    ''' and bits 8–13 mark Aux2 as taken when they equal &amp;H12. Mode 0 checks Off, 1 checks Auto
    ''' and 2 checks On; the two-bit value 3 unchecks all three buttons. Setting Checked raises the
    ''' buttons' CheckedChanged handlers, so callers clear isInitialised first to keep those
    ''' handlers from writing to the device.
    ''' </summary>
    Private Sub UpdateAux12RadioButtons(ByVal ClassicId As Integer, ByVal U_Aux12FeildValue As UInt16)
        Dim U_Aux12 As UInt16
        Dim U_Aux1 As UInt16
        Dim U_Aux2 As UInt16
        ' Example: &H5240 gives Aux1 = &H40 >> 6 = 1 (Auto) and bits 8–13 = &H12, so Aux2 is
        ' locked and its own value of 1 is not shown. &H8080 gives Aux1 = 2 (On), bits 8–13 = 0
        ' and Aux2 = 2 (On).
        U_Aux1 = (U_Aux12FeildValue And &HC0) >> 6
        U_Aux12 = U_Aux12FeildValue And &H3F
        U_Aux2 = (U_Aux12FeildValue And &HC000) >> 14
        ' This assignment replaces the low-six-bit value taken two lines above, so only bits 8–13
        ' are compared with &H12 below.
        U_Aux12 = (U_Aux12FeildValue And &H3F00) >> 8
        Select Case ClassicId
            Case 1
                If U_Aux1 = 0 Then
                    C1ControlAux1OffRadio.Checked = True
                ElseIf U_Aux1 = 1 Then
                    C1ControlAux1AutoRadio.Checked = True
                ElseIf U_Aux1 = 2 Then
                    C1ControlAux1OnRadio.Checked = True
                Else
                    ' Reached only for the two-bit value 3; with no button checked, the group
                    ' shows no mode at all.
                    C1ControlAux1OffRadio.Checked = False
                    C1ControlAux1AutoRadio.Checked = False
                    C1ControlAux1OnRadio.Checked = False
                End If
                ' Value 0x12(Wb) = 18 Reserved for use inside  wb control  
                If U_Aux12 = &H12 Then
                    ' Enabled is only ever set to False in this method; the Else branch sets the
                    ' caption and the checked button and leaves Enabled as it is.
                    C1ControlAux2OffRadio.Enabled = False
                    C1ControlAux2AutoRadio.Enabled = False
                    C1ControlAux2OnRadio.Enabled = False
                    C1Aux2ContGroupBox.Text = "Aux 2 Is Used For Wb Jr"
                Else
                    C1Aux2ContGroupBox.Text = "Aux 2 Manual On Off"
                    If U_Aux2 = 0 Then
                        C1ControlAux2OffRadio.Checked = True
                    ElseIf U_Aux2 = 1 Then
                        C1ControlAux2AutoRadio.Checked = True
                    ElseIf U_Aux2 = 2 Then
                        C1ControlAux2OnRadio.Checked = True
                    Else
                        C1ControlAux2OffRadio.Checked = False
                        C1ControlAux2AutoRadio.Checked = False
                        C1ControlAux2OnRadio.Checked = False
                    End If
                End If
            Case 2
                ' Same decoding as for Classic 1, applied to the C2 controls and group box.
                If U_Aux1 = 0 Then
                    C2ControlAux1OffRadio.Checked = True
                ElseIf U_Aux1 = 1 Then
                    C2ControlAux1AutoRadio.Checked = True
                ElseIf U_Aux1 = 2 Then
                    C2ControlAux1OnRadio.Checked = True
                Else
                    C2ControlAux1OffRadio.Checked = False
                    C2ControlAux1AutoRadio.Checked = False
                    C2ControlAux1OnRadio.Checked = False
                End If
                ' Value 0x12(Wb) = 18 Reserved for use inside  wb control  
                If U_Aux12 = &H12 Then
                    C2ControlAux2OffRadio.Enabled = False
                    C2ControlAux2AutoRadio.Enabled = False
                    C2ControlAux2OnRadio.Enabled = False
                    C2Aux2ContGroupBox.Text = "Aux 2 Is Used For Wb Jr"
                Else
                    C2Aux2ContGroupBox.Text = "Aux 2 Manual On Off"
                    If U_Aux2 = 0 Then
                        C2ControlAux2OffRadio.Checked = True
                    ElseIf U_Aux2 = 1 Then
                        C2ControlAux2AutoRadio.Checked = True
                    ElseIf U_Aux2 = 2 Then
                        C2ControlAux2OnRadio.Checked = True
                    Else
                        C2ControlAux2OffRadio.Checked = False
                        C2ControlAux2AutoRadio.Checked = False
                        C2ControlAux2OnRadio.Checked = False
                    End If
                End If
            Case 3
                ' Same decoding again, for the C3 controls and group box.
                If U_Aux1 = 0 Then
                    C3ControlAux1OffRadio.Checked = True
                ElseIf U_Aux1 = 1 Then
                    C3ControlAux1AutoRadio.Checked = True
                ElseIf U_Aux1 = 2 Then
                    C3ControlAux1OnRadio.Checked = True
                Else
                    C3ControlAux1OffRadio.Checked = False
                    C3ControlAux1AutoRadio.Checked = False
                    C3ControlAux1OnRadio.Checked = False
                End If

                ' Value 0x12(Wb) = 18 Reserved for use inside  wb control  
                If U_Aux12 = &H12 Then
                    C3ControlAux2OffRadio.Enabled = False
                    C3ControlAux2AutoRadio.Enabled = False
                    C3ControlAux2OnRadio.Enabled = False
                    C3Aux2ContGroupBox.Text = "Aux 2 Is Used For Wb Jr"
                Else
                    C3Aux2ContGroupBox.Text = "Aux 2 Manual On Off"
                    If U_Aux2 = 0 Then
                        C3ControlAux2OffRadio.Checked = True
                    ElseIf U_Aux2 = 1 Then
                        C3ControlAux2AutoRadio.Checked = True
                    ElseIf U_Aux2 = 2 Then
                        C3ControlAux2OnRadio.Checked = True
                    Else
                        C3ControlAux2OffRadio.Checked = False
                        C3ControlAux2AutoRadio.Checked = False
                        C3ControlAux2OnRadio.Checked = False
                    End If
                End If
            Case Else
                ' An id outside 1–3 shows an error dialog and leaves every button unchanged.
                MyDialogBoxForm.MyDialogBoxMsg = "Error : Invalid ClassicId Set RadioButtons"
                MyDialogBoxForm.MyDialogBoxType = 3
                MyDialogBoxForm.ShowDialog()

                Exit Sub
        End Select

    End Sub

    ''' <summary>
    ''' Writes one aux mode to a Classic and returns 1 on success, or -1 on any failure, cancel or
    ''' exception. ClassicId (1–3) picks the settings and error label, and NewMode is 0 Off, 1 Auto
    ''' or 2 On. U_Aux12FeildValue is the cached register value to start from. Aux12 chooses the
    ''' field to replace: 1 for Aux1, 2 for Aux2, and any other value writes the fields back
    ''' unchanged. On failure, ClassicDllErrorText and the Classic's error label carry the reason.
    ''' </summary>
    Private Function WriteAux12ClassicValue(ByVal ClassicId As Integer, ByVal NewMode As Integer, ByVal U_Aux12FeildValue As UInt16, ByVal Aux12 As Integer) As Integer
        Dim ReturnValue As Integer = 0

        Dim WriteInputValue As UInt16

        Dim ClassicIpAddr As String = ""
        Dim ClassicPort As Integer, ClassicPasswrd As UInteger
        ClassicPort = 0
        ClassicPasswrd = 0
        Dim U_RegisterValue As Integer
        Dim RetString As String
        RetString = ""
        WriteInputValue = 0

        Dim U_Aux12 As UInt16
        Dim U_LowBits As UInt16
        Dim U_Aux1 As UInt16
        Dim U_Aux2 As UInt16
        Try
            ' Same bit layout as in UpdateAux12RadioButtons, but the low six bits are kept in
            ' U_LowBits, so the rebuilt value leaves every bit outside the changed field as it
            ' was.
            U_Aux1 = (U_Aux12FeildValue And &HC0) >> 6
            U_LowBits = U_Aux12FeildValue And &H3F
            U_Aux2 = (U_Aux12FeildValue And &HC000) >> 14
            U_Aux12 = (U_Aux12FeildValue And &H3F00) >> 8
            ' Cleared so that text left from an earlier call is not reported as the reason for
            ' this one.
            ClassicDllErrorText = ""
            ' Address, port and write password come from the per-Classic application settings; an
            ' id outside 1–3 is refused before anything is sent.
            If ClassicId = 1 Then
                ClassicIpAddr = My.Settings.Classic1IP
                ClassicPort = My.Settings.Classic1Port
                ClassicPasswrd = My.Settings.Classic1Ser
            ElseIf ClassicId = 2 Then
                ClassicIpAddr = My.Settings.Classic2IP
                ClassicPort = My.Settings.Classic2Port
                ClassicPasswrd = My.Settings.Classic2Ser
            ElseIf ClassicId = 3 Then
                ClassicIpAddr = My.Settings.Classic3IP
                ClassicPort = My.Settings.Classic3Port
                ClassicPasswrd = My.Settings.Classic3Ser
            Else
                MyDialogBoxForm.MyDialogBoxMsg = "Error : Invalid ClassicId "
                MyDialogBoxForm.MyDialogBoxType = 3
                MyDialogBoxForm.ShowDialog()
                Return -1
            End If
            ' pass the new value to the proper bit fields for this updating
            If Aux12 = 1 Then
                U_Aux1 = NewMode
            ElseIf Aux12 = 2 Then
                U_Aux2 = NewMode
            End If
            ' Choosing On asks for confirmation first. Only a Cancel result stops the write; any
            ' other dialog result goes on to the device.
            If NewMode = 2 Then
                MyDialogBoxForm.MyDialogBoxMsg = "Are You Shure You Want This ' ON ' " & Chr(13) & "This Will Force On Mode Disabling The ' Auto ' function "
                MyDialogBoxForm.MyDialogBoxType = 3
                Dim result As DialogResult = MyDialogBoxForm.ShowDialog()
                If result = Windows.Forms.DialogResult.Cancel Then

                    ' All three ids get the same text, and the label is not set here; the calling
                    ' handler copies ClassicDllErrorText to it.
                    Select Case ClassicId
                        Case (1)
                            ClassicDllErrorText = " Turn On Aux Was Canceled"
                        Case (2)
                            ClassicDllErrorText = " Turn On Aux Was Canceled"
                        Case (3)
                            ClassicDllErrorText = " Turn On Aux Was Canceled"
                    End Select
                    Return -1
                End If
            Else
                ' Modes 0 and 1 pass this check. Values above 2 or below 0 are refused with a
                ' dialog before any connection is made.
                If NewMode < 0 Or NewMode > 2 Then
                    MyDialogBoxForm.MyDialogBoxMsg = "Error : Invalid Aux Mode Value "
                    MyDialogBoxForm.MyDialogBoxType = 3
                    MyDialogBoxForm.ShowDialog()
                    Return -1
                End If
            End If
            ' The four parts occupy separate bits, so the sum equals a bitwise OR and stays within
            ' 16 bits (at most &HC000 + &H3F00 + &HC0 + &H3F = &HFFFF). Example: from &H0040 (Aux1
            ' Auto), setting Aux2 to On gives (2 << 14) + 0 + (1 << 6) + 0 = &H8040 = 32832.
            WriteInputValue = (U_Aux2 << 14) + (U_Aux12 << 8) + (U_Aux1 << 6) + U_LowBits


            ' A setting that is not a literal IP address is treated as a host name and resolved
            ' through DnsLookup. The resolved address is used only for this call, and the stored
            ' setting is not changed.
            Dim ValidIp As Boolean = IsValidIPAddress(ClassicIpAddr)
            If Not (ValidIp) Then
                ' check if the this is a websit address
                ' Lets see if we can do a dns lookup and get a ip from the internet 
                Dim ResolvedIp As String
                ResolvedIp = DnsLookup(ClassicIpAddr)
                ValidIp = GlobalMainModule.IsValidIPAddress(ResolvedIp)
                If ValidIp Then
                    ClassicIpAddr = ResolvedIp
                Else
                    ' The label text and the dialog carry the same message, including
                    ' DnsErrorText. The method then returns -1 without any connection having been
                    ' opened.
                    ClassicDllErrorText = "Requested Remote Device Address " & ClassicIpAddr & ":" & ClassicPort & _
                        "  Dns lookup Failed,  Check Settings, Ip Address " & Chr(13) & DnsErrorText

                    MyDialogBoxForm.MyDialogBoxMsg = "Requested Remote Device Address " & ClassicIpAddr & ":" & ClassicPort &
                        "Dns lookup Failed,  Check Settings, Ip Address " & Chr(13) & DnsErrorText
                    MyDialogBoxForm.MyDialogBoxType = 3
                    MyDialogBoxForm.ShowDialog()
                    Select Case ClassicId
                        Case (1)
                            C1ControlErrLabel.Text = ClassicDllErrorText
                        Case (2)
                            C2ControlErrLabel.Text = ClassicDllErrorText
                        Case (3)
                            C3ControlErrLabel.Text = ClassicDllErrorText

                    End Select
                    Return -1
                End If
            End If

            '*** wait system Cursor *** wait dialog box ****
            ToolTipConnect.BackColor = Color.BlanchedAlmond
            ' The tooltip is always placed on the Classic 1 group box, 50 pixels in from its
            ' location, whichever Classic is being written, and it closes itself after 3000 ms.
            ' Every exit below hides it on that same control.
            ToolTipConnect.Active = True
            ToolTipConnect.ToolTipTitle = "Please Wait...."
            ToolTipConnect.Show("Connecting To Classic," & Environment.NewLine & "Updating Device" & Environment.NewLine _
             & "There may be a delay if the Device is not found ", Me.C1ControlGroupBox, Me.C1ControlGroupBox.Location.X + 50, Me.C1ControlGroupBox.Location.Y + 50, 3000)
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            MessageTextLabel.Text = ""

            ' Connect, set password, write and disconnect must run in this order; each device step
            ' signals failure with -1.
            ReturnValue = ConnectClassicDll(ClassicIpAddr, ClassicPort)
            ' This path does not call DisconnectClassic, since no connection was made; every later
            ' failure path does disconnect.
            If ReturnValue = -1 Then
                ToolTipConnect.Hide(Me.C1ControlGroupBox)
                ToolTipConnect.ToolTipTitle = ""
                Cursor.Current = Cursors.Default

                Select Case ClassicId
                    Case (1)
                        C1ControlErrLabel.Text = ClassicDllErrorText
                    Case (2)
                        C2ControlErrLabel.Text = ClassicDllErrorText
                    Case (3)
                        C3ControlErrLabel.Text = ClassicDLLModule.ClassicDllErrorText
                End Select
                Return -1
            End If
            ' Now lets set the password
            ReturnValue = SetWritePasWrdClassic(ClassicPasswrd)
            ' From here on a connection is open, so a rejected password disconnects before
            ' returning, leaving nothing open for the next call.
            If ReturnValue = -1 Then
                ToolTipConnect.Hide(Me.C1ControlGroupBox)
                ToolTipConnect.ToolTipTitle = ""
                Cursor.Current = Cursors.Default
                DisconnectClassic()
                Select Case ClassicId
                    Case (1)
                        C1ControlErrLabel.Text = ClassicDLLModule.ClassicDllErrorText
                    Case (2)
                        C2ControlErrLabel.Text = ClassicDLLModule.ClassicDllErrorText
                    Case (3)
                        C3ControlErrLabel.Text = ClassicDLLModule.ClassicDllErrorText
                End Select
                Return -1
            End If
            ' Write the  new  to the classic 
            U_RegisterValue = 4165
            ReturnValue = writeC16StringRegister(U_RegisterValue, CStr(WriteInputValue))
            If ReturnValue = -1 Then
                ToolTipConnect.Hide(Me.C1ControlGroupBox)
                ToolTipConnect.ToolTipTitle = ""
                Cursor.Current = Cursors.Default
                ' The message joins the Classic number, the return code and the text from
                ' GetLastCProgramError. It is shown on the label only, not in a dialog.
                RetString = GetLastCProgramError()
                Dim str As String
                str = ("Classic ") & ClassicId & " Write New Value Failed " & Chr(13) & ReturnValue & ("  ") & RetString
                ClassicDllErrorText = str

                Select Case ClassicId
                    Case (1)
                        C1ControlErrLabel.Text = ClassicDLLModule.ClassicDllErrorText
                    Case (2)
                        C2ControlErrLabel.Text = ClassicDLLModule.ClassicDllErrorText
                    Case (3)
                        C3ControlErrLabel.Text = ClassicDLLModule.ClassicDllErrorText
                End Select
                DisconnectClassic()
                Return -1
            End If
            ' Keep the value the Classic now holds, so the next change starts from it, and show it
            ' with the handlers held off, so the refresh writes nothing.
            Select Case ClassicId
                Case 1 : ReturnedRegisters1(63) = ReturnValue
                Case 2 : ReturnedRegisters2(63) = ReturnValue
                Case 3 : ReturnedRegisters3(63) = ReturnValue
            End Select
            isInitialised = False
            ' Masking keeps the low 16 bits of the Integer result so it converts to the UInt16
            ' parameter, with the same layout the handlers pass from the cache.
            UpdateAux12RadioButtons(ClassicId, ReturnValue And &HFFFF)
            isInitialised = True

            DisconnectClassic()

            ToolTipConnect.Hide(Me.C1ControlGroupBox)
            ToolTipConnect.ToolTipTitle = ""
            Cursor.Current = Cursors.Default
            ' The handlers test only for -1, so this 1 leads them to show the success text.
            Return 1

        Catch ex As Exception
            ' Any exception in the steps above lands here. The tooltip and cursor are reset, and
            ' the message goes to a dialog and to the Classic's label before -1 is returned.
            ClassicDllErrorText = (" Error: Program Exception, " & Chr(13)) & ex.Message
            ToolTipConnect.Hide(Me.C1ControlGroupBox)
            ToolTipConnect.ToolTipTitle = ""
            Cursor.Current = Cursors.Default

            MyDialogBoxForm.MyDialogBoxMsg = (" Error: Program Exception, " & Chr(13)) & ex.Message
            MyDialogBoxForm.MyDialogBoxType = 1
            MyDialogBoxForm.ShowDialog()
            Select Case ClassicId
                Case (1)
                    C1ControlErrLabel.Text = ClassicDllErrorText
                Case (2)
                    C2ControlErrLabel.Text = ClassicDLLModule.ClassicDllErrorText
                Case (3)
                    C3ControlErrLabel.Text = ClassicDLLModule.ClassicDllErrorText
            End Select
            Return -1
        End Try

    End Function

    ''' <summary>
    ''' Runs whenever the Classic 1 Aux1 Off button changes state. Checking one radio button
    ''' unchecks another in its group, so a click raises this event on two buttons; the Checked test
    ''' lets only the newly checked one write. isInitialised is False while code sets the buttons,
    ''' so those changes are ignored.
    ''' </summary>
    Private Sub C1ControlAux1OffRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1ControlAux1OffRadio.CheckedChanged
        Dim RetVal As Integer
        If isInitialised Then
            If C1ControlAux1OffRadio.Checked Then
                ' write the New value to the classic control and update the boxes
                RetVal = WriteAux12ClassicValue(1, 0, ReturnedRegisters1(63) And &HFFFF, 1)
                ' On failure the cache is unchanged, so redrawing from it puts the buttons back on
                ' the last value stored for this Classic. isInitialised is cleared so the redraw
                ' does not start a new write.
                If RetVal = -1 Then
                    C1ControlErrLabel.Text = ClassicDllErrorText
                    isInitialised = False
                    UpdateAux12RadioButtons(1, ReturnedRegisters1(63) And &HFFFF)
                    isInitialised = True
                Else
                    ' On success ReturnedRegisters1(63) holds the value the Classic read back, so
                    ' a later change from this dialog starts from it.
                    C1ControlErrLabel.Text = "Successfully Changed Value"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Classic 1 Aux1 Auto writes mode 1 into bits 6–7, with the same guard, write and
    ''' restore-on-failure steps as the Off handler.
    ''' </summary>
    Private Sub C1ControlAux1AutoRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1ControlAux1AutoRadio.CheckedChanged
        Dim RetVal As Integer
        If isInitialised Then
            If C1ControlAux1AutoRadio.Checked Then
                ' write the New value to the classic control and update the boxes
                RetVal = WriteAux12ClassicValue(1, 1, ReturnedRegisters1(63) And &HFFFF, 1)
                If RetVal = -1 Then
                    C1ControlErrLabel.Text = ClassicDllErrorText
                    isInitialised = False
                    UpdateAux12RadioButtons(1, ReturnedRegisters1(63) And &HFFFF)
                    isInitialised = True
                Else
                    C1ControlErrLabel.Text = "Successfully Changed Value"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Classic 1 Aux1 On writes mode 2, so WriteAux12ClassicValue first asks for confirmation. A
    ''' Cancel returns -1, and the buttons are set back from the cache.
    ''' </summary>
    Private Sub C1ControlAux1OnRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1ControlAux1OnRadio.CheckedChanged
        Dim RetVal As Integer
        If isInitialised Then
            If C1ControlAux1OnRadio.Checked Then
                ' write the New value to the classic control and update the boxes
                RetVal = WriteAux12ClassicValue(1, 2, ReturnedRegisters1(63) And &HFFFF, 1)
                If RetVal = -1 Then
                    C1ControlErrLabel.Text = ClassicDllErrorText
                    isInitialised = False
                    UpdateAux12RadioButtons(1, ReturnedRegisters1(63) And &HFFFF)
                    isInitialised = True
                Else
                    C1ControlErrLabel.Text = "Successfully Changed Value"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Classic 1 Aux2 Off writes mode 0 into bits 14–15 (Aux12 argument 2). While the Aux2 buttons
    ''' are disabled for the &amp;H12 case they cannot be clicked, so this handler is not reached by
    ''' the user then.
    ''' </summary>
    Private Sub C1ControlAux2OffRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1ControlAux2OffRadio.CheckedChanged
        Dim RetVal As Integer
        If isInitialised Then
            If C1ControlAux2OffRadio.Checked Then
                ' write the New value to the classic control and update the boxes
                RetVal = WriteAux12ClassicValue(1, 0, ReturnedRegisters1(63) And &HFFFF, 2)
                If RetVal = -1 Then
                    C1ControlErrLabel.Text = ClassicDllErrorText
                    isInitialised = False
                    UpdateAux12RadioButtons(1, ReturnedRegisters1(63) And &HFFFF)
                    isInitialised = True
                Else
                    C1ControlErrLabel.Text = "Successfully Changed Value"
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Classic 1 Aux2 Auto writes mode 1 into bits 14–15 from the Classic 1 cache.
    ''' </summary>
    Private Sub C1ControlAux2AutoRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1ControlAux2AutoRadio.CheckedChanged
        Dim RetVal As Integer
        If isInitialised Then
            If C1ControlAux2AutoRadio.Checked Then
                ' write the New value to the classic control and update the boxes
                RetVal = WriteAux12ClassicValue(1, 1, ReturnedRegisters1(63) And &HFFFF, 2)
                If RetVal = -1 Then
                    C1ControlErrLabel.Text = ClassicDllErrorText
                    isInitialised = False
                    UpdateAux12RadioButtons(1, ReturnedRegisters1(63) And &HFFFF)
                    isInitialised = True
                Else
                    C1ControlErrLabel.Text = "Successfully Changed Value"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Classic 1 Aux2 On writes mode 2 into bits 14–15, behind the same confirmation dialog as Aux1
    ''' On.
    ''' </summary>
    Private Sub C1ControlAux2OnRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1ControlAux2OnRadio.CheckedChanged
        Dim RetVal As Integer
        If isInitialised Then
            If C1ControlAux2OnRadio.Checked Then
                ' write the New value to the classic control and update the boxes
                RetVal = WriteAux12ClassicValue(1, 2, ReturnedRegisters1(63) And &HFFFF, 2)
                If RetVal = -1 Then
                    C1ControlErrLabel.Text = ClassicDllErrorText
                    isInitialised = False
                    UpdateAux12RadioButtons(1, ReturnedRegisters1(63) And &HFFFF)
                    isInitialised = True
                Else
                    C1ControlErrLabel.Text = "Successfully Changed Value"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Classic 2 Aux1 Off works like its Classic 1 counterpart, but reads ReturnedRegisters2(63)
    ''' and reports on C2ControlErrLabel.
    ''' </summary>
    Private Sub C2ControlAux1OffRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C2ControlAux1OffRadio.CheckedChanged
        Dim RetVal As Integer
        If isInitialised Then
            If C2ControlAux1OffRadio.Checked Then
                ' write the New value to the classic control and update the boxes
                RetVal = WriteAux12ClassicValue(2, 0, ReturnedRegisters2(63) And &HFFFF, 1)
                If RetVal = -1 Then
                    ' The error text is read through ClassicDLLModule here, where the Classic 1
                    ' handlers use the unqualified name.
                    C2ControlErrLabel.Text = ClassicDLLModule.ClassicDllErrorText
                    isInitialised = False
                    UpdateAux12RadioButtons(2, ReturnedRegisters2(63) And &HFFFF)
                    isInitialised = True
                Else
                    C2ControlErrLabel.Text = "Successfully Changed Value"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Classic 2 Aux1 Auto writes mode 1 into bits 6–7 of the Classic 2 cached value.
    ''' </summary>
    Private Sub C2ControlAux1AutoRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C2ControlAux1AutoRadio.CheckedChanged
        Dim RetVal As Integer
        If isInitialised Then
            If C2ControlAux1AutoRadio.Checked Then
                ' write the New value to the classic control and update the boxes
                RetVal = WriteAux12ClassicValue(2, 1, ReturnedRegisters2(63) And &HFFFF, 1)
                If RetVal = -1 Then
                    C2ControlErrLabel.Text = ClassicDLLModule.ClassicDllErrorText
                    isInitialised = False
                    UpdateAux12RadioButtons(2, ReturnedRegisters2(63) And &HFFFF)
                    isInitialised = True
                Else
                    C2ControlErrLabel.Text = "Successfully Changed Value"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Classic 2 Aux1 On writes mode 2 after confirmation; a cancel or failure redraws the Classic
    ''' 2 buttons from ReturnedRegisters2(63).
    ''' </summary>
    Private Sub C2ControlAux1OnRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C2ControlAux1OnRadio.CheckedChanged
        Dim RetVal As Integer
        If isInitialised Then
            If C2ControlAux1OnRadio.Checked Then
                ' write the New value to the classic control and update the boxes
                RetVal = WriteAux12ClassicValue(2, 2, ReturnedRegisters2(63) And &HFFFF, 1)
                If RetVal = -1 Then
                    C2ControlErrLabel.Text = ClassicDLLModule.ClassicDllErrorText
                    isInitialised = False
                    UpdateAux12RadioButtons(2, ReturnedRegisters2(63) And &HFFFF)
                    isInitialised = True
                Else
                    C2ControlErrLabel.Text = "Successfully Changed Value"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Classic 2 Aux2 Off writes mode 0 into bits 14–15 of the Classic 2 value.
    ''' </summary>
    Private Sub C2ControlAux2OffRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C2ControlAux2OffRadio.CheckedChanged
        Dim RetVal As Integer
        If isInitialised Then
            If C2ControlAux2OffRadio.Checked Then
                ' write the New value to the classic control and update the boxes
                RetVal = WriteAux12ClassicValue(2, 0, ReturnedRegisters2(63) And &HFFFF, 2)
                If RetVal = -1 Then
                    C2ControlErrLabel.Text = ClassicDLLModule.ClassicDllErrorText
                    isInitialised = False
                    UpdateAux12RadioButtons(2, ReturnedRegisters2(63) And &HFFFF)
                    isInitialised = True
                Else
                    C2ControlErrLabel.Text = "Successfully Changed Value"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Classic 2 Aux2 Auto writes mode 1 into bits 14–15 of the Classic 2 value.
    ''' </summary>
    Private Sub C2ControlAux2AutoRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C2ControlAux2AutoRadio.CheckedChanged
        Dim RetVal As Integer
        If isInitialised Then
            If C2ControlAux2AutoRadio.Checked Then
                ' write the New value to the classic control and update the boxes
                RetVal = WriteAux12ClassicValue(2, 1, ReturnedRegisters2(63) And &HFFFF, 2)
                If RetVal = -1 Then
                    C2ControlErrLabel.Text = ClassicDLLModule.ClassicDllErrorText
                    isInitialised = False
                    UpdateAux12RadioButtons(2, ReturnedRegisters2(63) And &HFFFF)
                    isInitialised = True
                Else
                    C2ControlErrLabel.Text = "Successfully Changed Value"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Classic 2 Aux2 On writes mode 2 into bits 14–15 after the confirmation dialog.
    ''' </summary>
    Private Sub C2ControlAux2OnRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C2ControlAux2OnRadio.CheckedChanged
        Dim RetVal As Integer
        If isInitialised Then
            If C2ControlAux2OnRadio.Checked Then
                ' write the New value to the classic control and update the boxes
                RetVal = WriteAux12ClassicValue(2, 2, ReturnedRegisters2(63) And &HFFFF, 2)
                If RetVal = -1 Then
                    C2ControlErrLabel.Text = ClassicDLLModule.ClassicDllErrorText
                    isInitialised = False
                    UpdateAux12RadioButtons(2, ReturnedRegisters2(63) And &HFFFF)
                    isInitialised = True
                Else
                    C2ControlErrLabel.Text = "Successfully Changed Value"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Classic 3 Aux1 Off works like its Classic 1 counterpart, but reads ReturnedRegisters3(63)
    ''' and reports on C3ControlErrLabel.
    ''' </summary>
    Private Sub C3ControlAux1OffRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C3ControlAux1OffRadio.CheckedChanged
        Dim RetVal As Integer
        If isInitialised Then
            If C3ControlAux1OffRadio.Checked Then
                ' write the New value to the classic control and update the boxes
                RetVal = WriteAux12ClassicValue(3, 0, ReturnedRegisters3(63) And &HFFFF, 1)
                If RetVal = -1 Then
                    C3ControlErrLabel.Text = ClassicDLLModule.ClassicDllErrorText
                    isInitialised = False
                    UpdateAux12RadioButtons(3, ReturnedRegisters3(63) And &HFFFF)
                    isInitialised = True
                Else
                    C3ControlErrLabel.Text = "Successfully Changed Value"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Classic 3 Aux1 Auto writes mode 1 into bits 6–7 of the Classic 3 cached value.
    ''' </summary>
    Private Sub C3ControlAux1AutoRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C3ControlAux1AutoRadio.CheckedChanged
        Dim RetVal As Integer
        If isInitialised Then
            If C3ControlAux1AutoRadio.Checked Then
                ' write the New value to the classic control and update the boxes
                RetVal = WriteAux12ClassicValue(3, 1, ReturnedRegisters3(63) And &HFFFF, 1)
                If RetVal = -1 Then
                    C3ControlErrLabel.Text = ClassicDLLModule.ClassicDllErrorText
                    isInitialised = False
                    UpdateAux12RadioButtons(3, ReturnedRegisters3(63) And &HFFFF)
                    isInitialised = True
                Else
                    C3ControlErrLabel.Text = "Successfully Changed Value"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Classic 3 Aux1 On writes mode 2 after confirmation; a cancel or failure redraws the Classic
    ''' 3 buttons from ReturnedRegisters3(63).
    ''' </summary>
    Private Sub C3ControlAux1OnRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C3ControlAux1OnRadio.CheckedChanged
        Dim RetVal As Integer
        If isInitialised Then
            If C3ControlAux1OnRadio.Checked Then
                ' write the New value to the classic control and update the boxes
                RetVal = WriteAux12ClassicValue(3, 2, ReturnedRegisters3(63) And &HFFFF, 1)
                If RetVal = -1 Then
                    C3ControlErrLabel.Text = ClassicDLLModule.ClassicDllErrorText
                    isInitialised = False
                    UpdateAux12RadioButtons(3, ReturnedRegisters3(63) And &HFFFF)
                    isInitialised = True
                Else
                    C3ControlErrLabel.Text = "Successfully Changed Value"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Classic 3 Aux2 Off writes mode 0 into bits 14–15 of the Classic 3 value.
    ''' </summary>
    Private Sub C3ControlAux2OffRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C3ControlAux2OffRadio.CheckedChanged
        Dim RetVal As Integer
        If isInitialised Then
            If C3ControlAux2OffRadio.Checked Then
                ' write the New value to the classic control and update the boxes
                RetVal = WriteAux12ClassicValue(3, 0, ReturnedRegisters3(63) And &HFFFF, 2)
                If RetVal = -1 Then
                    C3ControlErrLabel.Text = ClassicDLLModule.ClassicDllErrorText
                    isInitialised = False
                    UpdateAux12RadioButtons(3, ReturnedRegisters3(63) And &HFFFF)
                    isInitialised = True
                Else
                    C3ControlErrLabel.Text = "Successfully Changed Value"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Classic 3 Aux2 Auto writes mode 1 into bits 14–15 of the Classic 3 value.
    ''' </summary>
    Private Sub C3ControlAux2AutoRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C3ControlAux2AutoRadio.CheckedChanged
        Dim RetVal As Integer
        If isInitialised Then
            If C3ControlAux2AutoRadio.Checked Then
                ' write the New value to the classic control and update the boxes
                RetVal = WriteAux12ClassicValue(3, 1, ReturnedRegisters3(63) And &HFFFF, 2)
                If RetVal = -1 Then
                    C3ControlErrLabel.Text = ClassicDLLModule.ClassicDllErrorText
                    isInitialised = False
                    UpdateAux12RadioButtons(3, ReturnedRegisters3(63) And &HFFFF)
                    isInitialised = True
                Else
                    C3ControlErrLabel.Text = "Successfully Changed Value"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Classic 3 Aux2 On writes mode 2 into bits 14–15 after the confirmation dialog.
    ''' </summary>
    Private Sub C3ControlAux2OnRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C3ControlAux2OnRadio.CheckedChanged
        Dim RetVal As Integer
        If isInitialised Then
            If C3ControlAux2OnRadio.Checked Then
                ' write the New value to the classic control and update the boxes
                RetVal = WriteAux12ClassicValue(3, 2, ReturnedRegisters3(63) And &HFFFF, 2)
                ' As in every handler, only -1 counts as failure. Success leaves the new value in
                ' ReturnedRegisters3(63), which was stored by WriteAux12ClassicValue.
                If RetVal = -1 Then
                    C3ControlErrLabel.Text = ClassicDLLModule.ClassicDllErrorText
                    isInitialised = False
                    UpdateAux12RadioButtons(3, ReturnedRegisters3(63) And &HFFFF)
                    isInitialised = True
                Else
                    C3ControlErrLabel.Text = "Successfully Changed Value"
                End If
            End If
        End If
    End Sub

End Class
