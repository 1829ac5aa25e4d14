''' <summary>
''' The program's message box. Set MyDialogBoxMsg and MyDialogBoxType, then ShowDialog: type 1
''' offers OK only; type 3 offers OK and Cancel, for callers that may stop on Cancel.
''' </summary>
Public Class MyDialogBoxForm

    Public MyDialogBoxMsg As String = ""
    Public MyDialogBoxType As Integer = 1

    Private Sub MyDialogBoxForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MessageLabel.Text = MyDialogBoxMsg
        Cancel_Button.Visible = (MyDialogBoxType = 3)
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
