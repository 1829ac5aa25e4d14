''' <summary>
''' Writes a new raw value to one writable field of a hub block (Wblock, the zero-based block
''' index, and WAxsFieldNum) with WriteFieldWithString, then reads the block again so its grid
''' shows the value the hub holds. A failed write shows its reason and the dialog stays.
''' </summary>
Public Class WriteDataAXSDialog
    Inherits System.Windows.Forms.Form
    Public Wblock As Integer
    Public WAxsFieldNum As Integer
    Public WFieldName As String
    Public Wrawval As Integer
    Public Wfieldval As String

    Private Sub WriteDataAXSDialog_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            FieldLabel.Text = "Block " & (Wblock + 1) & " Field " & WAxsFieldNum & " : " & WFieldName
            ValueLabel.Text = "Value : " & Wfieldval & "   Raw Value : " & Wrawval
            NewValueTextBox.Text = CStr(Wrawval)
            StatusLabel.Text = ""
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If WriteFieldWithString(Wblock + 1, WAxsFieldNum, NewValueTextBox.Text) <> 1 Then
            StatusLabel.Text = "Write Failed " & ExceptionMessageAXS
            Exit Sub
        End If
        GetFieldDataClass.GetfieldData(Wblock, aryBlockDatafields(Wblock).StartAddress, aryBlockDatafields(Wblock).fieldsInBlock)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
