<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TabedDatamain
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Block8TabPage As System.Windows.Forms.TabPage
    Friend WithEvents Block8fieldIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block8fieldNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block8ValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block8AXSFieldColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block8MbusFAdd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block8RawDataColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block8BlockNumColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonGetActiveAxsTabfields As System.Windows.Forms.Button
    Friend WithEvents ButtonUpdateAllAxsfields As System.Windows.Forms.Button
    Friend WithEvents ButtonGetAxsBlockInfo As System.Windows.Forms.Button
    Friend WithEvents AxsIpSettingsButton As System.Windows.Forms.Button
    Friend WithEvents ClassicMainTabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanelClassicHeader3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ClassicTabIpSetButton As System.Windows.Forms.Button
    Friend WithEvents ClassicBasiclInfoTab As System.Windows.Forms.TabPage
    Friend WithEvents CT1IDDataGridViewColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT1FeildDataGridViewColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT1ValueDataGridViewColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT1WriteDataGridViewColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT1MFieldDataGridViewColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT1MbusDataGridViewColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT1RawDatDataGridViewColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClassicStatusTab As System.Windows.Forms.TabPage
    Friend WithEvents CT2IDDataGridViewColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT2FeildDataGridViewColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT2ValueDataGridViewColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT2WriteDataGridViewButtonColumn4 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents CT2MFieldDataGridViewColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT2MbusDataGridViewColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT2RawDatDataGridViewColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClassicSettingsTab As System.Windows.Forms.TabPage
    Friend WithEvents CT3IDDataGridViewColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT3FeildDataGridViewColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT3ValueDataGridViewColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT3MFieldDataGridViewColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT3MbusDataGridViewColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT3RawDatDataGridViewCollumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OutbackMainTabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents outbackTopPanel1 As System.Windows.Forms.Panel
    Friend WithEvents BlockListTabPage As System.Windows.Forms.TabPage
    Friend WithEvents DevBlockTableDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BlockNumbColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DeviceIdNumbColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DeviceNameColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StartAddressColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AxsEndAddColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FieldsInBlockColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block1TabPage As System.Windows.Forms.TabPage
    Friend WithEvents Block1FieldIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block1FieldNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block1ValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block1AXSFieldColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block1MbusFAdd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block1RawDataColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block1BlockNumColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block2TabPage As System.Windows.Forms.TabPage
    Friend WithEvents Block2FieldIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block2FieldNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block2ValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block2AXSFieldColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block2MbusFAdd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block2RawDataColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block2BlockNumColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block3TabPage As System.Windows.Forms.TabPage
    Friend WithEvents Block3FieldIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block3FieldNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block3ValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block3AXSFieldColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block3MbusFAdd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block3RawDataColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block3BlockNumColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block4TabPage As System.Windows.Forms.TabPage
    Friend WithEvents Block4FieldIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block4FieldNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block4ValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block4AXSFieldColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block4MbusFAdd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block4RawDataColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block4BlockNumColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block5TabPage As System.Windows.Forms.TabPage
    Friend WithEvents Block5FieldIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block5FieldNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block5ValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block5AXSFieldColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block5MbusFAdd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block5RawDataColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block5BlockNumColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block6TabPage As System.Windows.Forms.TabPage
    Friend WithEvents Block6fieldIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block6fieldNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block6ValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block6AXSFieldColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block6MbusFAdd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block6RawDataColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block6BlockNumColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block7TabPage As System.Windows.Forms.TabPage
    Friend WithEvents Block7fieldIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block7FieldNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block7ValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block7AXSfieldColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block7MbusFAdd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block7RawDataColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block7BlockNumColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block9TabPage As System.Windows.Forms.TabPage
    Friend WithEvents Block9FieldIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block9fieldNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block9ValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block9AXSFieldColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block9MbusFAdd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block9RawDataColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block9BlockNumColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block10TabPage As System.Windows.Forms.TabPage
    Friend WithEvents Block10IDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block10FieldIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block10ValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block10AXSFieldColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block10MbusFAdd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block10RawDataColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block10BlockNumColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableLayoutPanelerror2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents MainTableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1FormTitle As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
