Public Class WriteDataAXSDialog
    Inherits System.Windows.Forms.Form
    Public Wblock As Integer
    Public WAxsFieldNum As Integer
    Public WFieldName As String
    Public Wrawval As Integer
    Public Wfieldval As String
End Class
