' Partial form class whose Main does nothing but call Clasic1UpDate.
Option Strict On
Option Explicit On
Partial Public Class ProgramMain
    Inherits System.Windows.Forms.Form

    Public WithEvents UseAC_Timer1 As System.Windows.Forms.Timer

    Public Sub Main()
        Clasic1UpDate()
    End Sub


End Class
