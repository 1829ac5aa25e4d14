Public Class WriteAWarningDialog
    Inherits System.Windows.Forms.Form
End Class
