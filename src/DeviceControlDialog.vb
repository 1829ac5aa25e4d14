' Holds the designer-side half of a Windows Forms dialog: disposal of its component container, the
' controls it exposes as WithEvents fields, a few private Boolean flags, and a constructor.
' Because the fields are WithEvents, any method of the class with a matching Handles clause is
' attached to a control's events whenever that field is assigned. The constructor runs
' InitializeComponent first, so code that touches a control must run after that call.
Imports Modbus.Device

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeviceControlDialog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form is disposed even if disposing the container throws.
        Try
            ' The container is disposed only on an explicit Dispose (disposing True), not during
            ' finalization, and is skipped when it was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each Auto/On/Off set appears to belong to one group box; radio buttons that share a
    ''' container are mutually exclusive, so checking one clears the others.
    ''' </summary>
    Friend WithEvents C1ControlAux1OnRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C1ControlAux1OffRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C1ControlAux2AutoRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C1ControlAux2OnRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C1ControlAux2OffRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C3Aux1ContGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents C3ControlAux1AutoRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C3ControlAux1OnRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C3ControlAux1OffRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C3Aux2ContGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents C3ControlAux2AutoRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C3ControlAux2OnRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C3ControlAux2OffRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C2Aux1ContGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents C2ControlAux1AutoRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C2ControlAux1OnRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C2ControlAux1OffRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C2Aux2ContGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents C2ControlAux2AutoRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C2ControlAux2OnRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C2ControlAux2OffRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C2ControlErrLabel As System.Windows.Forms.Label
    Friend WithEvents C1ControlErrLabel As System.Windows.Forms.Label
    Friend WithEvents C3ControlErrLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown values are Decimal and are clamped to each control's Minimum and Maximum.
    ''' </summary>
    Friend WithEvents AutoChargeTimeNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Aux1AutoControllGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents AutoAux1AmpsONNumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents AutoAux1MinuOFFNumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AutoAux1AutoRadioRadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents AutoAux1OFFRadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents AutoUseC1Aux1Chec As System.Windows.Forms.CheckBox
    Friend WithEvents AutoAux1AmpsOFFNumericUpDown2 As System.Windows.Forms.NumericUpDown

    ''' <summary>
    ''' Each flag starts False when the form is constructed; being Private, it can be read or set
    ''' only from within this class.
    ''' </summary>
    Private isInitialised As Boolean = False
    Private UseAC_Changeed As Boolean = False
    Private Charge_Changed As Boolean = False
    Private Inverter_Changed As Boolean = False
    Private LoadForm_Update As Boolean = False

    ''' <summary>
    ''' Any extra setup belongs after InitializeComponent, because the controls are assigned there.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
