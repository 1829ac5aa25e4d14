Public Class ClearClassicLogs1
    Inherits System.Windows.Forms.Form
    Public CCL_Name As String
    Public CCL_Ip As String
    Public CCL_Port As Integer
    Public CCL_PW As Integer
End Class
