''' <summary>
''' Holds shared state for delays, timers, AC use, battery voltage and charging, and wraps native
''' calls that write mode values, unlock writing and open a connection. The three mode setters write
''' the mode as decimal text into a numbered field of OB_Control_Block. On any failure, connect and
''' unlock record native error text in ClassicDllErrorText and call DisconnectClassic, and only
''' success returns 1.
''' </summary>
Module GlobalDeviceControl
    Friend UseAC_UpdateTime As UInt32
    Friend NotUseAC_UpdateTime As UInt32
    Friend UseAC_TimerRuning As Boolean
    Friend NotUseAC_TimerRuning As Boolean
    Friend UseAC_DelayTimeUp As Boolean
    Friend NotUseAC_DelayTimeUp As Boolean
    Friend Aux1Delay_TimerRuning As Boolean
    Friend Aux1DelayOff_TimeUp As Boolean = False

    Friend WbJrAmps As Decimal
    Friend UseingAC As Short
    Friend IsAC_Present As Boolean

    Friend ObBatV As Decimal
    Friend ChargOffOn As Boolean
    Friend AutoCharge_Time As UInt32
    Friend AutoCharge_TimerRuning As Boolean
    Friend AutoCharge_TimeUp As Boolean

    Friend Function Use_AC_Mode_Change(ByVal Mode As Integer) As Integer
        Dim Result As Integer = 0
        ' A zero handle means no control block is available, so the write is skipped and 0 is
        ' returned; otherwise the result of WriteFieldWithString is passed back.
        If OB_Control_Block <> 0 Then
            Result = WriteFieldWithString(OB_Control_Block, 67, CStr(Mode))
        End If
        Return Result
    End Function

    Friend Function Charge_Mode_Change(ByVal Mode As Integer) As Integer
        Dim Result As Integer = 0
        If OB_Control_Block <> 0 Then
            Result = WriteFieldWithString(OB_Control_Block, 70, CStr(Mode))
        End If
        Return Result
    End Function

    Friend Function Inverter_Mode_Change(ByVal Mode As Integer) As Integer
        Dim Result As Integer = 0
        If OB_Control_Block <> 0 Then
            Result = WriteFieldWithString(OB_Control_Block, 68, CStr(Mode))
        End If
        Return Result
    End Function

    Public Function SetWritePasWrdClassic(ByVal SnPasword As String) As Integer
        Dim ErrorText As String
        Dim Result As Integer
        Try
            ' CDbl throws on non-numeric text, which goes to the Catch. Numeric values of 10 or
            ' less, such as "5", are rejected without calling SetWriteLockPassword, while "12345"
            ' goes on to the unlock.
            If CDbl(SnPasword) > 10 Then
                Result = SetWriteLockPassword(SnPasword)
                ErrorText = GetLastCProgramError()
                ' Any result other than 1 is a failed unlock, so the dialog is shown modally, the
                ' connection is dropped and -1 is returned.
                If Result <> 1 Then
                    ErrorText = GetLastCProgramError()
                    ClassicDllErrorText = "Write Unlock Error " & vbCr & ErrorText
                    My.Forms.MyDialogBoxForm.MyDialogBoxMsg = CStr(Result) & " Error: Write Unlock, " & vbCr & ErrorText
                    My.Forms.MyDialogBoxForm.MyDialogBoxType = 3
                    My.Forms.MyDialogBoxForm.ShowDialog()
                    DisconnectClassic()
                    Return -1
                End If
            Else
                ' Appends to ClassicDllErrorText rather than replacing it, so earlier error text
                ' stays in front.
                ClassicDllErrorText = ClassicDllErrorText & "Write Unlock Error, Check Password = " & SnPasword
                My.Forms.MyDialogBoxForm.MyDialogBoxMsg = " Error: Write Unlock, Check Password  "
                My.Forms.MyDialogBoxForm.MyDialogBoxType = 3
                My.Forms.MyDialogBoxForm.ShowDialog()
                DisconnectClassic()
                Return -1
            End If
        Catch ex As Exception
            ErrorText = GetLastCProgramError()
            ClassicDllErrorText = "Write Unlock Error " & ErrorText & Environment.NewLine
            My.Forms.MyDialogBoxForm.MyDialogBoxMsg = " Error: Write Unlock  " & vbCr & ErrorText & ex.Message
            My.Forms.MyDialogBoxForm.MyDialogBoxType = 3
            My.Forms.MyDialogBoxForm.ShowDialog()
            DisconnectClassic()
            Return -1
        End Try
        Return 1
    End Function

    Public Function ConnectClassicDll(ByVal Ip As String, ByVal Port As Integer) As Integer
        Dim ConnectResult As Integer
        Dim ErrorText As String = ""
        ' Cleared first so a successful connect leaves no error text from an earlier attempt.
        ClassicDllErrorText = ""
        Try
            ConnectResult = ConnectToClassic(Ip, Port)
            ErrorText = GetLastCProgramError()
            ' Only results above 1 count as connected. This failure path shows no dialog and
            ' reports through ClassicDllErrorText and -1.
            If ConnectResult <= 1 Then
                ClassicDllErrorText = " Error: Connecting To Classic  " & Ip & vbCr & ErrorText
                DisconnectClassic()
                Return -1
            End If
        Catch ex As Exception
            ErrorText = GetLastCProgramError()
            ClassicDllErrorText = " Error: Connecting To Classic " & ErrorText
            My.Forms.MyDialogBoxForm.MyDialogBoxMsg = CStr(ConnectResult) & " Error: Connecting To Classic  " & Ip & vbCr & ErrorText & vbCr & ex.Message
            My.Forms.MyDialogBoxForm.MyDialogBoxType = 3
            My.Forms.MyDialogBoxForm.ShowDialog()
            DisconnectClassic()
            ' The exception path returns 0 rather than -1, so a thrown error gives callers a
            ' different failure code.
            Return 0
        End Try
        Return 1
    End Function

End Module
