''' <summary>
''' Writes a new value to one settings field of the Classic by its field number, in the field's
''' units: connects to ClassicTabipAddress, unlocks with TabCWriteLockPassword, writes and
''' disconnects. The result is OK when written; a failure shows its reason and the dialog stays.
''' </summary>
Public Class WriteCDataDialog
    Inherits System.Windows.Forms.Form
    Public WblockFieldNum As Integer
    Public WClassicFieldNum As Integer
    Public WCFieldName As String
    Public WCrawval As Object
    Public WCfieldval As String

    Private Sub WriteCDataDialog_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            FieldLabel.Text = "Row " & WblockFieldNum & ", Field " & WClassicFieldNum & " : " & WCFieldName
            ValueLabel.Text = "Value : " & WCfieldval & "     Raw : " & WCrawval
            NewValueTextBox.Text = WCfieldval
            StatusLabel.Text = ""
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim Written As Boolean = False
        If ConnectClassicDll(ClassicTabipAddress, ClassicTabtcpPort) <> 1 Then
            StatusLabel.Text = ClassicDllErrorText
        ElseIf SetWritePasWrdClassic(My.Settings.TabCWriteLockPassword) <> 1 Then
            StatusLabel.Text = ClassicDllErrorText
        ElseIf writeCFieldString(WClassicFieldNum, NewValueTextBox.Text) = -1 Then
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
