Partial Public Class TabedDatamain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set IP + Port: edits the hub address the AXS tab reads (AxsSettingsIPAddress,
    ''' AxsSettingsPort). A new address drops the connection made to the old one.
    ''' </summary>
    Private Sub AxsIpSettingsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AxsIpSettingsButton.Click
        Using Dialog As New ClassicTabIpSettings With {.IpSetting = "AxsSettingsIPAddress", .PortSetting = "AxsSettingsPort"}
            Dialog.Text = "AXS Data Tables Address"
            Dialog.IpLabel.Text = "AXS IP Or Name"
            If Dialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                AXS_Disconnect()
                axsipAddress = My.Settings.AxsSettingsIPAddress
                axstcpPort = My.Settings.AxsSettingsPort
            End If
        End Using
    End Sub

    ''' <summary>Get AXS Block Info: reads the hub's block list into the Device Block List grid.</summary>
    Private Sub ButtonGetAxsBlockInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetAxsBlockInfo.Click
        Try
            GetAxsBlocks()
            AxsErrorLabel1.Text = BlocksFound & " Blocks Found At " & axsipAddress & ":" & axstcpPort
        Catch ex As Exception
            AxsErrorLabel1.Text = "Error occurred, ErrorCode: " & ex.Message
        End Try
    End Sub

    ''' <summary>Get/Update All Block fields: reads every listed block into its tab's grid.</summary>
    Private Sub ButtonUpdateAllAxsfields_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUpdateAllAxsfields.Click
        Try
            GetAxsBlocks()
            For Index As Integer = 0 To BlocksFound - 1
                If GetFieldDataClass.GetfieldData(Index, aryBlockDatafields(Index).StartAddress, aryBlockDatafields(Index).fieldsInBlock) = -1 Then
                    Throw New System.IO.IOException(ExceptionMessageAXS)
                End If
            Next
            AxsErrorLabel1.Text = BlocksFound & " Blocks Read From " & axsipAddress & ":" & axstcpPort
        Catch ex As Exception
            AxsErrorLabel1.Text = "Error occurred, ErrorCode: " & ex.Message
        End Try
    End Sub

    ''' <summary>Get/Update Active Tab fields: reads the block of the selected tab.</summary>
    Private Sub ButtonGetActiveAxsTabfields_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetActiveAxsTabfields.Click
        ExceptionMessage = ""
        GetActiveAXSTabfields()
        AxsErrorLabel1.Text = ExceptionMessage
    End Sub

End Class
