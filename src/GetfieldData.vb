''' <summary>
''' The hub's block list and the fields of blocks 1 to 10, as read over Modbus TCP.
''' </summary>
Module GetfieldData

    ''' <summary>One entry of the hub's block list.</summary>
    Public Structure AxsBlock
        Public StartAddress As Integer
        Public fieldsInBlock As Integer
    End Structure

    ''' <summary>One field of a block.</summary>
    Public Structure AxsField
        Public AXSFieldNum As Integer
        Public FieldName As String
        Public Value As String
        Public RawData As Integer
        Public MbusFAdd As Integer
        Public BlockNum As Integer
    End Structure

    Public aryBlockDatafields(9) As AxsBlock
    Public B1aryfieldsDataFields(120) As AxsField
    Public B2aryfieldsDataFields(120) As AxsField
    Public B3aryfieldsDataFields(120) As AxsField
    Public B4aryfieldsDataFields(120) As AxsField
    Public B5aryfieldsDataFields(120) As AxsField
    Public B6aryfieldsDataFields(120) As AxsField
    Public B7aryfieldsDataFields(120) As AxsField
    Public B8aryfieldsDataFields(120) As AxsField
    Public B9aryfieldsDataFields(120) As AxsField
    Public B10aryfieldsDataFields(120) As AxsField

    Public Function AsxGetBlockArrayName(ByVal BlockNumber As Integer) As Array
        Throw New NotImplementedException("issue 4")
    End Function

    Public Sub GetAxsBlocks()
        Throw New NotImplementedException("issue 4")
    End Sub

    Public Function GetIsFieldWrite(ByVal AxsFieldNum As Integer) As Integer
        Throw New NotImplementedException("issue 4")
    End Function

    Public Function WriteFieldWithString(ByVal Block As Integer, ByVal Field As Integer, ByVal Text As String) As Integer
        Throw New NotImplementedException("issue 4")
    End Function

End Module

Public Class GetFieldDataClass
    Public Shared Function GetfieldData(ByVal BlockIndex As Integer, ByVal StartAddress As Integer, ByVal FieldCount As Integer) As Integer
        Throw New NotImplementedException("issue 4")
    End Function
End Class

Public Class UpdateAxsDataClass
    Public Shared Function UpdateAllAxsData() As Integer
        Throw New NotImplementedException("issue 4")
    End Function
End Class
