''' <summary>
''' Writes a new 16-bit value to one settings register of the Classic by its Modbus address
''' (WClassicMbusFAdd, the manual's register number): connects to ClassicTabipAddress, unlocks
''' with TabCWriteLockPassword, writes and disconnects. The result is OK when written; a failure
''' shows its reason and the dialog stays. WriteCDataDialog and WriteDataAXSDialog are this
''' dialog with their own field and write.
''' </summary>
Public Class WriteCAux12Dialog
    Inherits System.Windows.Forms.Form
    Public WClassicMbusFAdd As Integer
    Public WCFieldName As String
    Public WCrawval As Object

    Private Sub WriteCAux12Dialog_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            StatusLabel.Text = ""
            ShowField()
        End If
    End Sub

    ''' <summary>Shows the field and its value before the write.</summary>
    Protected Overridable Sub ShowField()
        FieldLabel.Text = "Register " & WClassicMbusFAdd & " : " & WCFieldName
        ValueLabel.Text = "Raw Value : " & WCrawval
        NewValueTextBox.Text = CStr(WCrawval)
    End Sub

    ''' <summary>Writes the new value to the connected, unlocked Classic; -1 on failure.</summary>
    Protected Overridable Function WriteToClassic() As Integer
        Return writeC16StringRegister(WClassicMbusFAdd, NewValueTextBox.Text)
    End Function

    ''' <summary>Writes the new value; returns "" when written, else the reason.</summary>
    Protected Overridable Function WriteNewValue() As String
        Dim Failure As String = ""
        If ConnectClassicDll(ClassicTabipAddress, ClassicTabtcpPort) <> 1 Then
            Failure = ClassicDllErrorText
        ElseIf SetWritePasWrdClassic(My.Settings.TabCWriteLockPassword) <> 1 Then
            Failure = ClassicDllErrorText
        ElseIf WriteToClassic() = -1 Then
            Failure = GetLastCProgramError()
        End If
        DisconnectClassic()
        Return Failure
    End Function

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        StatusLabel.Text = WriteNewValue()
        If StatusLabel.Text = "" Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
