Public Class WriteCAux12Dialog
    Inherits System.Windows.Forms.Form
    Public WClassicMbusFAdd As Integer
    Public WCFieldName As String
    Public WCrawval As Object
End Class
