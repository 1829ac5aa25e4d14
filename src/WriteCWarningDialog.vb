''' <summary>
''' Warns before a write to the Classic: OK goes on, Cancel stops the write.
''' </summary>
Public Class WriteCWarningDialog
    Inherits MyDialogBoxForm

    Public Sub New()
        MyBase.New()
        Me.Text = "Write To Classic"
        MyDialogBoxMsg = "Warning: This Writes A New Value Into The Classic." & vbCrLf & "A Wrong Value Can Stop Charging Or Harm The Batteries." & vbCrLf & vbCrLf & "Go On With The Write?"
        MyDialogBoxType = 3
    End Sub

End Class
