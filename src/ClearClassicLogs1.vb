''' <summary>
''' Clears a log of one Classic: the log picked is written as its code to register 4354 (1 daily
''' logs, 2 lifetime totals) after connecting to CCL_Ip:CCL_Port and unlocking with CCL_PW.
''' The fields are set before Show.
''' </summary>
Public Class ClearClassicLogs1
    Inherits System.Windows.Forms.Form
    Public CCL_Ip As String
    Public CCL_Port As Integer
    Public CCL_PW As Integer
    Private ClassicName As String

    ''' <summary>The name of the Classic the next clear goes to, shown in the title.</summary>
    Public Property CCL_Name As String
        Get
            Return ClassicName
        End Get
        Set(ByVal value As String)
            ClassicName = value
            Me.Text = "Clear Logs,  " & value
        End Set
    End Property

    Private Sub ClearLogsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearLogsButton.Click
        Dim LogCode As Integer = 1
        If LifetimeRadio.Checked Then LogCode = 2
        ResultLabel.Text = ""
        If ConnectClassicDll(CCL_Ip, CCL_Port) <> 1 Then
            ResultLabel.Text = ClassicDllErrorText
        ElseIf SetWritePasWrdClassic(CCL_PW) <> 1 Then
            ResultLabel.Text = ClassicDllErrorText
        ElseIf writeC16StringRegister(4354, CStr(LogCode)) = -1 Then
            ResultLabel.Text = "Clear Logs Failed " & GetLastCProgramError()
        Else
            ResultLabel.Text = "Logs Cleared : " & LogCode
        End If
        DisconnectClassic()
    End Sub

End Class
