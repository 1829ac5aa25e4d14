' Reads three blocks of fields from a Classic device over TCP, shows them in three grids, and lets
' the user write single block-3 fields. GetClassicTabData takes the address and port from
' settings, resolves a host name if needed, and connects. It then fills the C1, C2 and C3 field
' arrays and their grids in field order and disconnects, and the code returned by ConnectToClassic
' picks the success path or one of several error messages. The block-3 write button maps the
' clicked row back to the same array index, opens one of three dialogs chosen by row, and on OK
' calls GetClassicTabData again to refresh. Loading this form stops ProgramMain's update timer,
' and closing it restarts that timer and disconnects the AXS link.
Partial Public Class TabedDatamain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the last positive result of ConnectToClassic, which is shown in the status label as
    ''' the detected model; the IP settings button resets it to 0.
    ''' </summary>
    Dim CModel As Integer 'Store the model returned from the connection

    Friend WithEvents ToolTipConnect As System.Windows.Forms.ToolTip
    Friend WithEvents MainTabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents ClassicFeildTabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Classic1DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Classic2DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Classic3DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GetClassicDataButton2 As System.Windows.Forms.Button
    Friend WithEvents CT3WriteDataGridViewButtonColumn4 As System.Windows.Forms.DataGridViewButtonColumn

    Friend Sub GetClassicTabData()
        Dim CTabSt As Integer
        Dim Erstr As String = ""
        Dim Err_Reg_02 As Integer = 0
        Dim ConnErstr As String
        Dim ValidIp As Boolean
        Dim CFieldNumber As Integer
        Dim FieldIndex As Integer

        ' Later steps mostly append to this label with &, so clearing it first keeps only this
        ' run's messages; the -1 and -3 branches overwrite it instead.
        AxsErrorLabel1.Text = ""

        'Opens comm , read the Data, close comm
        'Comm Port Presets
        ClassicTabipAddress = My.Settings.ClassicTabIP
        ClassicTabtcpPort = My.Settings.ClassicTabPort

        ' If the setting is not a literal IP address, it is treated as a host name and resolved.
        ' If resolution fails, the method exits before any connection attempt, so the wait cursor
        ' and tooltip are never shown. An empty setting is not looked up (that gives this
        ' computer's address): it opens the settings form below.
        ValidIp = IsValidIPAddress(ClassicTabipAddress)
        If Not ValidIp And ClassicTabipAddress <> "" Then
            Dim ResolvedIp As String = DnsLookup(ClassicTabipAddress)
            ValidIp = IsValidIPAddress(ResolvedIp)
            If ValidIp Then
                ClassicTabipAddress = ResolvedIp
            Else
                AxsErrorLabel1.Text = "Requested Remote Device Address " & ClassicTabipAddress & ":" & ClassicTabtcpPort & "  Dns lookup Failed,  Check Settings, Ip Address " & Chr(13) & DnsErrorText
                Exit Sub
            End If
        End If

        ToolTipConnect.BackColor = Color.BlanchedAlmond
        ToolTipConnect.Active = True
        ToolTipConnect.ToolTipTitle = "Please Wait...."
        ' The tooltip is placed relative to the button and expires after 3000 ms; it is only
        ' hidden explicitly on the success path below.
        ToolTipConnect.Show("Connecting To Classic," & Environment.NewLine & "There may be a delay if the Classic is not found ", GetClassicDataButton2, GetClassicDataButton2.Location.X + 10, GetClassicDataButton2.Location.Y + 100, 3000)
        Cursor.Current = Cursors.WaitCursor

        Try

            ' This check sits inside the Try, so Exit Try leaves CTabSt at its default 0; the
            ' second Try then takes its final Else branch and only appends "0" to the label while
            ' the settings form is open.
            If ClassicTabipAddress = "" Then
                ' Show is non-modal, so this method continues and returns while the settings form
                ' stays open; the IP settings button handles that form being already visible.
                ClassicTabIpSettings.Show()
                Exit Try
            End If
            CTabSt = ConnectToClassic(ClassicTabipAddress, ClassicTabtcpPort)

            ' A positive value is the success case; 0 and negatives are sorted into the error
            ' branches of the second Try.
            If CTabSt > 0 Then
                CModel = CTabSt
                ' The flag is saved only when it changes, so repeated reads do not write the
                ' settings file each time.
                If Not My.Settings.IsClassic Then
                    My.Settings.IsClassic = True
                    My.Settings.Save()
                End If
                'Read each block
            End If
        Catch ex As Exception
            'Close dialog then Show dialog for errors
            Erstr = GetLastCProgramError()
            ' When ConnectToClassic itself throws, CTabSt is still 0 here, so the code shown is
            ' normally 0, and the second Try again falls to its final Else.
            AxsErrorLabel1.Text = "ConnectToClassic Error occurred, ErrorCode: " & ex.Message & "  " & CTabSt & Environment.NewLine
            MyDialogBoxForm.MyDialogBoxMsg = " Error: ConnectToClassic , " & ClassicTabipAddress & Chr(13) & Erstr & Chr(13) & ex.Message
            MyDialogBoxForm.MyDialogBoxType = 3
            MyDialogBoxForm.ShowDialog()
        End Try
        ' A separate Try so that a connect failure already reported above does not stop the status
        ' branches below from running.
        Try
            If CTabSt > 0 Then
                AxsErrorLabel1.Text = AxsErrorLabel1.Text & "Connected To: " & ClassicTabipAddress & ": " & ClassicTabtcpPort
                AxsErrorLabel1.Text = AxsErrorLabel1.Text & " > Classic " & CModel & " Charge Controller Detected"
                Classic3DataGridView.Rows.Clear()
                Classic1DataGridView.Rows.Clear()
                ' Block 1 reads fields 0 to 14, which is 15 elements; C1aryfieldsDataFields must
                ' hold at least that many or the loop throws into the outer Catch.
                Dim lastfield As Integer = 14
                'Data Fields Classic Block 1
                For FieldIndex = 0 To lastfield
                    C1aryfieldsDataFields(FieldIndex).fieldID = FieldIndex
                    ' Each field first comes from GetCFieldByBlock, and the GetLast... calls that
                    ' follow fill the rest of the same record, so their order after this call is
                    ' kept in all three loops.
                    C1aryfieldsDataFields(FieldIndex).Value = GetCFieldByBlock(1, FieldIndex)
                    ' Err_Reg_02 counts fields across all three blocks (15 + 23 + 25 = 63 reads)
                    ' whose value is the text ProgramError; with 2 such fields the closing message
                    ' reads "> Get Data >2 Read  Register ERRORS".
                    If C1aryfieldsDataFields(FieldIndex).Value = "ProgramError" Then Err_Reg_02 += 1
                    C1aryfieldsDataFields(FieldIndex).FieldSuffix = GetLastCFieldSufx()
                    C1aryfieldsDataFields(FieldIndex).MasterFieldNum = GetLastCFieldNumber()
                    C1aryfieldsDataFields(FieldIndex).FieldName = GetLastCFieldName()
                    If GetIsCFieldWrite(C1aryfieldsDataFields(FieldIndex).MasterFieldNum) Then C1aryfieldsDataFields(FieldIndex).Write = "Write Value"
                    Dim rawadduse As Integer = GetRawFieldVal()
                    ' 9999 from GetRawFieldVal is treated as a marker: the raw column then shows
                    ' NOT available instead of calling GetLastCrawDat.
                    If rawadduse = 9999 Then
                        C1aryfieldsDataFields(FieldIndex).RawData = "NOT available"
                    Else
                        C1aryfieldsDataFields(FieldIndex).RawData = GetLastCrawDat()
                    End If
                    C1aryfieldsDataFields(FieldIndex).BlockNum = 1
                    C1aryfieldsDataFields(FieldIndex).MbusFAdd = GetLastCModbus()
                    Dim r As New DataGridViewRow
                    ' CreateCells builds one cell per column of this grid, so the Cells indexes
                    ' below follow that grid's column order.
                    r.CreateCells(Me.Classic1DataGridView)
                    'should be done in set-up page
                    With r
                        .Cells(0).Value = C1aryfieldsDataFields(FieldIndex).fieldID
                        .Cells(1).Value = C1aryfieldsDataFields(FieldIndex).FieldName
                        .Cells(2).Value = C1aryfieldsDataFields(FieldIndex).Value & "  " & C1aryfieldsDataFields(FieldIndex).FieldSuffix
                    End With
                    Classic1DataGridView.Rows.Add(r)
                Next

                'Block 2
                Classic2DataGridView.Rows.Clear()
                ' Block 2 reads fields 0 to 22, 23 elements, with the same per-field steps as
                ' block 1.
                lastfield = 22
                For FieldIndex = 0 To lastfield
                    C2aryfieldsDataFields(FieldIndex).fieldID = FieldIndex
                    C2aryfieldsDataFields(FieldIndex).Value = GetCFieldByBlock(2, FieldIndex)
                    If C2aryfieldsDataFields(FieldIndex).Value = "ProgramError" Then Err_Reg_02 += 1
                    C2aryfieldsDataFields(FieldIndex).FieldSuffix = GetLastCFieldSufx()
                    C2aryfieldsDataFields(FieldIndex).MasterFieldNum = GetLastCFieldNumber()
                    C2aryfieldsDataFields(FieldIndex).FieldName = GetLastCFieldName()
                    If GetIsCFieldWrite(C2aryfieldsDataFields(FieldIndex).MasterFieldNum) Then C2aryfieldsDataFields(FieldIndex).Write = "Write Value"
                    Dim rawadduse As Integer = GetRawFieldVal()
                    If rawadduse = 9999 Then
                        C2aryfieldsDataFields(FieldIndex).RawData = "NOT available"
                    Else
                        C2aryfieldsDataFields(FieldIndex).RawData = GetLastCrawDat()
                    End If
                    C2aryfieldsDataFields(FieldIndex).BlockNum = 2
                    C2aryfieldsDataFields(FieldIndex).MbusFAdd = GetLastCModbus()

                    Dim r As New DataGridViewRow
                    r.CreateCells(Me.Classic2DataGridView)
                    'should be done in set-up page
                    With r
                        .Cells(0).Value = C2aryfieldsDataFields(FieldIndex).fieldID
                        .Cells(1).Value = C2aryfieldsDataFields(FieldIndex).FieldName
                        .Cells(2).Value = C2aryfieldsDataFields(FieldIndex).Value & "  " & C2aryfieldsDataFields(FieldIndex).FieldSuffix
                    End With
                    Classic2DataGridView.Rows.Add(r)
                Next

                'Block 3
                Classic3DataGridView.Rows.Clear()
                ' Block 3 reads fields 0 to 24, 25 elements. Row i of Classic3DataGridView is
                ' added as field i, and the write handler relies on that to index
                ' C3aryfieldsDataFields by row.
                lastfield = 24
                For FieldIndex = 0 To lastfield
                    C3aryfieldsDataFields(FieldIndex).fieldID = FieldIndex
                    C3aryfieldsDataFields(FieldIndex).Value = GetCFieldByBlock(3, FieldIndex)
                    If C3aryfieldsDataFields(FieldIndex).Value = "ProgramError" Then Err_Reg_02 += 1
                    C3aryfieldsDataFields(FieldIndex).FieldSuffix = GetLastCFieldSufx()
                    C3aryfieldsDataFields(FieldIndex).MasterFieldNum = GetLastCFieldNumber()
                    C3aryfieldsDataFields(FieldIndex).FieldName = GetLastCFieldName()
                    If GetIsCFieldWrite(C3aryfieldsDataFields(FieldIndex).MasterFieldNum) Then C3aryfieldsDataFields(FieldIndex).Write = "Write Value"
                    CFieldNumber = GetRawFieldVal()
                    If CFieldNumber = 9999 Then
                        C3aryfieldsDataFields(FieldIndex).RawData = "NOT available"
                    Else
                        C3aryfieldsDataFields(FieldIndex).RawData = GetLastCrawDat()
                    End If
                    C3aryfieldsDataFields(FieldIndex).BlockNum = 3
                    C3aryfieldsDataFields(FieldIndex).MbusFAdd = GetLastCModbus()

                    Dim r As New DataGridViewRow
                    r.CreateCells(Me.Classic3DataGridView)
                    'should be done in set-up page
                    With r
                        .Cells(0).Value = C3aryfieldsDataFields(FieldIndex).fieldID
                        .Cells(1).Value = C3aryfieldsDataFields(FieldIndex).FieldName
                        .Cells(2).Value = C3aryfieldsDataFields(FieldIndex).Value & "  " & C3aryfieldsDataFields(FieldIndex).FieldSuffix
                        ' Only the block-3 grid gets the write label, master field number, Modbus
                        ' address and raw data columns; blocks 1 and 2 show three columns.
                        .Cells(3).Value = C3aryfieldsDataFields(FieldIndex).Write
                        .Cells(4).Value = C3aryfieldsDataFields(FieldIndex).MasterFieldNum
                        .Cells(5).Value = C3aryfieldsDataFields(FieldIndex).MbusFAdd
                        .Cells(6).Value = C3aryfieldsDataFields(FieldIndex).RawData
                    End With
                    Classic3DataGridView.Rows.Add(r)
                Next
                ' Disconnect has its own Try, so a disconnect failure is shown in a dialog without
                ' reaching the outer Catch and without losing the data already in the grids.
                Try
                    DisconnectClassic()
                    If Err_Reg_02 > 0 Then
                        AxsErrorLabel1.Text = AxsErrorLabel1.Text & Environment.NewLine & " > Get Data >" & Err_Reg_02 & " Read  Register ERRORS > Disconected From   " & ClassicTabipAddress
                    Else
                        AxsErrorLabel1.Text = AxsErrorLabel1.Text & Environment.NewLine & " > Get Data > Disconected From   " & ClassicTabipAddress
                    End If

                Catch Me_ex As Exception
                    'Close dialog then Show dialog for errors
                    MyDialogBoxForm.MyDialogBoxMsg = "Disconnect Error Occurred , " & ClassicTabipAddress & Chr(13) & Erstr & Chr(13) & Me_ex.Message
                    MyDialogBoxForm.MyDialogBoxType = 3
                    MyDialogBoxForm.ShowDialog()
                End Try
                ToolTipConnect.Hide(GetClassicDataButton2)
                ToolTipConnect.ToolTipTitle = ""
            ElseIf CTabSt = -1 Then
                ConnErstr = "Connection failed: May be busy or configuration error!"
                AxsErrorLabel1.Text = CTabSt & ": " & ConnErstr
                MyDialogBoxForm.MyDialogBoxMsg = "Connect Error Occurred , " & ClassicTabipAddress & ": " & ClassicTabtcpPort & Chr(13) & " May be busy or Bad Ip Or Port ?  ?" & Chr(13) & Erstr
                MyDialogBoxForm.MyDialogBoxType = 3
                MyDialogBoxForm.ShowDialog()
            ElseIf CTabSt = -2 Then
                ConnErstr = "Classic Not Detected at ip or port!"
                AxsErrorLabel1.Text = AxsErrorLabel1.Text & Environment.NewLine & ConnErstr & ClassicTabipAddress & ": " & ClassicTabtcpPort
                'Close dialog then Show dialog for errors
                MyDialogBoxForm.MyDialogBoxMsg = "Connected To " & ClassicTabipAddress & "Classic Not Detected at port : " & ClassicTabtcpPort & Chr(13) & " May be busy or Bad Ip Or Port ?  ?" & Chr(13) & Erstr
                MyDialogBoxForm.MyDialogBoxType = 3
                MyDialogBoxForm.ShowDialog()

            ElseIf CTabSt = -3 Then
                ConnErstr = "modbus_read_registers 4101 error"
                AxsErrorLabel1.Text = CTabSt & ": " & ConnErstr
                'Close dialog then Show dialog for errors
                MyDialogBoxForm.MyDialogBoxMsg = "Connected To " & ClassicTabipAddress & " : " & ClassicTabtcpPort & Chr(13) & " modbus_read_registers 4101 error" & Chr(13) & Erstr
                MyDialogBoxForm.MyDialogBoxType = 3
                MyDialogBoxForm.ShowDialog()
            Else
                ' Any other non-positive code lands here, including 0 after a thrown connect or an
                ' empty address, and is appended as a bare number.
                AxsErrorLabel1.Text = AxsErrorLabel1.Text & Environment.NewLine & CTabSt & Environment.NewLine
            End If
        Catch ex As Exception
            ' The cursor is reset here as well, so it does not stay as the wait cursor after an
            ' error, and the connection a failed read leaves open is closed.
            Cursor.Current = Cursors.Default
            ' An exception from this call inside the Catch leaves the method; the refresh calls in
            ' the write handler catch it, the button click does not.
            DisconnectClassic()
            AxsErrorLabel1.Text = "Error occurred, ErrorCode: " & ex.Message
        End Try
        '**** end of get classic data
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub GetClassicDataButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetClassicDataButton2.Click
        GetClassicTabData()
    End Sub

    Private Sub ClassicTabIpSetButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClassicTabIpSetButton.Click
        ' Any open Classic connection is closed before the address can be changed.
        DisconnectClassic()
        ' The settings form may already be open non-modally from GetClassicTabData; ShowDialog on
        ' a visible form throws, so the visible case only restores its window.
        If ClassicTabIpSettings.Visible Then
            ClassicTabIpSettings.WindowState = FormWindowState.Normal
            ClassicTabIpSettings.MaximizeBox = True
        Else
            ' The model is cleared so a stale value is not reported for a device at a new address.
            CModel = 0
            ClassicTabIpSettings.ShowDialog()

        End If
    End Sub

    Private Sub TabedDatamain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The setting is multiplied by 60000 ms, so it is taken as minutes; for example 2 gives
        ' 120000. CUInt throws on a negative result.
        UpdateTime = CUInt(My.Settings.C1UpDateTime * 60000)
        ' Paired with the stop in the Load handler: ProgramMain's timer is paused while this form
        ' is open and restarted on close, with its first tick 5 seconds later.
        ProgramMain.UpdateTimer1.Interval = 5000
        ProgramMain.UpdateTimer1.Enabled = True
        ProgramMain.UpdateTimer1.Start()

        Try
            ' Only the AXS link is disconnected here; the Classic connection is closed at the end
            ' of each read or by the IP settings button.
            DisconnectAXS()
            IsAsxConnected = False
        Catch ex As Exception
            'Close dialog then Show dialog for errors
            MyDialogBoxForm.MyDialogBoxMsg = "Disconnect Error Occurred , " & ClassicTabipAddress & Chr(13) & ex.Message
            MyDialogBoxForm.MyDialogBoxType = 3
            MyDialogBoxForm.ShowDialog()
        End Try
    End Sub

    Private Sub TabedDatamain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ProgramMain.UpdateTimer1.Enabled = False
        ProgramMain.UpdateTimer1.Stop()
        Try
            ' Add and TestClassicDll each have their own Try, so a failure in the first still lets
            ' the second run and the rest of Load continue.
            Add(1, 20)
        Catch ex As Exception
            'Close dialog then Show dialog for errors
            MyDialogBoxForm.MyDialogBoxMsg = "Error Occurred" & Chr(13) & "ErrorCode: " & ex.Message
            MyDialogBoxForm.MyDialogBoxType = 3
            MyDialogBoxForm.ShowDialog()
        End Try
        Try
            TestClassicDll()
        Catch ex As Exception
            'Close dialog then Show dialog for errors
            MyDialogBoxForm.MyDialogBoxMsg = "Error Occurred" & Chr(13) & "ErrorCode: " & ex.Message
            MyDialogBoxForm.MyDialogBoxType = 3
            MyDialogBoxForm.ShowDialog()
        End Try

        axsipAddress = My.Settings.AxsSettingsIPAddress
        axstcpPort = My.Settings.AxsSettingsPort

        ' With OwnerDrawFixed the three tab controls raise DrawItem for each tab, and their
        ' headers are drawn there instead of by the system.
        MainTabControl1.DrawMode = TabDrawMode.OwnerDrawFixed
        AxsDataTabControl1.DrawMode = TabDrawMode.OwnerDrawFixed
        ClassicFeildTabControl1.DrawMode = TabDrawMode.OwnerDrawFixed

    End Sub


    Private Sub Classic3DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Classic3DataGridView.CellContentClick
        Dim masterfieldnumber, passval As Integer
        Dim warnresult As DialogResult
        Dim rowvar As Short
        ' RowIndex >= 0 ignores clicks on the header row, and only the write button column reacts.
        If e.RowIndex >= 0 And e.ColumnIndex = Classic3DataGridView.Columns("CT3WriteDataGridViewButtonColumn4").Index Then
            Try
                rowvar = e.RowIndex
                ' The row index is used directly as the array index, which holds because block-3
                ' rows are added in field order 0 to 24.
                masterfieldnumber = C3aryfieldsDataFields(e.RowIndex).MasterFieldNum
                ' Fields not reported as writable fall to the Not Writable dialog, whose message
                ' is followed by the master field number.
                If GetIsCFieldWrite(masterfieldnumber) = 1 Then
                    WriteCWarningDialog.ShowDialog()
                    warnresult = WriteCWarningDialog.DialogResult
                    ' Only Cancel aborts; any other result from the warning dialog continues to
                    ' the write.
                    If warnresult = System.Windows.Forms.DialogResult.Cancel Then Exit Sub

                    ' Row 24, the last block-3 field, opens the log clearing form with the saved
                    ' address, port and password. Convert.ToInt32 throws on a non-numeric
                    ' password, and the Catch below puts that message in the label.
                    If rowvar = 24 Then
                        passval = Convert.ToInt32(My.Settings.TabCWriteLockPassword)
                        ClearClassicLogs1.CCL_Ip = ClassicTabipAddress
                        ClearClassicLogs1.CCL_Port = ClassicTabtcpPort
                        ClearClassicLogs1.CCL_PW = passval
                        ClearClassicLogs1.Show()
                        Exit Sub
                    End If
                    ' Rows 7 to 23 use the aux dialog, which gets the field's Modbus address, name
                    ' and raw data; rows 0 to 6 fall through to the general write dialog below.
                    If rowvar >= 7 And rowvar < 24 Then
                        WriteCAux12Dialog.WClassicMbusFAdd = C3aryfieldsDataFields(rowvar).MbusFAdd
                        WriteCAux12Dialog.WCFieldName = C3aryfieldsDataFields(rowvar).FieldName
                        WriteCAux12Dialog.WCrawval = C3aryfieldsDataFields(rowvar).RawData
                        If WriteCAux12Dialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            Try
                                ' After a successful write the whole device is read again, which
                                ' reconnects and rebuilds all three grids so they show the new
                                ' value.
                                GetClassicTabData()

                            Catch ex As Exception
                                'Close dialog then Show dialog for errors
                                MyDialogBoxForm.MyDialogBoxMsg = "Refresh Data Page, Error Occurred" & Chr(13) & "ErrorCode: " & ex.Message
                                MyDialogBoxForm.MyDialogBoxType = 3
                                MyDialogBoxForm.ShowDialog()
                            End Try
                        Else
                            ' When the dialog is not confirmed, the label shows the last error
                            ' text from the Classic library.
                            AxsErrorLabel1.Text = GetLastCProgramError()
                        End If

                        Exit Sub
                    End If
                    ' Rows 0 to 6 reach this point. The dialog gets the row as the block field
                    ' number, along with the master field number, name, raw data and current
                    ' value.
                    WriteCDataDialog.WblockFieldNum = rowvar
                    WriteCDataDialog.WClassicFieldNum = C3aryfieldsDataFields(rowvar).MasterFieldNum
                    WriteCDataDialog.WCFieldName = C3aryfieldsDataFields(rowvar).FieldName
                    WriteCDataDialog.WCrawval = C3aryfieldsDataFields(rowvar).RawData
                    WriteCDataDialog.WCfieldval = C3aryfieldsDataFields(rowvar).Value
                    If WriteCDataDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        Try
                            GetClassicTabData()
                        Catch ex As Exception
                            'Close dialog then Show dialog for errors
                            MyDialogBoxForm.MyDialogBoxMsg = "Refresh Data Page, Error Occurred" & Chr(13) & "ErrorCode: " & ex.Message
                            MyDialogBoxForm.MyDialogBoxType = 3
                            MyDialogBoxForm.ShowDialog()
                        End Try
                    Else
                        AxsErrorLabel1.Text = GetLastCProgramError()

                    End If


                Else
                    MyDialogBoxForm.MyDialogBoxMsg = "Not Writable error" & masterfieldnumber
                    MyDialogBoxForm.MyDialogBoxType = 3
                    MyDialogBoxForm.ShowDialog()
                End If

            Catch ex As Exception
                ' Errors from the dialogs or the password conversion are shown in the label
                ' instead of a dialog.
                AxsErrorLabel1.Text = "Error occurred, ErrorCode: " & ex.Message
            End Try
        End If
    End Sub

End Class
