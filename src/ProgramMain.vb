' Holds the shared state of a Windows Forms dashboard for three devices: unsigned watt totals, one
' TCP client each, countdown flags, an elapsed-time start point, and the labels, picture boxes,
' layout panels and timers it shows. The constructor builds the controls through
' InitializeComponent, and Dispose frees the component container before the base form. Because the
' class is Partial, every field here is visible to all of its declarations.
Option Explicit On

Imports System.IO.Ports
Imports System.Threading
Imports System.ComponentModel
Imports System.Net.Sockets

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProgramMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' UInt32 cannot go negative and holds any two 16-bit register values; if joined as
    ''' high*65536+low, a high word 1 and low word 500 give 66036.
    ''' </summary>
    Public TWatts1 As UInt32 'we will combine two registers to get total watts
    'so we need one more variable besides the two registers
    Public TWatts2 As UInt32 'device 2
    Public TWatts3 As UInt32 'device 3

#Region "Modbus Settings"

    ''' <summary>
    ''' Dim at class level makes these Private, so only this class can open, read or close these
    ''' connections; each starts as Nothing until assigned.
    ''' </summary>
    Dim tcpClient1 As TcpClient
    Dim tcpClient2 As TcpClient
    Dim tcpClient3 As TcpClient

#End Region

#Region "count Down Timer for AUX1 off"


    ''' <summary>
    ''' Starts at 0 as an Integer default; only this class can change it, while the Public flag
    ''' below starts False and can be read or set from outside the form.
    ''' </summary>
    Dim CountDownTime As Integer
    Public CountDownTimeRunning As Boolean = False

#End Region

#Region "Auto AC mode"

    ''' <summary>
    ''' Until assigned this holds DateTime.MinValue, so any elapsed time measured from it before a
    ''' start is recorded would be huge.
    ''' </summary>
    Private elapseStartTime As DateTime
#End Region

    ''' <summary>
    ''' InitializeComponent must run first, since until it does every WithEvents control field below
    ''' is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is always disposed, even if freeing the component
        ' container throws.
        Try
            ' When disposing is False the call comes from the finalizer, so managed components are
            ' left alone; components is also Nothing when no component was ever added to it.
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
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new object to a
    ''' field moves those handlers onto the new control.
    ''' </summary>
    Friend WithEvents C3L7 As System.Windows.Forms.Label
    Friend WithEvents C3LBatv As System.Windows.Forms.Label
    Friend WithEvents CL3AUG_TableLayoutPanelTableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents AUX2LedRedC3Box As System.Windows.Forms.PictureBox
    Friend WithEvents AUX1LedRedC3Box As System.Windows.Forms.PictureBox
    Friend WithEvents C3L5 As System.Windows.Forms.Label
    Friend WithEvents C3L4 As System.Windows.Forms.Label
    Friend WithEvents AUXC3Label As System.Windows.Forms.Label
    Friend WithEvents C3L3 As System.Windows.Forms.Label
    Friend WithEvents C3L2 As System.Windows.Forms.Label
    Friend WithEvents C3L1 As System.Windows.Forms.Label
    Friend WithEvents C3Data1 As System.Windows.Forms.Label
    Friend WithEvents C3Data5 As System.Windows.Forms.Label
    Friend WithEvents C3Data3 As System.Windows.Forms.Label
    Friend WithEvents C3Data4 As System.Windows.Forms.Label
    Friend WithEvents C3Data2 As System.Windows.Forms.Label
    Friend WithEvents C3L6 As System.Windows.Forms.Label
    Friend WithEvents C3Data6 As System.Windows.Forms.Label
    Friend WithEvents C3Data7 As System.Windows.Forms.Label
    Friend WithEvents C3DatBatVolt As System.Windows.Forms.Label
    Friend WithEvents ToolTipConnect As System.Windows.Forms.ToolTip
    Friend WithEvents OutbackGroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ConectLedBoxOb As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanelOb As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ObStateLabel As System.Windows.Forms.Label
    Friend WithEvents ObDataState As System.Windows.Forms.Label
    Friend WithEvents ObLabel7 As System.Windows.Forms.Label
    Friend WithEvents ObVACINLabel As System.Windows.Forms.Label
    Friend WithEvents ObLabel5 As System.Windows.Forms.Label
    Friend WithEvents ObLabel4 As System.Windows.Forms.Label
    Friend WithEvents ObLabel3 As System.Windows.Forms.Label
    Friend WithEvents ObLabel2 As System.Windows.Forms.Label
    Friend WithEvents ObLabel1 As System.Windows.Forms.Label
    Friend WithEvents ObData1 As System.Windows.Forms.Label
    Friend WithEvents ObData5 As System.Windows.Forms.Label
    Friend WithEvents ObData3 As System.Windows.Forms.Label
    Friend WithEvents ObData4 As System.Windows.Forms.Label
    Friend WithEvents ObData2 As System.Windows.Forms.Label
    Friend WithEvents ObLabel6 As System.Windows.Forms.Label
    Friend WithEvents ObData6 As System.Windows.Forms.Label
    Friend WithEvents ObData7 As System.Windows.Forms.Label
    Friend WithEvents ObDataVACIN As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanelMainDevices As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanelAsxTemp As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ObDataAuxTemp As System.Windows.Forms.Label
    Friend WithEvents C1DataWbAmp As System.Windows.Forms.Label
    Friend WithEvents C2Data0Wb As System.Windows.Forms.Label
    Friend WithEvents C2L0 As System.Windows.Forms.Label
    Friend WithEvents C3L0 As System.Windows.Forms.Label
    Friend WithEvents C1DataWbNet As System.Windows.Forms.Label
    Friend WithEvents PictureBoxAXSTemp As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' These are Windows Forms timers, so their Tick events run on the UI thread and may update the
    ''' labels directly.
    ''' </summary>
    Friend WithEvents NotUseAC_Timer2 As System.Windows.Forms.Timer
    Friend WithEvents AutoAcStatePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents AutoAcOnPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ChargeTimer As System.Windows.Forms.Timer
    Friend WithEvents AutoChargeOnCheckPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents AutoChargeOnOffPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ObBatVLabel As System.Windows.Forms.Label
    Friend WithEvents ObBatVData As System.Windows.Forms.Label
    Friend WithEvents C3Data0Wb As System.Windows.Forms.Label
    Friend WithEvents CountDownTimer As System.Windows.Forms.Timer
    Friend WithEvents CountDownTimeLabel As System.Windows.Forms.Label
    Friend WithEvents DelayAux1OffTimer As System.Windows.Forms.Timer

End Class
