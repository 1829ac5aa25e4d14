''' <summary>
''' Warns before a write to the Outback AXS: OK goes on, Cancel stops the write.
''' </summary>
Public Class WriteAWarningDialog
    Inherits MyDialogBoxForm

    Public Sub New()
        MyBase.New()
        Me.Text = "Write To Outback AXS"
        MyDialogBoxMsg = "Warning: This Writes A New Value Into The Outback AXS Or Its Inverter." & vbCrLf & "A Wrong Value Can Stop The Inverter Or Harm The Batteries." & vbCrLf & vbCrLf & "Go On With The Write?"
        MyDialogBoxType = 3
    End Sub

End Class
