Public Class WriteCDataDialog
    Inherits System.Windows.Forms.Form
    Public WblockFieldNum As Integer
    Public WClassicFieldNum As Integer
    Public WCFieldName As String
    Public WCrawval As Object
    Public WCfieldval As String
End Class
