Public Class ClassicTabIpSettings
    Inherits System.Windows.Forms.Form
End Class
