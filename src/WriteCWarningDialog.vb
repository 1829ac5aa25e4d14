Public Class WriteCWarningDialog
    Inherits System.Windows.Forms.Form
End Class
