''' <summary>
''' Writes a new raw value to one writable field of a hub block (Wblock, the zero-based block
''' index, and WAxsFieldNum) with WriteFieldWithString, then reads the block again so its grid
''' shows the value the hub holds. A failed write shows its reason and the dialog stays.
''' </summary>
Public Class WriteDataAXSDialog
    Inherits WriteCAux12Dialog
    Public Wblock As Integer
    Public WAxsFieldNum As Integer
    Public WFieldName As String
    Public Wrawval As Integer
    Public Wfieldval As String

    Public Sub New()
        MyBase.New()
        Me.Text = "Write AXS Field"
    End Sub

    Protected Overrides Sub ShowField()
        FieldLabel.Text = "Block " & (Wblock + 1) & " Field " & WAxsFieldNum & " : " & WFieldName
        ValueLabel.Text = "Value : " & Wfieldval & "   Raw Value : " & Wrawval
        NewValueTextBox.Text = CStr(Wrawval)
    End Sub

    Protected Overrides Function WriteNewValue() As String
        If WriteFieldWithString(Wblock + 1, WAxsFieldNum, NewValueTextBox.Text) <> 1 Then Return "Write Failed " & ExceptionMessageAXS
        GetFieldDataClass.GetfieldData(Wblock, aryBlockDatafields(Wblock).StartAddress, aryBlockDatafields(Wblock).fieldsInBlock)
        Return ""
    End Function

End Class
