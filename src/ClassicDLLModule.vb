''' <summary>
''' Field access to a Classic over Modbus TCP: connect, unlock, write registers, and read the
''' fields of the data tables window.
''' </summary>
Module ClassicDLLModule

    Public ClassicDllErrorText As String = ""

    ''' <summary>One row of a Classic data table.</summary>
    Public Structure ClassicField
        Public fieldID As Integer
        Public Value As String
        Public FieldSuffix As String
        Public MasterFieldNum As Integer
        Public FieldName As String
        Public Write As String
        Public RawData As Object
        Public BlockNum As Integer
        Public MbusFAdd As Integer
    End Structure

    Public C1aryfieldsDataFields(24) As ClassicField
    Public C2aryfieldsDataFields(24) As ClassicField
    Public C3aryfieldsDataFields(24) As ClassicField

    Public Function ConnectToClassic(ByVal Ip As String, ByVal Port As Integer) As Integer
        Throw New NotImplementedException("issue 7")
    End Function

    Public Sub DisconnectClassic()
        Throw New NotImplementedException("issue 7")
    End Sub

    Public Function GetLastCProgramError() As String
        Throw New NotImplementedException("issue 7")
    End Function

    Public Function SetWriteLockPassword(ByVal Password As String) As Integer
        Throw New NotImplementedException("issue 7")
    End Function

    Public Function writeC16StringRegister(ByVal Register As Integer, ByVal Text As String) As Integer
        Throw New NotImplementedException("issue 7")
    End Function

    Public Function GetCFieldByBlock(ByVal Block As Integer, ByVal Field As Integer) As String
        Throw New NotImplementedException("issue 8")
    End Function

    Public Function GetLastCFieldSufx() As String
        Throw New NotImplementedException("issue 8")
    End Function

    Public Function GetLastCFieldNumber() As Integer
        Throw New NotImplementedException("issue 8")
    End Function

    Public Function GetLastCFieldName() As String
        Throw New NotImplementedException("issue 8")
    End Function

    Public Function GetIsCFieldWrite(ByVal FieldNumber As Integer) As Integer
        Throw New NotImplementedException("issue 8")
    End Function

    Public Function GetRawFieldVal() As Integer
        Throw New NotImplementedException("issue 8")
    End Function

    Public Function GetLastCrawDat() As String
        Throw New NotImplementedException("issue 8")
    End Function

    Public Function GetLastCModbus() As Integer
        Throw New NotImplementedException("issue 8")
    End Function

    Public Function Add(ByVal A As Double, ByVal B As Double) As Double
        Throw New NotImplementedException("issue 8")
    End Function

    Public Function TestClassicDll() As Integer
        Throw New NotImplementedException("issue 8")
    End Function

End Module
