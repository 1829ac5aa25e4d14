Option Strict On
Option Explicit On

Namespace My

    ''' <summary>
    ''' The program's user settings. Each one is saved per user and read back at the next start.
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property AddOutbackAXSCheckBox() As Boolean
            Get
                Return CType(Me("AddOutbackAXSCheckBox"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AddOutbackAXSCheckBox") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property AddOutbackAXSFXCheck() As Boolean
            Get
                Return CType(Me("AddOutbackAXSFXCheck"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AddOutbackAXSFXCheck") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property AddOutbackAXSGSCheck() As Boolean
            Get
                Return CType(Me("AddOutbackAXSGSCheck"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AddOutbackAXSGSCheck") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property AddSecondClassic_Check() As Boolean
            Get
                Return CType(Me("AddSecondClassic_Check"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AddSecondClassic_Check") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property AddThirdClassic_Check() As Boolean
            Get
                Return CType(Me("AddThirdClassic_Check"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AddThirdClassic_Check") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property CL1WbJrInst() As Boolean
            Get
                Return CType(Me("CL1WbJrInst"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CL1WbJrInst") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property CL2WbJrInst() As Boolean
            Get
                Return CType(Me("CL2WbJrInst"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CL2WbJrInst") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property CL3WbJrInst() As Boolean
            Get
                Return CType(Me("CL3WbJrInst"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CL3WbJrInst") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property IsClassic() As Boolean
            Get
                Return CType(Me("IsClassic"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("IsClassic") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property AutoUseC1Aux1RadioCheck() As Boolean
            Get
                Return CType(Me("AutoUseC1Aux1RadioCheck"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AutoUseC1Aux1RadioCheck") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property AutoAux1OFFRadioCheck() As Boolean
            Get
                Return CType(Me("AutoAux1OFFRadioCheck"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AutoAux1OFFRadioCheck") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property AutoChargeOnChec() As Boolean
            Get
                Return CType(Me("AutoChargeOnChec"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AutoChargeOnChec") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property AutoUseAC_ACPresentCheck() As Boolean
            Get
                Return CType(Me("AutoUseAC_ACPresentCheck"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AutoUseAC_ACPresentCheck") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property AutoAcUseAutoOnOffCheck() As Boolean
            Get
                Return CType(Me("AutoAcUseAutoOnOffCheck"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AutoAcUseAutoOnOffCheck") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property AutoAcUseIsInFloatCheck() As Boolean
            Get
                Return CType(Me("AutoAcUseIsInFloatCheck"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AutoAcUseIsInFloatCheck") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property AutoAux1AutoRadioCheck() As Boolean
            Get
                Return CType(Me("AutoAux1AutoRadioCheck"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AutoAux1AutoRadioCheck") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property CL18_Unused_Check() As Boolean
            Get
                Return CType(Me("CL18_Unused_Check"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CL18_Unused_Check") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property CL1AUX_Check() As Boolean
            Get
                Return CType(Me("CL1AUX_Check"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CL1AUX_Check") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property CL1AmpHours_Day_Check() As Boolean
            Get
                Return CType(Me("CL1AmpHours_Day_Check"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CL1AmpHours_Day_Check") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property CL1Charge_Status_Check() As Boolean
            Get
                Return CType(Me("CL1Charge_Status_Check"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CL1Charge_Status_Check") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property CL1Float_Time_Check() As Boolean
            Get
                Return CType(Me("CL1Float_Time_Check"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CL1Float_Time_Check") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property CL1Show_KwhDay_Check() As Boolean
            Get
                Return CType(Me("CL1Show_KwhDay_Check"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CL1Show_KwhDay_Check") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property CL1Show_V_In_Check() As Boolean
            Get
                Return CType(Me("CL1Show_V_In_Check"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CL1Show_V_In_Check") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property CL1Show_Watts_Check() As Boolean
            Get
                Return CType(Me("CL1Show_Watts_Check"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CL1Show_Watts_Check") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property Cl1Show_A_out_Check() As Boolean
            Get
                Return CType(Me("Cl1Show_A_out_Check"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Cl1Show_A_out_Check") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property CL2AUX_Check() As Boolean
            Get
                Return CType(Me("CL2AUX_Check"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CL2AUX_Check") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property CL2AmpHours_Day_Check() As Boolean
            Get
                Return CType(Me("CL2AmpHours_Day_Check"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CL2AmpHours_Day_Check") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property CL2Charge_Status_Check() As Boolean
            Get
                Return CType(Me("CL2Charge_Status_Check"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CL2Charge_Status_Check") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property CL2Float_Time_Check() As Boolean
            Get
                Return CType(Me("CL2Float_Time_Check"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CL2Float_Time_Check") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property CL2Show_KwhDay_Check() As Boolean
            Get
                Return CType(Me("CL2Show_KwhDay_Check"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CL2Show_KwhDay_Check") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property CL2Show_V_Bat_Check() As Boolean
            Get
                Return CType(Me("CL2Show_V_Bat_Check"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CL2Show_V_Bat_Check") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property CL2Show_V_In_Check() As Boolean
            Get
                Return CType(Me("CL2Show_V_In_Check"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CL2Show_V_In_Check") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property CL2Show_Watts_Check() As Boolean
            Get
                Return CType(Me("CL2Show_Watts_Check"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CL2Show_Watts_Check") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property CL2_TempBat_Checked() As Boolean
            Get
                Return CType(Me("CL2_TempBat_Checked"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CL2_TempBat_Checked") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property Cl2Show_A_out_Check() As Boolean
            Get
                Return CType(Me("Cl2Show_A_out_Check"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Cl2Show_A_out_Check") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property CL3AUX_Check() As Boolean
            Get
                Return CType(Me("CL3AUX_Check"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CL3AUX_Check") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property CL3AmpHours_Day_Check() As Boolean
            Get
                Return CType(Me("CL3AmpHours_Day_Check"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CL3AmpHours_Day_Check") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property CL3Charge_Status_Check() As Boolean
            Get
                Return CType(Me("CL3Charge_Status_Check"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CL3Charge_Status_Check") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property CL3Float_Time_Check() As Boolean
            Get
                Return CType(Me("CL3Float_Time_Check"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CL3Float_Time_Check") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property CL3Show_KwhDay_Check() As Boolean
            Get
                Return CType(Me("CL3Show_KwhDay_Check"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CL3Show_KwhDay_Check") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property CL3Show_V_Bat_Check() As Boolean
            Get
                Return CType(Me("CL3Show_V_Bat_Check"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CL3Show_V_Bat_Check") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property CL3Show_V_In_Check() As Boolean
            Get
                Return CType(Me("CL3Show_V_In_Check"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CL3Show_V_In_Check") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property CL3Show_Watts_Check() As Boolean
            Get
                Return CType(Me("CL3Show_Watts_Check"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CL3Show_Watts_Check") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property CL3_TempBat_Checked() As Boolean
            Get
                Return CType(Me("CL3_TempBat_Checked"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CL3_TempBat_Checked") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property Cl3Show_A_out_Check() As Boolean
            Get
                Return CType(Me("Cl3Show_A_out_Check"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Cl3Show_A_out_Check") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ObCheckAxsTempShow() As Boolean
            Get
                Return CType(Me("ObCheckAxsTempShow"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ObCheckAxsTempShow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ObChecked0Show() As Boolean
            Get
                Return CType(Me("ObChecked0Show"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ObChecked0Show") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ObChecked1Show() As Boolean
            Get
                Return CType(Me("ObChecked1Show"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ObChecked1Show") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ObChecked2Show() As Boolean
            Get
                Return CType(Me("ObChecked2Show"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ObChecked2Show") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ObChecked3Show() As Boolean
            Get
                Return CType(Me("ObChecked3Show"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ObChecked3Show") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ObChecked4Show() As Boolean
            Get
                Return CType(Me("ObChecked4Show"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ObChecked4Show") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ObChecked5Show() As Boolean
            Get
                Return CType(Me("ObChecked5Show"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ObChecked5Show") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ObChecked6Show() As Boolean
            Get
                Return CType(Me("ObChecked6Show"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ObChecked6Show") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ObChecked7Show() As Boolean
            Get
                Return CType(Me("ObChecked7Show"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ObChecked7Show") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ObChecked8Show() As Boolean
            Get
                Return CType(Me("ObChecked8Show"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ObChecked8Show") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ObCheckedBatVShow() As Boolean
            Get
                Return CType(Me("ObCheckedBatVShow"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ObCheckedBatVShow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Classic 1")> _
        Public Property Classic1Name() As String
            Get
                Return CType(Me("Classic1Name"), String)
            End Get
            Set(ByVal value As String)
                Me("Classic1Name") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("127.0.0.1")> _
        Public Property Classic1IP() As String
            Get
                Return CType(Me("Classic1IP"), String)
            End Get
            Set(ByVal value As String)
                Me("Classic1IP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5021")> _
        Public Property Classic1Port() As Integer
            Get
                Return CType(Me("Classic1Port"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Classic1Port") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("12345")> _
        Public Property Classic1Ser() As Integer
            Get
                Return CType(Me("Classic1Ser"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Classic1Ser") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("2000")> _
        Public Property C1ConTimeOut() As Integer
            Get
                Return CType(Me("C1ConTimeOut"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("C1ConTimeOut") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Classic 2")> _
        Public Property Classic2Name() As String
            Get
                Return CType(Me("Classic2Name"), String)
            End Get
            Set(ByVal value As String)
                Me("Classic2Name") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("127.0.0.1")> _
        Public Property Classic2IP() As String
            Get
                Return CType(Me("Classic2IP"), String)
            End Get
            Set(ByVal value As String)
                Me("Classic2IP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5022")> _
        Public Property Classic2Port() As Integer
            Get
                Return CType(Me("Classic2Port"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Classic2Port") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("12345")> _
        Public Property Classic2Ser() As Integer
            Get
                Return CType(Me("Classic2Ser"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Classic2Ser") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("2000")> _
        Public Property C2ConTimeOut() As Integer
            Get
                Return CType(Me("C2ConTimeOut"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("C2ConTimeOut") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Classic 3")> _
        Public Property Classic3Name() As String
            Get
                Return CType(Me("Classic3Name"), String)
            End Get
            Set(ByVal value As String)
                Me("Classic3Name") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("127.0.0.1")> _
        Public Property Classic3IP() As String
            Get
                Return CType(Me("Classic3IP"), String)
            End Get
            Set(ByVal value As String)
                Me("Classic3IP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5023")> _
        Public Property Classic3Port() As Integer
            Get
                Return CType(Me("Classic3Port"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Classic3Port") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("12345")> _
        Public Property Classic3Ser() As Integer
            Get
                Return CType(Me("Classic3Ser"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Classic3Ser") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("2000")> _
        Public Property C3ConTimeOut() As Integer
            Get
                Return CType(Me("C3ConTimeOut"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("C3ConTimeOut") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property C1UpDateTime() As Decimal
            Get
                Return CType(Me("C1UpDateTime"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("C1UpDateTime") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Outback AXS")> _
        Public Property OutbackAXSName() As String
            Get
                Return CType(Me("OutbackAXSName"), String)
            End Get
            Set(ByVal value As String)
                Me("OutbackAXSName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("127.0.0.1")> _
        Public Property OutbackAXSIPT() As String
            Get
                Return CType(Me("OutbackAXSIPT"), String)
            End Get
            Set(ByVal value As String)
                Me("OutbackAXSIPT") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5020")> _
        Public Property OutbackAXSPort() As Integer
            Get
                Return CType(Me("OutbackAXSPort"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("OutbackAXSPort") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("127.0.0.1")> _
        Public Property ClassicTabIP() As String
            Get
                Return CType(Me("ClassicTabIP"), String)
            End Get
            Set(ByVal value As String)
                Me("ClassicTabIP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5021")> _
        Public Property ClassicTabPort() As Integer
            Get
                Return CType(Me("ClassicTabPort"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ClassicTabPort") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("127.0.0.1")> _
        Public Property AxsSettingsIPAddress() As String
            Get
                Return CType(Me("AxsSettingsIPAddress"), String)
            End Get
            Set(ByVal value As String)
                Me("AxsSettingsIPAddress") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5020")> _
        Public Property AxsSettingsPort() As Integer
            Get
                Return CType(Me("AxsSettingsPort"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("AxsSettingsPort") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("12345")> _
        Public Property TabCWriteLockPassword() As String
            Get
                Return CType(Me("TabCWriteLockPassword"), String)
            End Get
            Set(ByVal value As String)
                Me("TabCWriteLockPassword") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("20")> _
        Public Property AutoAux1AmpsValueON() As Decimal
            Get
                Return CType(Me("AutoAux1AmpsValueON"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("AutoAux1AmpsValueON") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property AutoAux1AmpsValueOFF() As Decimal
            Get
                Return CType(Me("AutoAux1AmpsValueOFF"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("AutoAux1AmpsValueOFF") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property AutoAux1AmpsOFFTime() As Decimal
            Get
                Return CType(Me("AutoAux1AmpsOFFTime"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("AutoAux1AmpsOFFTime") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("30")> _
        Public Property AutoChargeTime() As Decimal
            Get
                Return CType(Me("AutoChargeTime"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("AutoChargeTime") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("24")> _
        Public Property AutoChargeStartVolts() As Decimal
            Get
                Return CType(Me("AutoChargeStartVolts"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("AutoChargeStartVolts") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("28.8")> _
        Public Property AutoChargeStopVolts() As Decimal
            Get
                Return CType(Me("AutoChargeStopVolts"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("AutoChargeStopVolts") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property AutoAcUseYesDelay() As Decimal
            Get
                Return CType(Me("AutoAcUseYesDelay"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("AutoAcUseYesDelay") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property AutoAcUseNoDelay() As Decimal
            Get
                Return CType(Me("AutoAcUseNoDelay"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("AutoAcUseNoDelay") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("24")> _
        Public Property AutoAcBatVLess() As Decimal
            Get
                Return CType(Me("AutoAcBatVLess"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("AutoAcBatVLess") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("28")> _
        Public Property AutoAcBatVMore() As Decimal
            Get
                Return CType(Me("AutoAcBatVMore"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("AutoAcBatVMore") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("869, 392")> _
        Public Property MyMainFormSize() As Global.System.Drawing.Size
            Get
                Return CType(Me("MyMainFormSize"), Global.System.Drawing.Size)
            End Get
            Set(ByVal value As Global.System.Drawing.Size)
                Me("MyMainFormSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("100, 100")> _
        Public Property MyMainFormLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("MyMainFormLocation"), Global.System.Drawing.Point)
            End Get
            Set(ByVal value As Global.System.Drawing.Point)
                Me("MyMainFormLocation") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.MCOBControl.My.MySettings
            Get
                Return Global.MCOBControl.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
