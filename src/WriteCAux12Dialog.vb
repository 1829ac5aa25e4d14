''' <summary>
''' Writes a new 16-bit value to one settings register of the Classic by its Modbus address
''' (WClassicMbusFAdd, the manual's register number): connects to ClassicTabipAddress, unlocks
''' with TabCWriteLockPassword, writes and disconnects. The result is OK when written; a failure
''' shows its reason and the dialog stays.
''' </summary>
Public Class WriteCAux12Dialog
    Inherits System.Windows.Forms.Form
    Public WClassicMbusFAdd As Integer
    Public WCFieldName As String
    Public WCrawval As Object

    Private Sub WriteCAux12Dialog_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            FieldLabel.Text = "Register " & WClassicMbusFAdd & " : " & WCFieldName
            ValueLabel.Text = "Raw Value : " & WCrawval
            NewValueTextBox.Text = CStr(WCrawval)
            StatusLabel.Text = ""
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim Written As Boolean = False
        If ConnectClassicDll(ClassicTabipAddress, ClassicTabtcpPort) <> 1 Then
            StatusLabel.Text = ClassicDllErrorText
        ElseIf SetWritePasWrdClassic(My.Settings.TabCWriteLockPassword) <> 1 Then
            StatusLabel.Text = ClassicDllErrorText
        ElseIf writeC16StringRegister(WClassicMbusFAdd, NewValueTextBox.Text) = -1 Then
            StatusLabel.Text = GetLastCProgramError()
        Else
            Written = True
        End If
        DisconnectClassic()
        If Written Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
