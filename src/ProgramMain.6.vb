
Partial Public Class ProgramMain
    Inherits System.Windows.Forms.Form

    Private Sub GetClassic1Data()
        Throw New NotImplementedException("issue 3")
    End Sub

    Private Sub GetClassic2Data()
        Throw New NotImplementedException("issue 3")
    End Sub

    Private Sub GetClassic3Data()
        Throw New NotImplementedException("issue 3")
    End Sub

End Class
