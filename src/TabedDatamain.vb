' Shows fields grouped into ten blocks, one DataGridView per block, and lets the user start a
' write of a single field. GetActiveAXSTabfields turns the tab selected in AxsDataTabControl1 into
' a zero-based block index. It reads that block's start address and field count from
' GetfieldData.aryBlockDatafields and passes them to GetFieldDataClass.GetfieldData; a result of
' -1 disconnects and reports an error. Each grid's write-button click maps its row to a record in
' that block's field array, checks GetIsFieldWrite, confirms through WriteAWarningDialog and hands
' the block number and field data to WriteDataAXSDialog. A shared DrawItem handler paints the tab
' captions of three tab controls.
Partial Public Class TabedDatamain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The selected tab of this control picks the block GetActiveAXSTabfields reads. Tab 0 is not a
    ''' block tab, and tabs 1 through 10 stand for blocks 0 through 9.
    ''' </summary>
    Friend WithEvents AxsDataTabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Each of the ten grids raises CellContentClick into its own handler below, and WithEvents is
    ''' what lets those Handles clauses bind. Grid N writes with block number N - 1.
    ''' </summary>
    Friend WithEvents Block1DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Block2DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Block3DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Block4DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Block5DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Block6DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Block7DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Block8DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Block9DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Block10DataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' The handlers find these button columns by name through Columns("BlockNWriteColumn"), so each
    ''' column's Name must match that string exactly. Otherwise the lookup fails and the click
    ''' handler throws before its Try block.
    ''' </summary>
    Friend WithEvents Block8WriteColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Block1WriteColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Block2WriteColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Block3WriteColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Block4WriteColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Block5WriteColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Block6WriteColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Block9WriteColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Block10WriteColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Block7WriteColumn As System.Windows.Forms.DataGridViewButtonColumn
    ''' <summary>
    ''' The click handlers send exceptions here rather than to a dialog, so a failed write setup
    ''' shows up only as text on this label.
    ''' </summary>
    Friend WithEvents AxsErrorLabel1 As System.Windows.Forms.Label

    ''' <summary>
    ''' Refreshes the block list, then fetches the field data of the block whose tab is selected. On
    ''' a -1 result it tries to disconnect, clears MainUpdateAxs.mainAXSconnected and shows an error
    ''' dialog. The cursor is reset to the default on every path out.
    ''' </summary>
    Friend Sub GetActiveAXSTabfields()
        Try

            ' Runs before aryBlockDatafields is read below, and it runs even when the selected tab
            ' is not a block tab.
            GetAxsBlocks()
            Dim rowindex As Integer
            Dim Block As Integer
            Dim startadd As Integer
            Dim casenum As Integer

            rowindex = AxsDataTabControl1.SelectedIndex

            ' Only tabs 1 through 10 are handled. For example, tab 3 becomes block index 2, and
            ' entry 2 of aryBlockDatafields supplies the start address and field count. Tab 0 or
            ' any higher index skips the fetch and leaves the selected tab unchanged.
            If rowindex > 0 And rowindex <= 10 Then
                rowindex = rowindex - 1
                ' aryBlockDatafields is indexed from zero by block. The per-block field arrays
                ' used by the click handlers are read from index 1 instead.
                startadd = GetfieldData.aryBlockDatafields(rowindex).StartAddress
                Block = GetfieldData.aryBlockDatafields(rowindex).fieldsInBlock
                ' The zero-based block index, its start address and its field count are passed
                ' together. Only a result of -1 is handled below as a failure.
                casenum = GetFieldDataClass.GetfieldData(rowindex, startadd, Block)

                ' The tab is switched to index 1 here and set back at the end of this branch.
                ' Inside this branch rowindex has already been lowered by one, so the final
                ' rowindex + 1 is the tab that was selected on entry.
                AxsDataTabControl1.SelectedIndex = 1


                ' The failure path always ends with the generic error dialog. If DisconnectAXS
                ' throws, the user first sees a second dialog carrying the exception text.
                If casenum = -1 Then
                    ExceptionMessage = "Error geting AXS Data"
                    ' The inner Try keeps a disconnect failure from reaching the outer Catch, so
                    ' the generic dialog and the tab restore below still run.
                    Try
                        DisconnectAXS()
                        ' Set only after DisconnectAXS returns normally. When it throws, this flag
                        ' keeps its old value.
                        MainUpdateAxs.mainAXSconnected = False
                    Catch ex As Exception
                        MainUpdateAxs.ExceptionMessageAXS = "Error Disconnect AXS "
                        MyDialogBoxForm.MyDialogBoxMsg = "Error geting AXS Data & Disconnect Error Occurred" & vbCr & "ErrorCode: " & ex.Message
                        MyDialogBoxForm.MyDialogBoxType = 3
                        MyDialogBoxForm.ShowDialog()
                    End Try
                    ' Shown whether or not the disconnect succeeded, as a modal dialog, so the tab
                    ' is restored only after the user closes it.
                    MyDialogBoxForm.MyDialogBoxMsg = "Error geting AXS Data "
                    MyDialogBoxForm.MyDialogBoxType = 3

                    MyDialogBoxForm.ShowDialog()

                End If
                ' Puts back the tab that was selected on entry. For example, block index 2 selects
                ' tab 3 again.
                AxsDataTabControl1.SelectedIndex = rowindex + 1
            End If

        Catch ex As Exception
            Cursor.Current = Cursors.Default
            ExceptionMessage = "Error occurred, ErrorCode: " & ex.Message
        End Try
        ' Repeats the reset done in the Catch, so the default cursor is restored on both the
        ' normal and the exception path.
        Cursor.Current = Cursors.Default
    End Sub
    'if this is any other Data  do the next
    Private Sub Block1DataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Block1DataGridView.CellContentClick
        ' RowIndex is -1 for the header row, so header clicks and clicks outside the write-button
        ' column are ignored. This handler uses block number 0 and the B1 field array.
        If e.RowIndex >= 0 And e.ColumnIndex = Block1DataGridView.Columns("Block1WriteColumn").Index Then
            Dim dialogresults As DialogResult
            Dim FieldIndex As Short
            Dim Block As Integer = 0
            Dim AxsFieldNum As Integer


            Try
                ' Grid rows count from 0 but the field array is read from index 1, so row 0 maps
                ' to B1aryfieldsDataFields(1) and row 4 to element 5. FieldIndex is a Short, so
                ' the sum must fit in that type.
                FieldIndex = 1 + e.RowIndex
                ' In this handler the lookup is inside the Try, so an out-of-range row ends up as
                ' text on AxsErrorLabel1.
                AxsFieldNum = GetfieldData.B1aryfieldsDataFields(FieldIndex).AXSFieldNum
                'if any Data  do the next
                If GetIsFieldWrite(AxsFieldNum) = 1 Then
                    ' The warning is modal, so nothing below runs until the user answers. Cancel
                    ' ends the handler before WriteDataAXSDialog receives any values.
                    WriteAWarningDialog.ShowDialog()
                    dialogresults = WriteAWarningDialog.DialogResult
                    If dialogresults = System.Windows.Forms.DialogResult.Cancel Then
                        Exit Sub
                    End If
                    ' Block stays 0 here, the same zero-based numbering that GetActiveAXSTabfields
                    ' uses, where the first block tab is index 1 minus one.
                    WriteDataAXSDialog.Wblock = Block
                    ' The field number, name, raw data and value all come from the same array
                    ' element, so the dialog gets one consistent field record.
                    WriteDataAXSDialog.WAxsFieldNum = GetfieldData.B1aryfieldsDataFields(FieldIndex).AXSFieldNum
                    WriteDataAXSDialog.WFieldName = GetfieldData.B1aryfieldsDataFields(FieldIndex).FieldName
                    WriteDataAXSDialog.Wrawval = GetfieldData.B1aryfieldsDataFields(FieldIndex).RawData
                    WriteDataAXSDialog.Wfieldval = GetfieldData.B1aryfieldsDataFields(FieldIndex).Value
                    ' Show is non-modal, so this handler returns while the dialog stays open. All
                    ' its W properties must therefore be set before this call.
                    WriteDataAXSDialog.Show()
                Else
                    ' The message includes the field number so the user can tell which field was
                    ' refused.
                    MyDialogBoxForm.MyDialogBoxMsg = "Not Writable Error, Field " & AxsFieldNum
                    MyDialogBoxForm.MyDialogBoxType = 3
                    MyDialogBoxForm.ShowDialog()
                End If
            Catch ex As Exception
                ' Failures during lookup or dialog setup are shown only on the label, without
                ' interrupting the user.
                AxsErrorLabel1.Text = "Error occurred, ErrorCode: " & ex.Message
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Same flow as the Block1 handler, for the second grid, block number 1 and the B2 field array.
    ''' </summary>
    Private Sub Block2DataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Block2DataGridView.CellContentClick
        If e.RowIndex >= 0 And e.ColumnIndex = Block2DataGridView.Columns("Block2WriteColumn").Index Then

            ' Zero-based block number for the second grid, handed to WriteDataAXSDialog.Wblock.
            Dim Block As Integer = 1
            Dim FieldIndex As Short
            Dim AxsFieldNum As Integer
            Dim dialogresults As DialogResult
            FieldIndex = 1 + e.RowIndex
            ' Unlike the Block1 handler, this lookup comes before the Try. An exception here
            ' leaves the handler instead of reaching AxsErrorLabel1.
            AxsFieldNum = GetfieldData.B2aryfieldsDataFields(FieldIndex).AXSFieldNum
            Try
                'if any Data  do the next

                If GetIsFieldWrite(AxsFieldNum) = 1 Then
                    WriteAWarningDialog.ShowDialog()
                    dialogresults = WriteAWarningDialog.DialogResult
                    If dialogresults = System.Windows.Forms.DialogResult.Cancel Then
                        Exit Sub
                    End If
                    WriteDataAXSDialog.Wblock = Block
                    WriteDataAXSDialog.WAxsFieldNum = GetfieldData.B2aryfieldsDataFields(FieldIndex).AXSFieldNum
                    WriteDataAXSDialog.WFieldName = GetfieldData.B2aryfieldsDataFields(FieldIndex).FieldName
                    WriteDataAXSDialog.Wrawval = GetfieldData.B2aryfieldsDataFields(FieldIndex).RawData
                    WriteDataAXSDialog.Wfieldval = GetfieldData.B2aryfieldsDataFields(FieldIndex).Value
                    WriteDataAXSDialog.Show()
                Else
                    MyDialogBoxForm.MyDialogBoxMsg = "Not Writable Error, Field " & AxsFieldNum
                    MyDialogBoxForm.MyDialogBoxType = 3
                    MyDialogBoxForm.ShowDialog()
                End If
            Catch ex As Exception
                AxsErrorLabel1.Text = "Error occurred, ErrorCode: " & ex.Message
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Third grid: block number 2, field records from B3aryfieldsDataFields, and the same
    ''' row-plus-one mapping.
    ''' </summary>
    Private Sub Block3DataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Block3DataGridView.CellContentClick
        If e.RowIndex >= 0 And e.ColumnIndex = Block3DataGridView.Columns("Block3WriteColumn").Index Then

            Dim Block As Integer = 2
            Dim FieldIndex As Short
            Dim AxsFieldNum As Integer
            Dim dialogresults As DialogResult
            FieldIndex = 1 + e.RowIndex
            ' Runs outside the Try, like every handler after Block1.
            AxsFieldNum = GetfieldData.B3aryfieldsDataFields(FieldIndex).AXSFieldNum
            Try
                'if any Data  do the next

                If GetIsFieldWrite(AxsFieldNum) = 1 Then
                    WriteAWarningDialog.ShowDialog()
                    dialogresults = WriteAWarningDialog.DialogResult
                    If dialogresults = System.Windows.Forms.DialogResult.Cancel Then
                        Exit Sub
                    End If
                    WriteDataAXSDialog.Wblock = Block
                    WriteDataAXSDialog.WAxsFieldNum = GetfieldData.B3aryfieldsDataFields(FieldIndex).AXSFieldNum
                    WriteDataAXSDialog.WFieldName = GetfieldData.B3aryfieldsDataFields(FieldIndex).FieldName
                    WriteDataAXSDialog.Wrawval = GetfieldData.B3aryfieldsDataFields(FieldIndex).RawData
                    WriteDataAXSDialog.Wfieldval = GetfieldData.B3aryfieldsDataFields(FieldIndex).Value
                    WriteDataAXSDialog.Show()
                Else
                    MyDialogBoxForm.MyDialogBoxMsg = "Not Writable Error, Field " & AxsFieldNum
                    MyDialogBoxForm.MyDialogBoxType = 3
                    MyDialogBoxForm.ShowDialog()
                End If
            Catch ex As Exception
                AxsErrorLabel1.Text = "Error occurred, ErrorCode: " & ex.Message
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Fourth grid: block number 3, field records from B4aryfieldsDataFields.
    ''' </summary>
    Private Sub Block4DataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Block4DataGridView.CellContentClick
        If e.RowIndex >= 0 And e.ColumnIndex = Block4DataGridView.Columns("Block4WriteColumn").Index Then

            Dim Block As Integer = 3

            Dim FieldIndex As Short
            Dim AxsFieldNum As Integer
            Dim dialogresults As DialogResult
            FieldIndex = 1 + e.RowIndex
            ' Row 0 of this grid reads element 1 of B4aryfieldsDataFields.
            AxsFieldNum = GetfieldData.B4aryfieldsDataFields(FieldIndex).AXSFieldNum
            Try
                'if any Data  do the next

                If GetIsFieldWrite(AxsFieldNum) = 1 Then
                    WriteAWarningDialog.ShowDialog()
                    dialogresults = WriteAWarningDialog.DialogResult
                    If dialogresults = System.Windows.Forms.DialogResult.Cancel Then
                        Exit Sub
                    End If
                    WriteDataAXSDialog.Wblock = Block
                    WriteDataAXSDialog.WAxsFieldNum = GetfieldData.B4aryfieldsDataFields(FieldIndex).AXSFieldNum
                    WriteDataAXSDialog.WFieldName = GetfieldData.B4aryfieldsDataFields(FieldIndex).FieldName
                    WriteDataAXSDialog.Wrawval = GetfieldData.B4aryfieldsDataFields(FieldIndex).RawData
                    WriteDataAXSDialog.Wfieldval = GetfieldData.B4aryfieldsDataFields(FieldIndex).Value
                    WriteDataAXSDialog.Show()
                Else
                    MyDialogBoxForm.MyDialogBoxMsg = "Not Writable Error, Field " & AxsFieldNum
                    MyDialogBoxForm.MyDialogBoxType = 3
                    MyDialogBoxForm.ShowDialog()
                End If
            Catch ex As Exception
                AxsErrorLabel1.Text = "Error occurred, ErrorCode: " & ex.Message
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Fifth grid: block number 4, field records from B5aryfieldsDataFields.
    ''' </summary>
    Private Sub Block5DataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Block5DataGridView.CellContentClick
        If e.RowIndex >= 0 And e.ColumnIndex = Block5DataGridView.Columns("Block5WriteColumn").Index Then

            Dim Block As Integer = 4

            Dim FieldIndex As Short
            Dim AxsFieldNum As Integer
            Dim dialogresults As DialogResult
            FieldIndex = 1 + e.RowIndex
            ' Lookup outside the Try, as in the Block2 handler.
            AxsFieldNum = GetfieldData.B5aryfieldsDataFields(FieldIndex).AXSFieldNum
            Try
                'if any Data  do the next

                If GetIsFieldWrite(AxsFieldNum) = 1 Then
                    WriteAWarningDialog.ShowDialog()
                    dialogresults = WriteAWarningDialog.DialogResult
                    If dialogresults = System.Windows.Forms.DialogResult.Cancel Then
                        Exit Sub
                    End If
                    WriteDataAXSDialog.Wblock = Block
                    WriteDataAXSDialog.WAxsFieldNum = GetfieldData.B5aryfieldsDataFields(FieldIndex).AXSFieldNum
                    WriteDataAXSDialog.WFieldName = GetfieldData.B5aryfieldsDataFields(FieldIndex).FieldName
                    WriteDataAXSDialog.Wrawval = GetfieldData.B5aryfieldsDataFields(FieldIndex).RawData
                    WriteDataAXSDialog.Wfieldval = GetfieldData.B5aryfieldsDataFields(FieldIndex).Value
                    WriteDataAXSDialog.Show()
                Else
                    MyDialogBoxForm.MyDialogBoxMsg = "Not Writable Error, Field " & AxsFieldNum
                    MyDialogBoxForm.MyDialogBoxType = 3
                    MyDialogBoxForm.ShowDialog()
                End If
            Catch ex As Exception
                AxsErrorLabel1.Text = "Error occurred, ErrorCode: " & ex.Message
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Sixth grid: block number 5, field records from B6aryfieldsDataFields.
    ''' </summary>
    Private Sub Block6DataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Block6DataGridView.CellContentClick
        If e.RowIndex >= 0 And e.ColumnIndex = Block6DataGridView.Columns("Block6WriteColumn").Index Then

            Dim Block As Integer = 5

            Dim FieldIndex As Short
            Dim AxsFieldNum As Integer
            Dim dialogresults As DialogResult
            FieldIndex = 1 + e.RowIndex
            ' Row 0 of this grid reads element 1 of B6aryfieldsDataFields.
            AxsFieldNum = GetfieldData.B6aryfieldsDataFields(FieldIndex).AXSFieldNum
            Try
                'if any Data  do the next

                If GetIsFieldWrite(AxsFieldNum) = 1 Then
                    WriteAWarningDialog.ShowDialog()
                    dialogresults = WriteAWarningDialog.DialogResult
                    If dialogresults = System.Windows.Forms.DialogResult.Cancel Then
                        Exit Sub
                    End If
                    WriteDataAXSDialog.Wblock = Block
                    WriteDataAXSDialog.WAxsFieldNum = GetfieldData.B6aryfieldsDataFields(FieldIndex).AXSFieldNum
                    WriteDataAXSDialog.WFieldName = GetfieldData.B6aryfieldsDataFields(FieldIndex).FieldName
                    WriteDataAXSDialog.Wrawval = GetfieldData.B6aryfieldsDataFields(FieldIndex).RawData
                    WriteDataAXSDialog.Wfieldval = GetfieldData.B6aryfieldsDataFields(FieldIndex).Value
                    WriteDataAXSDialog.Show()
                Else
                    MyDialogBoxForm.MyDialogBoxMsg = "Not Writable Error, Field " & AxsFieldNum
                    MyDialogBoxForm.MyDialogBoxType = 3
                    MyDialogBoxForm.ShowDialog()
                End If
            Catch ex As Exception
                AxsErrorLabel1.Text = "Error occurred, ErrorCode: " & ex.Message
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Seventh grid: block number 6, field records from B7aryfieldsDataFields.
    ''' </summary>
    Private Sub Block7DataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Block7DataGridView.CellContentClick
        If e.RowIndex >= 0 And e.ColumnIndex = Block7DataGridView.Columns("Block7WriteColumn").Index Then

            Dim Block As Integer = 6

            Dim FieldIndex As Short
            Dim AxsFieldNum As Integer
            Dim dialogresults As DialogResult
            FieldIndex = 1 + e.RowIndex
            ' Lookup outside the Try, as in the Block2 handler.
            AxsFieldNum = GetfieldData.B7aryfieldsDataFields(FieldIndex).AXSFieldNum
            Try
                'if any Data  do the next

                If GetIsFieldWrite(AxsFieldNum) = 1 Then
                    WriteAWarningDialog.ShowDialog()
                    dialogresults = WriteAWarningDialog.DialogResult
                    If dialogresults = System.Windows.Forms.DialogResult.Cancel Then
                        Exit Sub
                    End If
                    WriteDataAXSDialog.Wblock = Block
                    WriteDataAXSDialog.WAxsFieldNum = GetfieldData.B7aryfieldsDataFields(FieldIndex).AXSFieldNum
                    WriteDataAXSDialog.WFieldName = GetfieldData.B7aryfieldsDataFields(FieldIndex).FieldName
                    WriteDataAXSDialog.Wrawval = GetfieldData.B7aryfieldsDataFields(FieldIndex).RawData
                    WriteDataAXSDialog.Wfieldval = GetfieldData.B7aryfieldsDataFields(FieldIndex).Value
                    WriteDataAXSDialog.Show()
                Else
                    MyDialogBoxForm.MyDialogBoxMsg = "Not Writable Error, Field " & AxsFieldNum
                    MyDialogBoxForm.MyDialogBoxType = 3
                    MyDialogBoxForm.ShowDialog()
                End If
            Catch ex As Exception
                AxsErrorLabel1.Text = "Error occurred, ErrorCode: " & ex.Message
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Eighth grid: block number 7, field records from B8aryfieldsDataFields.
    ''' </summary>
    Private Sub Block8DataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Block8DataGridView.CellContentClick
        If e.RowIndex >= 0 And e.ColumnIndex = Block8DataGridView.Columns("Block8WriteColumn").Index Then

            Dim Block As Integer = 7

            Dim FieldIndex As Short
            Dim AxsFieldNum As Integer
            Dim dialogresults As DialogResult
            FieldIndex = 1 + e.RowIndex
            ' Row 0 of this grid reads element 1 of B8aryfieldsDataFields.
            AxsFieldNum = GetfieldData.B8aryfieldsDataFields(FieldIndex).AXSFieldNum
            Try
                'if any Data  do the next

                If GetIsFieldWrite(AxsFieldNum) = 1 Then
                    WriteAWarningDialog.ShowDialog()
                    dialogresults = WriteAWarningDialog.DialogResult
                    If dialogresults = System.Windows.Forms.DialogResult.Cancel Then
                        Exit Sub
                    End If
                    WriteDataAXSDialog.Wblock = Block
                    WriteDataAXSDialog.WAxsFieldNum = GetfieldData.B8aryfieldsDataFields(FieldIndex).AXSFieldNum
                    WriteDataAXSDialog.WFieldName = GetfieldData.B8aryfieldsDataFields(FieldIndex).FieldName
                    WriteDataAXSDialog.Wrawval = GetfieldData.B8aryfieldsDataFields(FieldIndex).RawData
                    WriteDataAXSDialog.Wfieldval = GetfieldData.B8aryfieldsDataFields(FieldIndex).Value
                    WriteDataAXSDialog.Show()
                Else
                    MyDialogBoxForm.MyDialogBoxMsg = "Not Writable Error, Field " & AxsFieldNum
                    MyDialogBoxForm.MyDialogBoxType = 3
                    MyDialogBoxForm.ShowDialog()
                End If
            Catch ex As Exception
                AxsErrorLabel1.Text = "Error occurred, ErrorCode: " & ex.Message
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Ninth grid: block number 8, field records from B9aryfieldsDataFields.
    ''' </summary>
    Private Sub Block9DataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Block9DataGridView.CellContentClick
        If e.RowIndex >= 0 And e.ColumnIndex = Block9DataGridView.Columns("Block9WriteColumn").Index Then

            Dim Block As Integer = 8


            Dim FieldIndex As Short
            Dim AxsFieldNum As Integer
            Dim dialogresults As DialogResult
            FieldIndex = 1 + e.RowIndex
            ' Lookup outside the Try, as in the Block2 handler.
            AxsFieldNum = GetfieldData.B9aryfieldsDataFields(FieldIndex).AXSFieldNum
            Try
                'if any Data  do the next

                If GetIsFieldWrite(AxsFieldNum) = 1 Then
                    WriteAWarningDialog.ShowDialog()
                    dialogresults = WriteAWarningDialog.DialogResult
                    If dialogresults = System.Windows.Forms.DialogResult.Cancel Then
                        Exit Sub
                    End If
                    WriteDataAXSDialog.Wblock = Block
                    WriteDataAXSDialog.WAxsFieldNum = GetfieldData.B9aryfieldsDataFields(FieldIndex).AXSFieldNum
                    WriteDataAXSDialog.WFieldName = GetfieldData.B9aryfieldsDataFields(FieldIndex).FieldName
                    WriteDataAXSDialog.Wrawval = GetfieldData.B9aryfieldsDataFields(FieldIndex).RawData
                    WriteDataAXSDialog.Wfieldval = GetfieldData.B9aryfieldsDataFields(FieldIndex).Value
                    WriteDataAXSDialog.Show()
                Else
                    MyDialogBoxForm.MyDialogBoxMsg = "Not Writable Error, Field " & AxsFieldNum
                    MyDialogBoxForm.MyDialogBoxType = 3
                    MyDialogBoxForm.ShowDialog()
                End If
            Catch ex As Exception
                AxsErrorLabel1.Text = "Error occurred, ErrorCode: " & ex.Message
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Tenth grid: block number 9, the last block tab, which matches tab index 10 in
    ''' GetActiveAXSTabfields.
    ''' </summary>
    Private Sub Block10DataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Block10DataGridView.CellContentClick
        If e.RowIndex >= 0 And e.ColumnIndex = Block10DataGridView.Columns("Block10WriteColumn").Index Then

            Dim Block As Integer = 9

            Dim FieldIndex As Short
            Dim AxsFieldNum As Integer
            Dim dialogresults As DialogResult
            FieldIndex = 1 + e.RowIndex
            ' Row 0 of this grid reads element 1 of B10aryfieldsDataFields.
            AxsFieldNum = GetfieldData.B10aryfieldsDataFields(FieldIndex).AXSFieldNum
            Try
                'if any Data  do the next

                If GetIsFieldWrite(AxsFieldNum) = 1 Then
                    WriteAWarningDialog.ShowDialog()
                    dialogresults = WriteAWarningDialog.DialogResult

                    If dialogresults = System.Windows.Forms.DialogResult.Cancel Then
                        Exit Sub
                    End If
                    WriteDataAXSDialog.Wblock = Block
                    WriteDataAXSDialog.WAxsFieldNum = GetfieldData.B10aryfieldsDataFields(FieldIndex).AXSFieldNum
                    WriteDataAXSDialog.WFieldName = GetfieldData.B10aryfieldsDataFields(FieldIndex).FieldName
                    WriteDataAXSDialog.Wrawval = GetfieldData.B10aryfieldsDataFields(FieldIndex).RawData
                    WriteDataAXSDialog.Wfieldval = GetfieldData.B10aryfieldsDataFields(FieldIndex).Value
                    WriteDataAXSDialog.Show()
                Else
                    MyDialogBoxForm.MyDialogBoxMsg = "Not Writable Error, Field " & AxsFieldNum
                    MyDialogBoxForm.MyDialogBoxType = 3
                    MyDialogBoxForm.ShowDialog()
                End If
            Catch ex As Exception
                AxsErrorLabel1.Text = "Error occurred, ErrorCode: " & ex.Message
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Paints only the tab caption of the three tab controls: the selected tab in bold blue and
    ''' the others in black in the control's font. DrawItem is raised only when the TabControl's DrawMode is owner drawn, as
    ''' TabedDatamain_Load sets it.
    ''' </summary>
    Private Sub TabControls_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) _
            Handles MainTabControl1.DrawItem, ClassicFeildTabControl1.DrawItem, AxsDataTabControl1.DrawItem
        ' One handler serves all three controls, so the control being painted is taken from
        ' sender. e.Index is the tab whose caption is drawn on this call.
        Dim Tc As TabControl = CType(sender, TabControl)
        Dim g As Graphics = e.Graphics
        Dim TabFont As Font = Tc.Font
        Dim TextBrush As Brush = Brushes.Black
        ' GetTabRect gives that tab's bounds in control coordinates. The conversion to RectangleF
        ' picks the DrawString overload that wraps and clips text inside a layout box.
        Dim TabBounds As RectangleF = CType(Tc.GetTabRect(e.Index), RectangleF)

        ' Only the selected tab gets a new bold font and the blue brush. Every other tab keeps the
        ' control's own font and the shared black brush.
        If Tc.SelectedIndex = e.Index Then
            TabFont = New Font(TabFont, FontStyle.Bold)
            TextBrush = Brushes.Blue

        End If
        ' The text is laid out from the rectangle's top-left corner, with no centering.
        g.DrawString(Tc.TabPages(e.Index).Text, TabFont, TextBrush, TabBounds)
        ' Only the bold font built above is disposed; the reference check keeps the control's own
        ' Font alive. The stock Brushes are shared objects and are not disposed.
        If TabFont IsNot Tc.Font Then TabFont.Dispose()
    End Sub

End Class
