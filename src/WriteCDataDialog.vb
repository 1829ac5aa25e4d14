''' <summary>
''' Writes a new value to one settings field of the Classic by its field number, in the field's
''' units, the way WriteCAux12Dialog writes a register.
''' </summary>
Public Class WriteCDataDialog
    Inherits WriteCAux12Dialog
    Public WblockFieldNum As Integer
    Public WClassicFieldNum As Integer
    Public WCfieldval As String

    Public Sub New()
        MyBase.New()
        Me.Text = "Write Classic Field"
    End Sub

    Protected Overrides Sub ShowField()
        FieldLabel.Text = "Row " & WblockFieldNum & ", Field " & WClassicFieldNum & " : " & WCFieldName
        ValueLabel.Text = "Value : " & WCfieldval & "     Raw : " & WCrawval
        NewValueTextBox.Text = WCfieldval
    End Sub

    Protected Overrides Function WriteToClassic() As Integer
        Return writeCFieldString(WClassicFieldNum, NewValueTextBox.Text)
    End Function

End Class
