Partial Public Class ProgramMain
    Inherits System.Windows.Forms.Form

    Private Sub AutoAux1_CheckIf()
        Throw New NotImplementedException("issue 5")
    End Sub

    Private Sub AutoCharge_CheckIf()
        Throw New NotImplementedException("issue 5")
    End Sub

    Private Sub AutoUseAC_CheckIf()
        Throw New NotImplementedException("issue 5")
    End Sub

End Class
