' Keeps the controller's readings and settings in two shared structures and holds the code that
' fills them over SerialPort1 on frmCommunications. The Get… routines send batches of text
' requests through frmCommunications.SendMessage. Each request is a command word, sometimes with
' "=" and an index, ended by a carriage return. ParsesData takes one reply line of the form
' name=v1,v2,… and copies its values into AVCMeasuredData or AVCConfiguration, choosing the fields
' by the name. Which requests are sent depends on FWRevision, the FWVersion parts and
' FirmwareLevelTest, and all of these are derived from a parsed version reply, so that reply has
' to be handled before the gated requests match the connected firmware. Option Strict Off allows
' the late-bound conversions between reply text, numbers and Booleans that ParsesData relies on
' throughout.
Option Strict Off
Option Explicit On
Imports NationalInstruments.UI
Imports System.net
Imports System.Management
Module Module1_CommStructures

    Public KeyOption1 As Boolean
    Public KeyOption2 As Boolean
    Public KeyOption3 As Boolean
    Public KeyOption4 As Boolean
    Public KeyOption5 As Boolean
    Public KeyOption6 As Boolean
    Public KeyOption7 As Boolean
    Public KeyOption8 As Boolean
    Public KeyOption9 As Boolean
    Public KeyOption10 As Boolean
    Public KeyOption11 As Boolean
    Public KeyOption12 As Boolean
    Public KeyOption13 As Boolean
    Public KeyOption14 As Boolean
    Public KeyOption15 As Boolean
    Public KeyOption16 As Boolean
    Public AlarmsEnabledStatus As Boolean
    Public LaunchCount As Integer
    Public KeyIsValid As Boolean
    Public AcceptAgreement As Boolean
    Public AcceptAgreementPrior As Boolean

    Public ForceCloseFromMainUI As Boolean
    Public Gi As Integer
    Public Gs As String

    ''' <summary>
    ''' Live readings as the controller last reported them, stored as text. A group of fields is
    ''' overwritten each time ParsesData handles the reply with the matching name, and each field
    ''' keeps its last value between replies of that name.
    ''' </summary>
    Public Structure MeasuredData

        ''' <summary>
        ''' An aiPoll reply whose first value is n fills aiPolln with its second value and
        ''' aiPolln_Scaled with its third value.
        ''' </summary>
        Dim aiPoll1 As String
        Dim aiPoll1_Scaled As String
        Dim aiPoll2 As String
        Dim aiPoll2_Scaled As String
        Dim aiPoll3 As String
        Dim aiPoll3_Scaled As String
        Dim aiPoll4 As String
        Dim aiPoll4_Scaled As String
        ''' <summary>
        ''' Declared without a type, so under Option Strict Off it is an Object. The aiPoll case
        ''' stores the unrounded Val of the scaled reading here, next to the rounded text kept in
        ''' aiPoll4_Scaled.
        ''' </summary>
        Dim aiPoll4_UnScaled
        Dim aiPoll5 As String
        Dim aiPoll5_Scaled As String

        ''' <summary>
        ''' Both come from one diPoll reply: the first value goes to diPoll and the second to
        ''' diPollFiltered.
        ''' </summary>
        Dim diPoll As String
        Dim diPollFiltered As String
        ''' <summary>
        ''' Filled from the six values of a doSet reply, in declaration order, each stored as
        ''' received.
        ''' </summary>
        Dim doSet As String
        Dim doSet_MinVolHighFvDevPercent As String
        Dim doSet_MinVolHighFvTimeout As String
        Dim doSet_ReBeepIntrevMins As String
        Dim doSet_ReBeepExpMins As String
        Dim doSet_SashClosedLedColor As String

        ''' <summary>
        ''' All four come from one rawHz reply, each cut to a number by Val and rounded to
        ''' whole-number text.
        ''' </summary>
        Dim rawHz1 As String
        Dim rawHz2 As String
        Dim rawHz3 As String
        Dim rawHz4 As String

        ''' <summary>
        ''' Set from the first value of a flow reply, rounded to a whole number. The second value of
        ''' the same reply goes to DtuneDp.
        ''' </summary>
        Dim flow As String
        ''' <summary>
        ''' pidFlow_cfm, pidFlow_fv and pidFlow_fv2 are set to "0" by the pidFlow case whenever
        ''' their rounded reading is negative, so they never hold a negative number after a pidFlow
        ''' reply.
        ''' </summary>
        Dim pidFlow_cfm As String
        Dim pidFlow_cfm_raw As String
        ''' <summary>
        ''' The pidFlow reply gives the setpoint as v2, output v3, integral v4, fv v5, sash percent
        ''' v6, fv2 v7, open area v8, alarm status v9, commanded setpoint v10, then min and max as
        ''' v11 and v12.
        ''' </summary>
        Dim pidFlow_setpoint As String
        Dim pidFlow_output As String
        Dim pidFlow_integral As String
        Dim pidFlow_fv As String
        Dim pidFlow_fv2 As String
        Dim pidFlow_SashOpenPercent As String
        Dim pidFlow_gAlarmStatus As String
        Dim pidFlow_setpoint_min As String
        Dim pidFlow_setpoint_max As String
        Dim pidFlow_setpoint_cmd As String
        Dim Hood_Total_Open_Area As String

        ''' <summary>
        ''' These share their names with two fields in Configuration. ParsesData writes the
        ''' Configuration copies, and nothing in this module writes these two.
        ''' </summary>
        Dim cfmAlrm_status As String
        Dim devAlrm_status As String

        ''' <summary>
        ''' An aoPoll reply's first value selects 1 to 3, and its second value is stored in the
        ''' matching field.
        ''' </summary>
        Dim aoPoll1 As String
        Dim aoPoll2 As String
        Dim aoPoll3 As String

        ''' <summary>
        ''' Filled by a Dtune reply. DtuneDp is also overwritten by the second value of every flow
        ''' reply, so it holds whichever of the two replies was parsed last.
        ''' </summary>
        Dim DtuneCfm As String
        Dim DtunePosition As String
        Dim DtuneDp As String
        Dim DtuneEpiRecKp As String
        Dim DtuneEpiRecKi As String
        Dim DtuneKp As String
        Dim DtuneKi As String
        Dim DtuneKd As String

    End Structure

    ''' <summary>
    ''' Settings, calibration and identity data read back from the controller. Nearly every field is
    ''' text, either as received or rounded by Format. The numeric version parts are derived in the
    ''' version case of ParsesData and control which requests the routines below send.
    ''' </summary>
    Public Structure Configuration
        ''' <summary>
        ''' Holds the first value of a version reply as received. FWRevision and the FWVersion parts
        ''' are derived from it.
        ''' </summary>
        Dim version As String
        Dim version_build_time As String

        ''' <summary>
        ''' Third value of a version reply. Inside the FHM range it is also split into the
        ''' DisplayVersion parts.
        ''' </summary>
        Dim display_version As String

        Dim FWRevision As Double
        ''' <summary>
        ''' The four whole-number parts of the version string, split in the version case.
        ''' GetFirmwareVersion pads each part to three digits to build FirmwareLevelTest.
        ''' </summary>
        Dim FWVersionMajor As Integer
        Dim FWVersionMinor As Integer
        Dim FWVersionBeta As Integer
        Dim FWVersionAlpha As Integer

        Dim DisplayRevision As Double
        ''' <summary>
        ''' Split from the third value of a version reply, and only while Val(FirmwareLevelTest)
        ''' lies in the FHM range.
        ''' </summary>
        Dim DisplayVersionMajor As Integer
        Dim DisplayVersionMinor As Integer
        Dim DisplayVersionBeta As Integer
        Dim DisplayVersionAlpha As Integer

        ''' <summary>
        ''' Assigned from the text of a demoMode reply. Under Option Strict Off, True or False text
        ''' converts directly, and a number converts to True when it is nonzero. Any other text
        ''' raises a conversion error, which ParsesData's Catch handles.
        ''' </summary>
        Dim DemoMode As Boolean

        ''' <summary>
        ''' cpuId and cpuType each take the first value of their own reply, stored as received.
        ''' </summary>
        Dim cpuId As String
        Dim cpuType As String

        ''' <summary>
        ''' Output range codes such as I4to20, kept as received. The aoCfg case also writes a
        ''' readable label for the same output into AOConfig.
        ''' </summary>
        Dim aoCfg1 As String
        Dim aoCfg2 As String
        Dim aoCfg3 As String
        Dim aoCfg4 As String

        ''' <summary>
        ''' The third and fourth values of an aoCfg reply go to the data source and the off value of
        ''' the output that the first value selects.
        ''' </summary>
        Dim aoDataSource1 As String
        Dim aoDataSource2 As String
        Dim aoDataSource3 As String
        Dim aoDataSource4 As String

        Dim aoOffValue1 As String
        Dim aoOffValue2 As String
        Dim aoOffValue3 As String
        Dim aoOffValue4 As String

        ''' <summary>
        ''' baPoll takes the first value of its reply. A bacBaud reply fills bacBaud,
        ''' bacDeviceObjectName and bacdeviceObjectDescription from its first three values.
        ''' </summary>
        Dim baPoll As String
        Dim bacBaud As String
        Dim bacDeviceObjectName As String
        Dim bacdeviceObjectDescription As String

        ''' <summary>
        ''' First value of an eSn reply, stored as received.
        ''' </summary>
        Dim eSn As String

        ''' <summary>
        ''' Two calibration points per channel, each a Hz reading and a flow value. cfmCal index 0
        ''' fills the Ch1 fields and index 1 fills the Ch2 fields, all rounded to whole numbers.
        ''' </summary>
        Dim cfmCalCh1LoHz As String
        Dim cfmCalCh1LoCfm As String
        Dim cfmCalCh1HighHz As String
        Dim cfmCalCh1HighCfm As String
        Dim cfmCalCh2LoHz As String
        Dim cfmCalCh2LoCfm As String
        Dim cfmCalCh2HighHz As String
        Dim cfmCalCh2HighCfm As String

        ''' <summary>
        ''' First value of an actCh reply.
        ''' </summary>
        Dim actCh As String

        ''' <summary>
        ''' hyst1 to hyst4 come from the first four values of one hyst reply. fCut1 and fCut2 come
        ''' from an fCut reply in the same way.
        ''' </summary>
        Dim hyst1 As String
        Dim hyst2 As String
        Dim hyst3 As String
        Dim hyst4 As String

        Dim fCut1 As String
        Dim fCut2 As String

        ''' <summary>
        ''' fArea1 and flFact each take the first value of their own reply.
        ''' </summary>
        Dim fArea1 As String
        Dim flFact As String

        ''' <summary>
        ''' The four values of an flUnits reply fill these four fields in declaration order.
        ''' </summary>
        Dim flUnits1 As String
        Dim velUnits1 As String
        Dim flUnits1Display As String
        Dim velUnits1Display As String

        ''' <summary>
        ''' The first six values of an flPid reply are stored as received. The seventh,
        ''' ValveCloseStPt, is rounded to a whole number.
        ''' </summary>
        Dim flPid_P As String
        Dim flPid_I As String
        Dim flPid_D As String
        Dim flPid_A As String
        Dim flPid_B As String
        Dim flPid_BACnetPrioLevel As String
        Dim flPid_ValveCloseStPt As String
        ''' <summary>
        ''' Filled by a tPid reply's first three values, stored as received.
        ''' </summary>
        Dim tPid_P As String
        Dim tPid_I As String
        Dim tPid_D As String

        ''' <summary>
        ''' lfecOn and lfecOff replies each carry four values, which fill their four fields in
        ''' order.
        ''' </summary>
        Dim lfecOn1 As String
        Dim lfecOn2 As String
        Dim lfecOn3 As String
        Dim lfecOn4 As String

        Dim lfecOff1 As String
        Dim lfecOff2 As String
        Dim lfecOff3 As String
        Dim lfecOff4 As String

        ''' <summary>
        ''' An adjCfm reply fills adjCfm1 and adjCfm2. The adjVelocity fields are not written by
        ''' ParsesData.
        ''' </summary>
        Dim adjCfm1 As String
        Dim adjCfm2 As String
        Dim adjVelocity1_1 As String
        Dim adjVelocity1_2 As String
        Dim adjVelocity2_1 As String
        Dim adjVelocity2_2 As String

        ''' <summary>
        ''' The four values of a cavSet reply, each rounded to whole-number text.
        ''' </summary>
        Dim cavSet1 As String
        Dim cavSet2 As String
        Dim cavSet3 As String
        Dim cavSet4 As String

        ''' <summary>
        ''' Seventeen settings per analog input. They are filled in declaration order from v2
        ''' through v18 of an aiScale reply whose v1 selects input 1 to 4. The same layout repeats
        ''' for inputs 2, 3 and 4.
        ''' </summary>
        Dim aiScale1_FullScaleInput As String
        Dim aiScale1_Vref As String
        Dim aiScale1_PrimaryCal1x As String
        Dim aiScale1_PrimaryCal1y As String
        Dim aiScale1_PrimaryCal2x As String
        Dim aiScale1_PrimaryCal2y As String
        Dim aiScale1_Type As String
        Dim aiScale1_TypeP1 As String
        Dim aiScale1_TypeP2 As String
        Dim aiScale1_TypeP3 As String
        Dim aiScale1_TypeP4 As String
        Dim aiScale1_SecondaryCal1x As String
        Dim aiScale1_SecondaryCal1y As String
        Dim aiScale1_SecondaryCal2x As String
        Dim aiScale1_SecondaryCal2y As String
        Dim aiScale1_MinInput As String
        Dim aiScale1_MaxInput As String

        Dim aiScale2_FullScaleInput As String
        Dim aiScale2_Vref As String
        Dim aiScale2_PrimaryCal1x As String
        Dim aiScale2_PrimaryCal1y As String
        Dim aiScale2_PrimaryCal2x As String
        Dim aiScale2_PrimaryCal2y As String
        Dim aiScale2_Type As String
        Dim aiScale2_TypeP1 As String
        Dim aiScale2_TypeP2 As String
        Dim aiScale2_TypeP3 As String
        Dim aiScale2_TypeP4 As String
        Dim aiScale2_SecondaryCal1x As String
        Dim aiScale2_SecondaryCal1y As String
        Dim aiScale2_SecondaryCal2x As String
        Dim aiScale2_SecondaryCal2y As String
        Dim aiScale2_MinInput As String
        Dim aiScale2_MaxInput As String

        Dim aiScale3_FullScaleInput As String
        Dim aiScale3_Vref As String
        Dim aiScale3_PrimaryCal1x As String
        Dim aiScale3_PrimaryCal1y As String
        Dim aiScale3_PrimaryCal2x As String
        Dim aiScale3_PrimaryCal2y As String
        Dim aiScale3_Type As String
        Dim aiScale3_TypeP1 As String
        Dim aiScale3_TypeP2 As String
        Dim aiScale3_TypeP3 As String
        Dim aiScale3_TypeP4 As String
        Dim aiScale3_SecondaryCal1x As String
        Dim aiScale3_SecondaryCal1y As String
        Dim aiScale3_SecondaryCal2x As String
        Dim aiScale3_SecondaryCal2y As String
        Dim aiScale3_MinInput As String
        Dim aiScale3_MaxInput As String

        Dim aiScale4_FullScaleInput As String
        Dim aiScale4_Vref As String
        Dim aiScale4_PrimaryCal1x As String
        Dim aiScale4_PrimaryCal1y As String
        Dim aiScale4_PrimaryCal2x As String
        Dim aiScale4_PrimaryCal2y As String
        Dim aiScale4_Type As String
        Dim aiScale4_TypeP1 As String
        Dim aiScale4_TypeP2 As String
        Dim aiScale4_TypeP3 As String
        Dim aiScale4_TypeP4 As String
        Dim aiScale4_SecondaryCal1x As String
        Dim aiScale4_SecondaryCal1y As String
        Dim aiScale4_SecondaryCal2x As String
        Dim aiScale4_SecondaryCal2y As String
        Dim aiScale4_MinInput As String
        Dim aiScale4_MaxInput As String

        ''' <summary>
        ''' Seven settings per analog output, filled from v2 through v8 of an aoScale reply whose v1
        ''' selects the output. The request routines in this module ask for outputs 1 to 3.
        ''' </summary>
        Dim aoScale1_FullScaleOutput As String
        Dim aoScale1_Cal1x As String
        Dim aoScale1_Cal1y As String
        Dim aoScale1_Cal2x As String
        Dim aoScale1_Cal2y As String
        Dim aoScale1_MinOutput As String
        Dim aoScale1_Maxoutput As String

        Dim aoScale2_FullScaleOutput As String
        Dim aoScale2_Cal1x As String
        Dim aoScale2_Cal1y As String
        Dim aoScale2_Cal2x As String
        Dim aoScale2_Cal2y As String
        Dim aoScale2_MinOutput As String
        Dim aoScale2_Maxoutput As String

        Dim aoScale3_FullScaleOutput As String
        Dim aoScale3_Cal1x As String
        Dim aoScale3_Cal1y As String
        Dim aoScale3_Cal2x As String
        Dim aoScale3_Cal2y As String
        Dim aoScale3_MinOutput As String
        Dim aoScale3_Maxoutput As String

        Dim aoScale4_FullScaleOutput As String
        Dim aoScale4_Cal1x As String
        Dim aoScale4_Cal1y As String
        Dim aoScale4_Cal2x As String
        Dim aoScale4_Cal2y As String
        Dim aoScale4_MinOutput As String
        Dim aoScale4_Maxoutput As String

        ''' <summary>
        ''' Holds the mode code from an avSet reply, except that a reply of 4 is stored as 3 with
        ''' HibernateMode set. The two fields together therefore keep the difference between those
        ''' codes.
        ''' </summary>
        Dim avSet As String
        Dim avSet_oosMinSashPercent As String
        Dim avSet_oosVolSetpoint As String

        ''' <summary>
        ''' First value of an flSafeSet reply with surrounding spaces trimmed.
        ''' </summary>
        Dim flSafeSet As String

        ''' <summary>
        ''' The two values of a maxCfm reply, each rounded to a whole number.
        ''' </summary>
        Dim maxCfm1 As String
        Dim maxCfm2 As String

        ''' <summary>
        ''' All four actLimit values are rounded to whole-number text. The last two fields are
        ''' declared without a type, so they are Objects holding that text.
        ''' </summary>
        Dim actLimit_lo As String
        Dim actLimit_high As String
        Dim actLimit_ActuatorFaultDevPercent
        Dim actLimit_ActuatorFaltInDelay

        ''' <summary>
        ''' The first two values of an actOvr reply, stored as received.
        ''' </summary>
        Dim actOvr_enabled As String
        Dim actOvr_Position As String

        ''' <summary>
        ''' The cfmAlrm reply lists the out delay before the in delay: v1 goes to cfmAlrm_outDelay
        ''' and v2 to cfmAlrm_inDelay. The thresholds are rounded, and polarity, enable and status
        ''' are kept as received.
        ''' </summary>
        Dim cfmAlrm_inDelay As String
        Dim cfmAlrm_outDelay As String
        Dim cfmAlrm_lowerThreshold As String
        Dim cfmAlrm_UpperThreshold As String
        Dim cfmAlrm_polarity As String
        Dim cfmAlrm_enable As String
        Dim cfmAlrm_status As String

        ''' <summary>
        ''' First value of a cfmBiasSet reply, rounded to a whole number.
        ''' </summary>
        Dim cfmBiasSet As String

        ''' <summary>
        ''' The devAlrm reply uses the same value order as cfmAlrm, out delay first. For FWRevision
        ''' 3 or below, the request routines set devAlrm_enable to "0" and devAlrm_UpperThreshold to
        ''' "1" instead of requesting them.
        ''' </summary>
        Dim devAlrm_inDelay As String
        Dim devAlrm_outDelay As String
        Dim devAlrm_lowerThreshold As String
        Dim devAlrm_UpperThreshold As String
        Dim devAlrm_polarity As String
        Dim devAlrm_enable As String
        Dim devAlrm_status As String

        Dim devBiasSet As String

        ''' <summary>
        ''' vlvId index 1 fills vlv1Id and index 2 fills vlv2Id, each from the reply's second value.
        ''' </summary>
        Dim vlv1Id As String
        Dim vlv2Id As String

        ''' <summary>
        ''' cavSetName indexes start at 0, so index 0 fills cavSet1Desc and index 3 fills
        ''' cavSet4Desc.
        ''' </summary>
        Dim cavSet1Desc As String
        Dim cavSet2Desc As String
        Dim cavSet3Desc As String
        Dim cavSet4Desc As String

        ''' <summary>
        ''' tagString, modelString and mfrDate replies fill these three fields from their first
        ''' values.
        ''' </summary>
        Dim TagName As String
        Dim ModelNumber As String
        Dim MfgDate As String

        ''' <summary>
        ''' Declared without a type, so they are Objects. They hold the first and second values of
        ''' an insertPr reply.
        ''' </summary>
        Dim insertPr_Mic_12
        Dim insertPr_Mic_34

        ''' <summary>
        ''' The six values of an lfecCut reply, stored in this order as received.
        ''' </summary>
        Dim LFECCut_Disable_1_2 As String
        Dim LFECCut_Enable_1_2 As String
        Dim LFECCut_Disable_3_4 As String
        Dim LFECCut_Enable_3_4 As String
        Dim LFECCut_onesideHz As String
        Dim LFECCut_onesideValue As String

        ''' <summary>
        ''' The two values of an ftune reply.
        ''' </summary>
        Dim ftune_FilterMax As String
        Dim ftune_fAtFilterMax As String

        ''' <summary>
        ''' First value of a cpuPass reply.
        ''' </summary>
        Dim cpuPass As String

        ''' <summary>
        ''' Filled from bacStatus and usbStatus replies, four and two values respectively.
        ''' </summary>
        Dim bacStatus_BACnetIfcUp As String
        Dim bacStatus_validframecount As String
        Dim bacStatus_invalidframecount As String
        Dim bacStatus_unwantedframecount As String
        Dim usbStatus_Valid_Calls As String
        Dim usbStatus_InvValid_Calls As String

        ''' <summary>
        ''' Mark and setClk each take the first value of their own reply.
        ''' </summary>
        Dim Mark As String
        Dim setClk As String

        ''' <summary>
        ''' First value of an flDirty reply. Both the measured-data poll and the configuration reads
        ''' request it.
        ''' </summary>
        Dim flDirty As String
        Dim bacDevId As String

        ''' <summary>
        ''' Filled by doKiCal and doKpCal replies in order v1 to v5. The two Filter values are what
        ''' the Dtune case adds up to decide DtuneActive.
        ''' </summary>
        Dim KiCal_LowDp As String
        Dim KiCal_LowIntegral As String
        Dim KiCal_HighDp As String
        Dim KiCal_HighIntegral As String
        Dim KiCal_Filter As String

        Dim KpCal_LowDp As String
        Dim KpCal_LowGain As String
        Dim KpCal_HighDp As String
        Dim KpCal_HighGain As String
        Dim KpCal_Filter As String

        ''' <summary>
        ''' When True, and FWRevision is above 3, the measured-data poll, data set 4 and the full
        ''' configuration read also request Dtune. Within this module it is recomputed only by the
        ''' Dtune case of ParsesData.
        ''' </summary>
        Dim DtuneActive As Boolean

        ''' <summary>
        ''' Set True when an avSet reply's mode is exactly 4, and set False for any other mode.
        ''' </summary>
        Dim HibernateMode As Boolean

        ''' <summary>
        ''' Thirteen values of a sashDef reply, filled in declaration order from v1 to v13. It is
        ''' requested only in the FHM range.
        ''' </summary>
        Dim sashDefMaxVertWidthFt As String
        Dim sashDefMaxVertHeightFt As String
        Dim sashDefAirFoilSlotHeightFt As String
        Dim sashDefBypassSlotHeightFt As String
        Dim sashDefMaxHorWidthFt As String
        Dim sashDefMaxHorHeightFt As String
        Dim sashDefSashMode As String
        Dim sashDefFvOpenAreaAdjust
        Dim sashDefSashSensorFaultEnable As String
        Dim sashDefMaxVertOpenRaw As String
        Dim sashDefMinVertOpenRaw As String
        Dim sashDefMaxHorzOpenRaw As String
        Dim sashDefMinHorzOpenRaw As String

        ''' <summary>
        ''' The four values of a purgeCfg reply, in declaration order.
        ''' </summary>
        Dim purgeCfgHowPurge As String
        Dim purgeCfgPurgeAct As String
        Dim purgeCfgPurgeCfm As String
        Dim purgeCfgPurgeActive As String

        Dim vavCfgRowNumber As String
        Dim vavCfgWhatToConfigure As String

        ''' <summary>
        ''' A vavCfg reply carries thirty values. v1 picks row 0 to 3 and is also stored as that
        ''' row's ch field, and v2 through v30 fill the row's next twenty-nine fields in declaration
        ''' order, ending with relay_inverted_flag. The same layout holds for rows 1, 2 and 3.
        ''' </summary>
        Dim vav0_Cfg_ch As String
        Dim vav0_Cfg_setpoint As String
        Dim vav0_Cfg_cfmMinVol As String
        Dim vav0_Cfg_cfmMaxVol As String
        Dim vav0_Cfg_cfmAlarm_indelay As String
        Dim vav0_Cfg_cfmAlarm_outdelay As String
        Dim vav0_Cfg_cfmAlarm_lower_limit As String
        Dim vav0_Cfg_cfmAlarm_upper_limit As String
        Dim vav0_Cfg_cfmAlarm_enable As String
        Dim vav0_Cfg_cfmDevalarm_indelay As String
        Dim vav0_Cfg_cfmDevalarm_outdelay As String
        Dim vav0_Cfg_cfmDevalarm_lower_limit As String
        Dim vav0_Cfg_cfmDevalarm_upper_limit As String
        Dim vav0_Cfg_cfmDevalarm_enable As String
        Dim vav0_Cfg_fvAlarm_indelay As String
        Dim vav0_Cfg_fvAlarm_outdelay As String
        Dim vav0_Cfg_fvAlarm_lower_limit As String
        Dim vav0_Cfg_fvAlarm_upper_limit As String
        Dim vav0_Cfg_fvAlarm_enable As String
        Dim vav0_Cfg_fvdevAlarm_indelay As String
        Dim vav0_Cfg_fvdevAlarm_outdelay As String
        Dim vav0_Cfg_fvdevAlarm_lower_limit As String
        Dim vav0_Cfg_fvdevAlarm_upper_limit As String
        Dim vav0_Cfg_fvdevAlarm_enable As String
        Dim vav0_Cfg_sashpositionalarm_indelay As String
        Dim vav0_Cfg_sashpositionalarm_outdelay As String
        Dim vav0_Cfg_sashpositionalarm_lower_limit As String
        Dim vav0_Cfg_sashpositionalarm_upper_limit As String
        Dim vav0_Cfg_sashpositionalarm_enable As String
        Dim vav0_Cfg_relay_inverted_flag As String

        ''' <summary>
        ''' The Percent, Pos and Neg fields of each row are not written by ParsesData.
        ''' </summary>
        Dim vav0_Cfg_cfmDevalarm_Percent As String
        Dim vav0_Cfg_sashpositionalarm_Percent As String
        Dim vav0_Cfg_fvdevAlarm_Percent As String

        Dim vav0_Cfg_cfmDevalarm_Pos As String
        Dim vav0_Cfg_sashpositionalarm_Pos As String
        Dim vav0_Cfg_fvdevAlarm_Pos As String

        Dim vav0_Cfg_cfmDevalarm_Neg As String
        Dim vav0_Cfg_sashpositionalarm_Neg As String
        Dim vav0_Cfg_fvdevAlarm_Neg As String

        '--- VAV1
        Dim vav1_Cfg_ch As String
        Dim vav1_Cfg_setpoint As String
        Dim vav1_Cfg_cfmMinVol As String
        Dim vav1_Cfg_cfmMaxVol As String
        Dim vav1_Cfg_cfmAlarm_indelay As String
        Dim vav1_Cfg_cfmAlarm_outdelay As String
        Dim vav1_Cfg_cfmAlarm_lower_limit As String
        Dim vav1_Cfg_cfmAlarm_upper_limit As String
        Dim vav1_Cfg_cfmAlarm_enable As String
        Dim vav1_Cfg_cfmDevalarm_indelay As String
        Dim vav1_Cfg_cfmDevalarm_outdelay As String
        Dim vav1_Cfg_cfmDevalarm_lower_limit As String
        Dim vav1_Cfg_cfmDevalarm_upper_limit As String
        Dim vav1_Cfg_cfmDevalarm_enable As String
        Dim vav1_Cfg_fvAlarm_indelay As String
        Dim vav1_Cfg_fvAlarm_outdelay As String
        Dim vav1_Cfg_fvAlarm_lower_limit As String
        Dim vav1_Cfg_fvAlarm_upper_limit As String
        Dim vav1_Cfg_fvAlarm_enable As String
        Dim vav1_Cfg_fvdevAlarm_indelay As String
        Dim vav1_Cfg_fvdevAlarm_outdelay As String
        Dim vav1_Cfg_fvdevAlarm_lower_limit As String
        Dim vav1_Cfg_fvdevAlarm_upper_limit As String
        Dim vav1_Cfg_fvdevAlarm_enable As String
        Dim vav1_Cfg_sashpositionalarm_indelay As String
        Dim vav1_Cfg_sashpositionalarm_outdelay As String
        Dim vav1_Cfg_sashpositionalarm_lower_limit As String
        Dim vav1_Cfg_sashpositionalarm_upper_limit As String
        Dim vav1_Cfg_sashpositionalarm_enable As String
        Dim vav1_Cfg_relay_inverted_flag As String

        Dim vav1_Cfg_cfmDevalarm_Percent As String
        Dim vav1_Cfg_sashpositionalarm_Percent As String
        Dim vav1_Cfg_fvdevAlarm_Percent As String

        Dim vav1_Cfg_cfmDevalarm_Pos As String
        Dim vav1_Cfg_sashpositionalarm_Pos As String
        Dim vav1_Cfg_fvdevAlarm_Pos As String

        Dim vav1_Cfg_cfmDevalarm_Neg As String
        Dim vav1_Cfg_sashpositionalarm_Neg As String
        Dim vav1_Cfg_fvdevAlarm_Neg As String

        '-----------------------------------------------------------
        Dim vav2_Cfg_ch As String
        Dim vav2_Cfg_setpoint As String
        Dim vav2_Cfg_cfmMinVol As String
        Dim vav2_Cfg_cfmMaxVol As String
        Dim vav2_Cfg_cfmAlarm_indelay As String
        Dim vav2_Cfg_cfmAlarm_outdelay As String
        Dim vav2_Cfg_cfmAlarm_lower_limit As String
        Dim vav2_Cfg_cfmAlarm_upper_limit As String
        Dim vav2_Cfg_cfmAlarm_enable As String
        Dim vav2_Cfg_cfmDevalarm_indelay As String
        Dim vav2_Cfg_cfmDevalarm_outdelay As String
        Dim vav2_Cfg_cfmDevalarm_lower_limit As String
        Dim vav2_Cfg_cfmDevalarm_upper_limit As String
        Dim vav2_Cfg_cfmDevalarm_enable As String
        Dim vav2_Cfg_fvAlarm_indelay As String
        Dim vav2_Cfg_fvAlarm_outdelay As String
        Dim vav2_Cfg_fvAlarm_lower_limit As String
        Dim vav2_Cfg_fvAlarm_upper_limit As String
        Dim vav2_Cfg_fvAlarm_enable As String
        Dim vav2_Cfg_fvdevAlarm_indelay As String
        Dim vav2_Cfg_fvdevAlarm_outdelay As String
        Dim vav2_Cfg_fvdevAlarm_lower_limit As String
        Dim vav2_Cfg_fvdevAlarm_upper_limit As String
        Dim vav2_Cfg_fvdevAlarm_enable As String
        Dim vav2_Cfg_sashpositionalarm_indelay As String
        Dim vav2_Cfg_sashpositionalarm_outdelay As String
        Dim vav2_Cfg_sashpositionalarm_lower_limit As String
        Dim vav2_Cfg_sashpositionalarm_upper_limit As String
        Dim vav2_Cfg_sashpositionalarm_enable As String
        Dim vav2_Cfg_relay_inverted_flag As String

        Dim vav2_Cfg_cfmDevalarm_Percent As String
        Dim vav2_Cfg_sashpositionalarm_Percent As String
        Dim vav2_Cfg_fvdevAlarm_Percent As String

        Dim vav2_Cfg_cfmDevalarm_Pos As String
        Dim vav2_Cfg_sashpositionalarm_Pos As String
        Dim vav2_Cfg_fvdevAlarm_Pos As String

        Dim vav2_Cfg_cfmDevalarm_Neg As String
        Dim vav2_Cfg_sashpositionalarm_Neg As String
        Dim vav2_Cfg_fvdevAlarm_Neg As String

        '--------------------------------------------------------
        Dim vav3_Cfg_ch As String
        Dim vav3_Cfg_setpoint As String
        Dim vav3_Cfg_cfmMinVol As String
        Dim vav3_Cfg_cfmMaxVol As String
        Dim vav3_Cfg_cfmAlarm_indelay As String
        Dim vav3_Cfg_cfmAlarm_outdelay As String
        Dim vav3_Cfg_cfmAlarm_lower_limit As String
        Dim vav3_Cfg_cfmAlarm_upper_limit As String
        Dim vav3_Cfg_cfmAlarm_enable As String
        Dim vav3_Cfg_cfmDevalarm_indelay As String
        Dim vav3_Cfg_cfmDevalarm_outdelay As String
        Dim vav3_Cfg_cfmDevalarm_lower_limit As String
        Dim vav3_Cfg_cfmDevalarm_upper_limit As String
        Dim vav3_Cfg_cfmDevalarm_enable As String
        Dim vav3_Cfg_fvAlarm_indelay As String
        Dim vav3_Cfg_fvAlarm_outdelay As String
        Dim vav3_Cfg_fvAlarm_lower_limit As String
        Dim vav3_Cfg_fvAlarm_upper_limit As String
        Dim vav3_Cfg_fvAlarm_enable As String
        Dim vav3_Cfg_fvdevAlarm_indelay As String
        Dim vav3_Cfg_fvdevAlarm_outdelay As String
        Dim vav3_Cfg_fvdevAlarm_lower_limit As String
        Dim vav3_Cfg_fvdevAlarm_upper_limit As String
        Dim vav3_Cfg_fvdevAlarm_enable As String
        Dim vav3_Cfg_sashpositionalarm_indelay As String
        Dim vav3_Cfg_sashpositionalarm_outdelay As String
        Dim vav3_Cfg_sashpositionalarm_lower_limit As String
        Dim vav3_Cfg_sashpositionalarm_upper_limit As String
        Dim vav3_Cfg_sashpositionalarm_enable As String
        Dim vav3_Cfg_relay_inverted_flag As String

        Dim vav3_Cfg_cfmDevalarm_Percent As String
        Dim vav3_Cfg_sashpositionalarm_Percent As String
        Dim vav3_Cfg_fvdevAlarm_Percent As String

        Dim vav3_Cfg_cfmDevalarm_Pos As String
        Dim vav3_Cfg_sashpositionalarm_Pos As String
        Dim vav3_Cfg_fvdevAlarm_Pos As String

        Dim vav3_Cfg_cfmDevalarm_Neg As String
        Dim vav3_Cfg_sashpositionalarm_Neg As String
        Dim vav3_Cfg_fvdevAlarm_Neg As String

        ''' <summary>
        ''' diCfg index 0 fills the di0 fields and index 1 the di1 fields from v2 to v5. The LCD
        ''' message is trimmed of surrounding spaces.
        ''' </summary>
        Dim di0CfgActiveInactiveDelay As String
        Dim di0CfgInactiveActiveDelay As String
        Dim di0CfgEnable As String
        Dim di0CfgLcdMessage As String

        Dim di1CfgActiveInactiveDelay As String
        Dim di1CfgInactiveActiveDelay As String
        Dim di1CfgEnable As String
        Dim di1CfgLcdMessage As String

        ''' <summary>
        ''' The seven values of a filtc reply, in declaration order, stored as received.
        ''' </summary>
        Dim filtc_displayed_cfm As String
        Dim filtc_analog_out_cfm As String
        Dim filtc_displayed_fv As String

        Dim filtc_analog_out_fv As String
        Dim filtc_displayed_face_open_area As String
        Dim filtc_analog_out_face_open_area As String
        Dim filtc_displayed_fv_second_filter As String

        ''' <summary>
        ''' First value of an flshCnt reply. Data set 4 and the full read request it only from level
        ''' 5001002002 upward.
        ''' </summary>
        Dim FlashWriteCounter As String

        '-------------------------------------------------------
        Dim EnrgConsAlrm_State As String
        Dim EnrgConsAlrm_Enabled As String
        Dim EnrgConsAlrm_SensorDigitalInput As String
        Dim EnrgConsAlrm_PresenceDetectedState As String
        Dim EnrgConsAlrm_SashMaxOpenTrigger As String
        Dim EnrgConsAlrm_InDelay As String
        Dim EnrgConsAlrm_OutDelay As String

        '---------------------------------------------------
        Dim BACnetFHSetpoint As Integer
        Dim BACnetFHSPText As String
        Dim BACnetDi1Enable As Integer
        Dim BACnetDi2Enable As Integer
        Dim BACnetDi1State As Integer
        Dim BACnetDi2State As Integer

    End Structure
    Public CurrentVersionAvailable As String
    Public FirmwareLevelTest As String
    ''' <summary>
    ''' The single shared instances that ParsesData writes. Because they are structures, a copy
    ''' taken elsewhere does not see later updates.
    ''' </summary>
    Public AVCMeasuredData As MeasuredData
    Public AVCConfiguration As Configuration

    Public CommPortStatus As Boolean
    ''' <summary>
    ''' Set False by the routines below when the serial port is closed, and by GetFirmwareVersion
    ''' when requests are disabled. Nothing in this module sets it back to True.
    ''' </summary>
    Public AutopollEnable As Boolean

    Public AutoCheckForUpdates As Boolean

    Public TestTunnelKey = "<TEST_TUNNEL_KEY>"
    Public RecTestTunnelKey = "<REC_TEST_TUNNEL_KEY>"

    Public Const InsightCompatability As String = "=1"

    Public PanelAirflowVolumeLocation As Point
    Public Panel11Location As Point
    Public Panel1Location As Point
    Public PanelAirflowSedtpointLocation As Point
    Public PanelControlOutputLocation As Point
    Public PanelValvePositionLocation As Point
    Public PanelAirflowOutputLocation As Point
    Public PanelAlarmControlLocation As Point

    Public PanelAirflowVolumeVisible As Boolean
    Public Panel11Visible As Boolean
    Public Panel1Visible As Boolean
    Public PanelAirflowSedtpointVisible As Boolean
    Public PanelControlOutputVisible As Boolean
    Public PanelValvePositionVisible As Boolean
    Public PanelAirflowOutputVisible As Boolean
    Public PanelAlarmControlVisible As Boolean

    Public FrmMainUiWidth As Integer
    Public FrmMainUiHeight As Integer

    Public formCommunicationsEditMode As Boolean

    Public TotalWaitSeconds, TotalWaitSecondsPrior
    Public DefaultDashboard As Boolean
    Public UserDashboard As Boolean
    ''' <summary>
    ''' Raised by one in ParsesData's fallback path whenever the line that reached it contains "task
    ''' starting".
    ''' </summary>
    Public AVCreboot As Integer
    Public SleepX As Integer

    ''' <summary>
    ''' The Tx and Rx counts are written into each ErrorFile.txt log line together with
    ''' TotalRxPacketsProcessed.
    ''' </summary>
    Public TotalTxPackets As Integer
    Public TotalRxPackets As Integer
    ''' <summary>
    ''' Raised by one for every reply whose name matches a known case in ParsesData. Lines that are
    ''' logged as unhandled, or that fail, are not counted.
    ''' </summary>
    Public TotalRxPacketsProcessed As Integer
    ''' <summary>
    ''' Set to the time of day as text by GetMeasuredData and by GetFirmwareVersion.
    ''' </summary>
    Public MeasuredDataTimestamp As String
    ''' <summary>
    ''' Set by each configuration request routine after its last request is sent.
    ''' </summary>
    Public ConfigurationDataTimestamp As String
    Public MeasurementDisplayWindowOpen As Integer
    Public MeasurementDisplayWindowOpenPrior As Integer

    ''' <summary>
    ''' When True, GetFirmwareVersion, GetMeasuredData, the buffer-clearing routines and the five
    ''' data sets send nothing. GetConfigurationData does not test it.
    ''' </summary>
    Public DisableControllerDataRequests As Boolean
    Public NeedToCommitToFlash As Boolean

    ''' <summary>
    ''' Sends a version request and then rebuilds FirmwareLevelTest from the version parts currently
    ''' stored. Unlike the other routines, a closed port leaves AutopollEnable untouched, while
    ''' disabled requests clear it. pbConnect is shown for the duration of the exchange.
    ''' </summary>
    Public Sub GetFirmwareVersion()
        If frmCommunications.SerialPort1.IsOpen = True Then

            If DisableControllerDataRequests = False Then

                frmCommunications.pbConnect.Visible = True

                ' The user's echo setting is saved and echo is turned off while requests are
                ' written, then the saved setting is put back. Every request and buffer routine in
                ' this module follows the same pattern.
                Dim SaveChkEchoValue As CheckState
                SaveChkEchoValue = frmCommunications.chkEcho.CheckState
                frmCommunications.chkEcho.CheckState = CheckState.Unchecked

                'Get Values
                frmCommunications.SendMessage("version=1" & vbCr)
                FirmwareLevelTest = Format(AVCConfiguration.FWVersionMajor, "000") & Format(AVCConfiguration.FWVersionMinor, "000") & _
                Format(AVCConfiguration.FWVersionBeta, "000") & Format(AVCConfiguration.FWVersionAlpha, "000")

                ' This writes the measured-data timestamp, not the configuration one.
                MeasuredDataTimestamp = TimeOfDay

                frmCommunications.chkEcho.CheckState = SaveChkEchoValue
                frmCommunications.pbConnect.Visible = False

            Else

                ' Disabled requests also stop automatic polling.
                AutopollEnable = False

            End If
        End If
    End Sub

    ''' <summary>
    ''' Polls the live readings: aiPoll indexes 1 and 4, diPoll, doSet, rawHz, flow, pidFlow,
    ''' cfmAlrm, aoPoll 1 and 3, flDirty, plus devAlrm and Dtune when the firmware allows them.
    ''' ParsesData has a case for each of these names and matches replies by name.
    ''' </summary>
    Public Sub GetMeasuredData()

        'Exit sub if port not open
        If frmCommunications.SerialPort1.IsOpen = True Then

            'Exit sub if we are in simulation mode
            If DisableControllerDataRequests = False Then
                Dim SaveChkEchoValue As CheckState
                SaveChkEchoValue = frmCommunications.chkEcho.CheckState
                frmCommunications.chkEcho.CheckState = CheckState.Unchecked

                'Get Values
                frmCommunications.SendMessage("aiPoll=1" & vbCr)
                ' Only indexes 1 and 4 are polled, although the aiPoll case also accepts 2, 3 and
                ' 5.
                frmCommunications.SendMessage("aiPoll=4" & vbCr)
                frmCommunications.SendMessage("diPoll" & vbCr)
                frmCommunications.SendMessage("doSet" & vbCr)
                frmCommunications.SendMessage("rawHz" & vbCr)
                frmCommunications.SendMessage("flow" & vbCr)
                frmCommunications.SendMessage("pidFlow" & vbCr)

                frmCommunications.SendMessage("cfmAlrm" & vbCr)
                ' FWRevision is compared as a number, so 3.1 qualifies and 3.0 does not. Dtune
                ' also needs DtuneActive.
                If AVCConfiguration.FWRevision > 3 Then
                    If AVCConfiguration.DtuneActive = True Then
                        frmCommunications.SendMessage("Dtune=" & vbCr)
                    End If
                    frmCommunications.SendMessage("devAlrm" & vbCr)
                Else
                    ' For older firmware the deviation alarm fields are set locally rather than
                    ' read. devAlrm_enable is a String, so the 0 is stored as the text "0".
                    AVCConfiguration.devAlrm_enable = 0
                    AVCConfiguration.devAlrm_UpperThreshold = "1"
                End If

                ' Outputs 1 and 3 are polled. The aoPoll case would also accept 2.
                frmCommunications.SendMessage("aoPoll=1" & vbCr)
                frmCommunications.SendMessage("aoPoll=3" & vbCr)
                frmCommunications.SendMessage("flDirty=" & vbCr)

                ' Stamped after the requests are written, not when their replies are parsed.
                MeasuredDataTimestamp = TimeOfDay

                frmCommunications.chkEcho.CheckState = SaveChkEchoValue
            End If

        Else
            ' A closed port stops automatic polling. The same pattern appears in every request
            ' routine except GetFirmwareVersion.
            AutopollEnable = False

        End If

    End Sub

    ''' <summary>
    ''' Discards bytes still waiting to be written on SerialPort1. It is skipped while requests are
    ''' disabled, and clears AutopollEnable when the port is closed.
    ''' </summary>
    Public Sub ClearTxBuffer()
        If frmCommunications.SerialPort1.IsOpen = True Then

            'Exit sub if we are in simulation mode
            If DisableControllerDataRequests = False Then
                Dim SaveChkEchoValue As CheckState
                SaveChkEchoValue = frmCommunications.chkEcho.CheckState
                frmCommunications.chkEcho.CheckState = CheckState.Unchecked

                'Clear the transmit buffer
                frmCommunications.SerialPort1.DiscardOutBuffer()

                frmCommunications.chkEcho.CheckState = SaveChkEchoValue
            End If

        Else
            ' With the port closed there is nothing to discard, so only polling is stopped.
            AutopollEnable = False

        End If

    End Sub

    ''' <summary>
    ''' Discards received bytes not yet read from SerialPort1. ParsesData's Catch calls it right
    ''' after ClearTxBuffer when the port reports a device error.
    ''' </summary>
    Public Sub ClearRxBuffer()
        If frmCommunications.SerialPort1.IsOpen = True Then

            'Exit sub if we are in simulation mode
            If DisableControllerDataRequests = False Then
                Dim SaveChkEchoValue As CheckState
                SaveChkEchoValue = frmCommunications.chkEcho.CheckState
                frmCommunications.chkEcho.CheckState = CheckState.Unchecked

                'Clear the receive buffer
                frmCommunications.SerialPort1.DiscardInBuffer()

                frmCommunications.chkEcho.CheckState = SaveChkEchoValue
            End If

        Else
            AutopollEnable = False

        End If

    End Sub
    ''' <summary>
    ''' First of five partial configuration reads. Each writes its number into Label5 and sends a
    ''' smaller batch than GetConfigurationData does in one call. This set covers aoCfg and aoScale
    ''' for output 1, baPoll, bacBaud, eSn, both cfmCal channels and aiScale 1.
    ''' </summary>
    Public Sub GetConfigurationDataSet1()

        'Exit sub if port not open
        If frmCommunications.SerialPort1.IsOpen = True Then

            'Exit sub if we are in simulation mode
            If DisableControllerDataRequests = False Then
                Dim SaveChkEchoValue As CheckState
                SaveChkEchoValue = frmCommunications.chkEcho.CheckState
                frmCommunications.chkEcho.CheckState = CheckState.Unchecked

                'Get Values
                frmCommunications.chkEcho.CheckState = CheckState.Unchecked
                ' The integer is converted to the text "1" under Option Strict Off. Label5 shows
                ' which set was sent last.
                frmCommunications.Label5.Text = 1

                frmCommunications.SendMessage("aoCfg=1" & vbCr)

                frmCommunications.SendMessage("aoScale=1" & vbCr)

                frmCommunications.SendMessage("baPoll=" & vbCr)
                frmCommunications.SendMessage("bacBaud=" & vbCr)
                frmCommunications.SendMessage("eSn=" & vbCr)

                ' Index 0 fills the Ch1 calibration fields and index 1 the Ch2 fields.
                frmCommunications.SendMessage("cfmCal=0" & vbCr)
                frmCommunications.SendMessage("cfmCal=1" & vbCr)
                frmCommunications.SendMessage("aiScale=1" & vbCr)

                ConfigurationDataTimestamp = TimeOfDay

                frmCommunications.chkEcho.CheckState = SaveChkEchoValue
            End If

        Else
            AutopollEnable = False

        End If
    End Sub
    ''' <summary>
    ''' Second partial read: hyst, flUnits, flPid, aiScale 2, and aoCfg and aoScale for output 2.
    ''' Within the FHM range it also requests vavCfg rows 0 and 1.
    ''' </summary>
    Public Sub GetConfigurationDataSet2()

        'Exit sub if port not open
        If frmCommunications.SerialPort1.IsOpen = True Then

            'Exit sub if we are in simulation mode
            If DisableControllerDataRequests = False Then
                Dim SaveChkEchoValue As CheckState
                SaveChkEchoValue = frmCommunications.chkEcho.CheckState
                frmCommunications.chkEcho.CheckState = CheckState.Unchecked

                'Get Values
                frmCommunications.chkEcho.CheckState = CheckState.Unchecked
                frmCommunications.Label5.Text = 2

                frmCommunications.SendMessage("hyst=" & vbCr)

                frmCommunications.SendMessage("flUnits=" & vbCr)

                frmCommunications.SendMessage("flPid=" & vbCr)

                frmCommunications.SendMessage("aiScale=2" & vbCr)
                frmCommunications.SendMessage("aoCfg=2" & vbCr)
                frmCommunications.SendMessage("aoScale=2" & vbCr)

                If Val(FirmwareLevelTest) >= FirmwareLevelFHMStart And Val(FirmwareLevelTest) <= FirmwareLevelFHMEnd Then
                    frmCommunications.SendMessage("vavCfg=0" & vbCr)
                    frmCommunications.SendMessage("vavCfg=1" & vbCr)
                End If

                ConfigurationDataTimestamp = TimeOfDay

                frmCommunications.chkEcho.CheckState = SaveChkEchoValue
            End If

        Else
            AutopollEnable = False

        End If

    End Sub
    ''' <summary>
    ''' Third partial read: adjCfm, cavSet, avSet, flSafeSet, actLimit, actOvr, cfmAlrm, devAlrm
    ''' when FWRevision allows, cfmBiasSet, aoCfg 3 and aiScale 3.
    ''' </summary>
    Public Sub GetConfigurationDataSet3()

        'Exit sub if port not open
        If frmCommunications.SerialPort1.IsOpen = True Then

            'Exit sub if we are in simulation mode
            If DisableControllerDataRequests = False Then
                Dim SaveChkEchoValue As CheckState
                SaveChkEchoValue = frmCommunications.chkEcho.CheckState
                frmCommunications.chkEcho.CheckState = CheckState.Unchecked

                'Get Values
                frmCommunications.chkEcho.CheckState = CheckState.Unchecked
                frmCommunications.Label5.Text = 3

                frmCommunications.SendMessage("adjCfm=" & vbCr)
                frmCommunications.SendMessage("cavSet=" & vbCr)
                frmCommunications.SendMessage("avSet=" & vbCr)
                frmCommunications.SendMessage("flSafeSet=" & vbCr)
                frmCommunications.SendMessage("actLimit=" & vbCr)
                frmCommunications.SendMessage("actOvr=" & vbCr)
                ' ParsesData has one cfmAlrm case and it writes AVCConfiguration, so this request
                ' and the one in the live poll update the same fields.
                frmCommunications.SendMessage("cfmAlrm=" & vbCr)

                ' The same FWRevision test and the same locally set devAlrm values as in
                ' GetMeasuredData.
                If AVCConfiguration.FWRevision > 3 Then
                    frmCommunications.SendMessage("devAlrm" & vbCr)
                Else
                    AVCConfiguration.devAlrm_enable = 0
                    AVCConfiguration.devAlrm_UpperThreshold = "1"

                End If

                frmCommunications.SendMessage("cfmBiasSet=" & vbCr)

                frmCommunications.SendMessage("aoCfg=3" & vbCr)

                frmCommunications.SendMessage("aiScale=3" & vbCr)

                ConfigurationDataTimestamp = TimeOfDay

                frmCommunications.chkEcho.CheckState = SaveChkEchoValue
            End If

        Else
            AutopollEnable = False

        End If

    End Sub
    ''' <summary>
    ''' Fourth partial read: aiScale 4, cpuPass, and the Ki and Kp calibration values when
    ''' FWRevision is above 3. It also requests Dtune when active, flshCnt and demoMode from level
    ''' 5001002002, and BACnetFHSetpoint for versions above 5.2.9.
    ''' </summary>
    Public Sub GetConfigurationDataSet4()

        'Exit sub if port not open
        If frmCommunications.SerialPort1.IsOpen = True Then

            'Exit sub if we are in simulation mode
            If DisableControllerDataRequests = False Then
                Dim SaveChkEchoValue As CheckState
                SaveChkEchoValue = frmCommunications.chkEcho.CheckState
                frmCommunications.chkEcho.CheckState = CheckState.Unchecked

                'Get Values
                frmCommunications.chkEcho.CheckState = CheckState.Unchecked
                frmCommunications.Label5.Text = 4

                frmCommunications.SendMessage("aiScale=4" & vbCr)

                frmCommunications.SendMessage("cpuPass" & vbCr)

                If AVCConfiguration.FWRevision > 3 Then
                    ' The doKiCal and doKpCal replies supply the two Filter values that the Dtune
                    ' case adds up to decide DtuneActive.
                    frmCommunications.SendMessage("doKiCal=" & vbCr)
                    frmCommunications.SendMessage("doKpCal" & vbCr)
                End If

                If AVCConfiguration.FWRevision > 3 Then
                    If AVCConfiguration.DtuneActive = True Then
                        frmCommunications.SendMessage("Dtune=" & vbCr)
                    End If
                End If
                If Val(FirmwareLevelTest) >= 5001002002 Then
                    frmCommunications.SendMessage("flshCnt=" & vbCr)
                    frmCommunications.SendMessage("demoMode=" & vbCr)
                End If

                ' The parts are compared in order, major first. 5.2.10 and 6.0.20 qualify,
                ' while 5.2.9 does not. The same test appears in GetConfigurationData.
                If AVCConfiguration.FWVersionMajor > 5 Or (AVCConfiguration.FWVersionMajor = 5 And (AVCConfiguration.FWVersionMinor > 2 Or (AVCConfiguration.FWVersionMinor = 2 And AVCConfiguration.FWVersionBeta > 9))) Then
                    frmCommunications.SendMessage("BACnetFHSetpoint=" & vbCr)
                End If

                ConfigurationDataTimestamp = TimeOfDay

                frmCommunications.chkEcho.CheckState = SaveChkEchoValue
            End If

        Else
            AutopollEnable = False

        End If

    End Sub
    ''' <summary>
    ''' Fifth partial read: lfecCut, ftune, flDirty, and EnrgConsAlrm from level 5002009002 upward.
    ''' </summary>
    Public Sub GetConfigurationDataSet5()

        'Exit sub if port not open
        If frmCommunications.SerialPort1.IsOpen = True Then

            'Exit sub if we are in simulation mode
            If DisableControllerDataRequests = False Then
                Dim SaveChkEchoValue As CheckState
                SaveChkEchoValue = frmCommunications.chkEcho.CheckState
                frmCommunications.chkEcho.CheckState = CheckState.Unchecked

                'Get Values
                frmCommunications.chkEcho.CheckState = CheckState.Unchecked
                frmCommunications.Label5.Text = 5

                frmCommunications.SendMessage("lfecCut=" & vbCr)
                frmCommunications.SendMessage("ftune=" & vbCr)

                frmCommunications.SendMessage("flDirty=" & vbCr)

                If Val(FirmwareLevelTest) >= 5002009002 Then
                    frmCommunications.SendMessage("EnrgConsAlrm=" & vbCr)
                End If

                ConfigurationDataTimestamp = TimeOfDay

                frmCommunications.chkEcho.CheckState = SaveChkEchoValue
            End If

        Else
            AutopollEnable = False

        End If

    End Sub
    ''' <summary>
    ''' Full configuration read in one call. Unlike the other request routines it does not test
    ''' DisableControllerDataRequests, so it sends even while requests are disabled. It still stops
    ''' polling when the port is closed.
    ''' </summary>
    Public Sub GetConfigurationData()

        'Exit sub if port not open
        If frmCommunications.SerialPort1.IsOpen = True Then

            Dim SaveChkEchoValue As CheckState
            SaveChkEchoValue = frmCommunications.chkEcho.CheckState
            frmCommunications.chkEcho.CheckState = CheckState.Unchecked

            'Get Values
            frmCommunications.chkEcho.CheckState = CheckState.Unchecked
            ' FirmwareLevelTest is not rebuilt here, so the level-based tests further down use the
            ' value from the last GetFirmwareVersion call. The version reply requested here does
            ' not feed into them.
            frmCommunications.SendMessage("version" & vbCr)
            frmCommunications.SendMessage("cpuId=" & vbCr)
            frmCommunications.SendMessage("cpuType=" & vbCr)

            ' aoCfg is requested for outputs 1 to 3. The aoCfg case would also accept 4.
            frmCommunications.SendMessage("aoCfg=1" & vbCr)
            frmCommunications.SendMessage("aoCfg=2" & vbCr)
            frmCommunications.SendMessage("aoCfg=3" & vbCr)

            frmCommunications.SendMessage("baPoll=" & vbCr)
            frmCommunications.SendMessage("bacBaud=" & vbCr)
            frmCommunications.SendMessage("eSn=" & vbCr)

            frmCommunications.SendMessage("cfmCal=0" & vbCr)
            frmCommunications.SendMessage("cfmCal=1" & vbCr)

            frmCommunications.SendMessage("actCh=" & vbCr)
            frmCommunications.SendMessage("hyst=" & vbCr)

            frmCommunications.SendMessage("fCut=" & vbCr)
            frmCommunications.SendMessage("fArea=" & vbCr)
            frmCommunications.SendMessage("flFact=" & vbCr)

            frmCommunications.SendMessage("flUnits=" & vbCr)

            frmCommunications.SendMessage("flPid=" & vbCr)

            ' lfecOn and lfecOff are requested only by this routine, not by the partial sets.
            frmCommunications.SendMessage("lfecOn=" & vbCr)
            frmCommunications.SendMessage("lfecOff=" & vbCr)

            frmCommunications.SendMessage("adjCfm=" & vbCr)
            frmCommunications.SendMessage("cavSet=" & vbCr)
            frmCommunications.SendMessage("avSet=" & vbCr)
            frmCommunications.SendMessage("flSafeSet=" & vbCr)
            ' maxCfm and actCh are likewise absent from the partial sets.
            frmCommunications.SendMessage("maxCfm=" & vbCr)
            frmCommunications.SendMessage("actLimit=" & vbCr)
            frmCommunications.SendMessage("actOvr=" & vbCr)
            frmCommunications.SendMessage("cfmAlrm=" & vbCr)
            ' Dtune is sent under the same FWRevision and DtuneActive test as in GetMeasuredData.
            If AVCConfiguration.FWRevision > 3 Then
                If AVCConfiguration.DtuneActive = True Then
                    frmCommunications.SendMessage("Dtune=" & vbCr)
                End If
                frmCommunications.SendMessage("devAlrm" & vbCr)
            Else
                AVCConfiguration.devAlrm_enable = 0
                AVCConfiguration.devAlrm_UpperThreshold = "1"

            End If
            frmCommunications.SendMessage("cfmBiasSet=" & vbCr)

            ' All four analog inputs are requested, but only outputs 1 to 3 of aoScale.
            frmCommunications.SendMessage("aiScale=1" & vbCr)
            frmCommunications.SendMessage("aiScale=2" & vbCr)
            frmCommunications.SendMessage("aiScale=3" & vbCr)
            frmCommunications.SendMessage("aiScale=4" & vbCr)

            frmCommunications.SendMessage("aoScale=1" & vbCr)
            frmCommunications.SendMessage("aoScale=2" & vbCr)
            frmCommunications.SendMessage("aoScale=3" & vbCr)

            ' vlvId indexes start at 1, while the cavSetName indexes below start at 0.
            frmCommunications.SendMessage("vlvId=1" & vbCr)
            frmCommunications.SendMessage("vlvId=2" & vbCr)

            frmCommunications.SendMessage("cavSetName=0" & vbCr)
            frmCommunications.SendMessage("cavSetName=1" & vbCr)
            frmCommunications.SendMessage("cavSetName=2" & vbCr)
            frmCommunications.SendMessage("cavSetName=3" & vbCr)

            ' tagString, modelString and mfrDate replies fill TagName, ModelNumber and MfgDate.
            frmCommunications.SendMessage("tagString=" & vbCr)

            frmCommunications.SendMessage("modelString=" & vbCr)

            frmCommunications.SendMessage("mfrDate=" & vbCr)

            ' The insertPr reply's two values go to insertPr_Mic_12 and insertPr_Mic_34.
            frmCommunications.SendMessage("insertPr=" & vbCr)

            frmCommunications.SendMessage("lfecCut=" & vbCr)
            frmCommunications.SendMessage("ftune=" & vbCr)

            frmCommunications.SendMessage("flDirty=" & vbCr)

            frmCommunications.SendMessage("bacDevId=" & vbCr)

            ' cpuPass is requested without "=", as it is in data set 4.
            frmCommunications.SendMessage("cpuPass" & vbCr)
            If AVCConfiguration.FWRevision > 3 Then
                frmCommunications.SendMessage("doKiCal=" & vbCr)
                frmCommunications.SendMessage("doKpCal" & vbCr)
            End If

            ' Within the FHM range, this asks for sashDef, purgeCfg, all four vavCfg rows, both
            ' diCfg inputs and filtc.
            If Val(FirmwareLevelTest) >= FirmwareLevelFHMStart And Val(FirmwareLevelTest) <= FirmwareLevelFHMEnd Then
                frmCommunications.SendMessage("sashDef=" & vbCr)
                frmCommunications.SendMessage("purgeCfg=" & vbCr)
                frmCommunications.SendMessage("vavCfg=0" & vbCr)
                frmCommunications.SendMessage("vavCfg=1" & vbCr)
                frmCommunications.SendMessage("vavCfg=2" & vbCr)
                frmCommunications.SendMessage("vavCfg=3" & vbCr)

                frmCommunications.SendMessage("diCfg=0" & vbCr)
                frmCommunications.SendMessage("diCfg=1" & vbCr)
                frmCommunications.SendMessage("filtc=" & vbCr)
            End If

            ' Only flshCnt is tied to 5001002002 here. demoMode is grouped with the energy alarm
            ' at the higher level.
            If Val(FirmwareLevelTest) >= 5001002002 Then
                frmCommunications.SendMessage("flshCnt=" & vbCr)

            End If

            If Val(FirmwareLevelTest) >= 5002009002 Then
                frmCommunications.SendMessage("EnrgConsAlrm=" & vbCr)
                frmCommunications.SendMessage("demoMode=" & vbCr)
            End If

            If AVCConfiguration.FWVersionMajor > 5 Or (AVCConfiguration.FWVersionMajor = 5 And (AVCConfiguration.FWVersionMinor > 2 Or (AVCConfiguration.FWVersionMinor = 2 And AVCConfiguration.FWVersionBeta > 9))) Then
                frmCommunications.SendMessage("BACnetFHSetpoint=" & vbCr)
            End If

            ConfigurationDataTimestamp = TimeOfDay

            frmCommunications.chkEcho.CheckState = SaveChkEchoValue

        Else
            ' A closed port stops automatic polling. No request is sent.
            AutopollEnable = False

        End If

    End Sub
    Public DOLMF As Boolean

    ''' <summary>
    ''' Name part of the reply being parsed: everything before the first "=", with at most one
    ''' trailing space removed. ParsesData returns it when the name matches a case.
    ''' </summary>
    Private ParmDesc As String
    ''' <summary>
    ''' Copy of the last non-empty line given to ParsesData. It survives after the function clears
    ''' its own DataString parameter.
    ''' </summary>
    Public InitialDataString As String
    Public SentMessage As String
    ''' <summary>
    ''' When True, ParsesData appends unhandled and failed lines to ErrorFile.txt in the application
    ''' directory.
    ''' </summary>
    Public LogRx As Boolean
    Public LogTx As Boolean
    Public BypassCountdownCounter As Integer
    Public UAL As Integer
    Public AO1Priority As Boolean

    Public WriteToFlashMax As Boolean = False
    Public MaxFlashWrites As Integer = 10000
    Public RSD As Boolean = False   'RSD = "Restoring Settings to Default"

    ''' <summary>
    ''' Readable range labels indexed 1 to 4 by output number, filled by the aoCfg case. Index 0 is
    ''' not written here, and an unrecognised code leaves the previous label in place.
    ''' </summary>
    Public AOConfig(4) As String

    Public AirflowFormIndex As Integer = 1

    Public FirmwareLevelFHMStart = 5000000000
    Public FirmwareLevelFHMEnd = 5999000000
    Public P(100) As Integer

    ''' <summary>
    ''' Value slots for one parsed reply, v1 being the first value after "=". They are module-level
    ''' and reset at the start of each parse, so a reply with fewer values leaves the later slots
    ''' reset instead of carrying values from the previous reply.
    ''' </summary>
    Private v1 As Object = ""
    Private v2 As Object = ""
    Private v3 As Object = ""
    Private v4 As Object = ""
    Private v5 As Object = ""
    Private v6 As Object = ""
    Private v7 As Object = ""
    Private v8 As Object = ""
    Private v9 As Object = ""
    Private v10 As Object = ""
    Private v11 As Object = ""
    Private v12 As Object = ""
    Private v13 As Object = ""
    Private v14 As Object = ""
    Private v15 As Object = ""
    Private v16 As Object = ""
    Private v17 As Object = ""
    Private v18 As Object = ""
    Private v19 As Object = ""
    Private v20 As Object = ""
    Private v21 As Object = ""
    Private v22 As Object = ""
    Private v23 As Object = ""
    Private v24 As Object = ""
    Private v25 As Object = ""
    Private v26 As Object = ""
    Private v27 As Object = ""
    Private v28 As Object = ""
    Private v29 As Object = ""
    Private v30 As Object = ""
    Private ReturnValue As Object = ""

    Public MaxFlowControlDeadband As Integer = 5
    Public Pmult As Integer = 100
    Public Imult As Integer = 10000

    ''' <summary>
    ''' Parses one reply line of the form name=v1,v2,… and copies its values into the shared
    ''' structures. It returns the name when a case matches, and the whole line when it contains
    ''' Unknown or "?". An unmatched name returns the text -1 Nothing to process. An empty line, a
    ''' line without a usable name, or an exception returns 0, which the String return type turns
    ''' into "0".
    ''' </summary>
    Function ParsesData(ByVal DataString As String) As String
        Dim temp As String
        Dim FilePath As String

        Dim PositionPrior2 As Integer
        Dim PositionPrior3 As Integer
        Dim PositionPrior4 As Integer

        ' An empty line skips parsing and goes straight to the logging fallback at GoOn2.
        If DataString = "" Then                  'No data to process
            GoTo GoOn2
        Else
            ' Saved before any checks, so even a line that later fails to parse is kept here.
            InitialDataString = DataString
        End If
        'Create a temporary data string (with the first item, ending with "=" removed)

        Try

            ' Every slot and ParmDesc is reset before splitting, as the slot declarations require.
            v1 = ""
            v2 = ""
            v3 = ""
            v4 = ""
            v5 = ""
            v6 = ""
            v7 = ""
            v8 = ""
            v9 = ""
            v10 = ""
            v11 = ""
            v12 = ""
            v13 = ""
            v14 = ""
            v15 = ""
            v16 = ""
            v17 = ""
            v18 = ""
            v19 = ""
            v20 = ""
            v21 = ""
            v22 = ""
            v23 = ""
            v24 = ""
            v25 = ""
            v26 = ""
            v27 = ""
            v28 = ""
            v29 = ""
            v30 = ""

            ReturnValue = ""
            ParmDesc = ""

            ' InStr gives the 1-based position of the first "=", so this needs an "=" that is not
            ' the first character. A line like =5, or flow with no "=", falls to GoOn2.
            If InStr(DataString, "=") > 1 Then

                ParmDesc = Microsoft.VisualBasic.Left(DataString, InStr(DataString, "=") - 1)

                ' Names shorter than three characters go to the fallback. The check runs before
                ' the trailing space is trimmed, so "ab =1" passes here as "ab " and then matches
                ' no case.
                If Len(ParmDesc) < 3 Then
                    GoTo GoOn2
                End If

                ' The match is case-sensitive and runs before the "?" test. A line containing
                ' Unknown is shown in a message box and returned unchanged, with nothing stored or
                ' counted.
                If InStr(DataString, "Unknown") <> 0 Then
                    MsgBox("Request / Response" & vbCr & vbCr & DataString, vbExclamation, "-Returned Unknown- Error")

                    ParsesData = DataString
                    Exit Function
                End If

                ' A "?" anywhere in the line, including inside a value, returns the line
                ' untouched. Nothing is stored and the processed count does not change.
                If InStr(DataString, "?") <> 0 Then
                    '1st parameter = get stuff
                    ParsesData = DataString
                    Exit Function
                End If

                'It must be a 2nd parameter = set stuff or 3rd parameter = execute stuff
                If InStr(DataString, "=") <> 0 Then

                    'Separate the first parameter name from the rest of the string
                    ParmDesc = Microsoft.VisualBasic.Left(DataString, InStr(DataString, "=") - 1)

                    'If first parameter has a trailing space, remove it
                    If Microsoft.VisualBasic.Right(ParmDesc, 1) = " " Then
                        ' Only one trailing space is removed. "flow  =" with two spaces keeps one
                        ' space and so falls to Case Else.
                        ParmDesc = Microsoft.VisualBasic.Left(ParmDesc, Len(ParmDesc) - 1)
                    End If

                    'Take all remaining values and start working with them...
                    temp = Microsoft.VisualBasic.Right(DataString, Len(DataString) - InStr(DataString, "="))

                    ' Splitting takes one comma at a time from the remainder. For aiPoll=1,523,4.7
                    ' the remainder is 1,523,4.7. v1 takes 1 and leaves 523,4.7, v2 takes 523 and
                    ' leaves 4.7, and with no comma left v3 takes 4.7 and control jumps to GoOn0.
                    If InStr(temp, ",") <> 0 Then
                        v1 = Microsoft.VisualBasic.Left(temp, InStr(temp, ",") - 1)
                        ' Right keeps Len − p characters, which drops the value and its comma at
                        ' position p. For 1,523,4.7, p is 2, so Right keeps the 7 characters
                        ' 523,4.7.
                        temp = Microsoft.VisualBasic.Right(temp, Len(temp) - (InStr(temp, ",") + 0))
                        'v1 = 1st value in series (now removed from the data string)
                    Else
                        ' The last value takes the whole rest of the line. A trailing comma
                        ' therefore yields a final empty value, and values are never trimmed of
                        ' spaces here.
                        v1 = temp
                        temp = ""
                        GoTo GoOn0
                    End If

                    If InStr(temp, ",") <> 0 Then
                        v2 = Microsoft.VisualBasic.Left(temp, InStr(temp, ",") - 1)
                        temp = Microsoft.VisualBasic.Right(temp, Len(temp) - (InStr(temp, ",") + 0))
                        'v2 = 2nd value in series (now removed from the data string)
                    Else
                        v2 = temp
                        temp = ""
                        GoTo GoOn0
                    End If
                    If InStr(temp, ",") <> 0 Then
                        v3 = Microsoft.VisualBasic.Left(temp, InStr(temp, ",") - 1)
                        temp = Microsoft.VisualBasic.Right(temp, Len(temp) - (InStr(temp, ",") + 0))
                        'v3 = 3rd value in series (now removed from the data string)
                    Else
                        v3 = temp
                        temp = ""
                        GoTo GoOn0
                    End If
                    If InStr(temp, ",") <> 0 Then
                        v4 = Microsoft.VisualBasic.Left(temp, InStr(temp, ",") - 1)
                        temp = Microsoft.VisualBasic.Right(temp, Len(temp) - (InStr(temp, ",") + 0))
                        'v4 = 4th value in series (now removed from the data string)
                    Else
                        v4 = temp
                        temp = ""
                        GoTo GoOn0
                    End If
                    If InStr(temp, ",") <> 0 Then
                        v5 = Microsoft.VisualBasic.Left(temp, InStr(temp, ",") - 1)
                        temp = Microsoft.VisualBasic.Right(temp, Len(temp) - (InStr(temp, ",") + 0))
                        'v5 = 5th value in series (now removed from the data string)
                    Else
                        v5 = temp
                        temp = ""
                        GoTo GoOn0
                    End If
                    If InStr(temp, ",") <> 0 Then
                        v6 = Microsoft.VisualBasic.Left(temp, InStr(temp, ",") - 1)
                        temp = Microsoft.VisualBasic.Right(temp, Len(temp) - (InStr(temp, ",") + 0))
                        'v6 = 6th value in series (now removed from the data string)
                    Else
                        v6 = temp
                        temp = ""
                        GoTo GoOn0
                    End If

                    If InStr(temp, ",") <> 0 Then
                        v7 = Microsoft.VisualBasic.Left(temp, InStr(temp, ",") - 1)
                        temp = Microsoft.VisualBasic.Right(temp, Len(temp) - (InStr(temp, ",") + 0))
                    Else
                        v7 = temp
                        temp = ""
                        GoTo GoOn0
                    End If
                    If InStr(temp, ",") <> 0 Then
                        v8 = Microsoft.VisualBasic.Left(temp, InStr(temp, ",") - 1)
                        temp = Microsoft.VisualBasic.Right(temp, Len(temp) - (InStr(temp, ",") + 0))
                    Else
                        v8 = temp
                        temp = ""
                        GoTo GoOn0
                    End If
                    If InStr(temp, ",") <> 0 Then
                        v9 = Microsoft.VisualBasic.Left(temp, InStr(temp, ",") - 1)
                        temp = Microsoft.VisualBasic.Right(temp, Len(temp) - (InStr(temp, ",") + 0))
                    Else
                        v9 = temp
                        temp = ""
                        GoTo GoOn0
                    End If
                    If InStr(temp, ",") <> 0 Then
                        v10 = Microsoft.VisualBasic.Left(temp, InStr(temp, ",") - 1)
                        temp = Microsoft.VisualBasic.Right(temp, Len(temp) - (InStr(temp, ",") + 0))
                    Else
                        v10 = temp
                        temp = ""
                        GoTo GoOn0
                    End If
                    If InStr(temp, ",") <> 0 Then
                        v11 = Microsoft.VisualBasic.Left(temp, InStr(temp, ",") - 1)
                        temp = Microsoft.VisualBasic.Right(temp, Len(temp) - (InStr(temp, ",") + 0))
                    Else
                        v11 = temp
                        temp = ""
                        GoTo GoOn0
                    End If
                    If InStr(temp, ",") <> 0 Then
                        v12 = Microsoft.VisualBasic.Left(temp, InStr(temp, ",") - 1)
                        temp = Microsoft.VisualBasic.Right(temp, Len(temp) - (InStr(temp, ",") + 0))
                    Else
                        v12 = temp
                        temp = ""
                        GoTo GoOn0
                    End If
                    If InStr(temp, ",") <> 0 Then
                        v13 = Microsoft.VisualBasic.Left(temp, InStr(temp, ",") - 1)
                        temp = Microsoft.VisualBasic.Right(temp, Len(temp) - (InStr(temp, ",") + 0))
                    Else
                        v13 = temp
                        temp = ""
                        GoTo GoOn0
                    End If
                    If InStr(temp, ",") <> 0 Then
                        v14 = Microsoft.VisualBasic.Left(temp, InStr(temp, ",") - 1)
                        temp = Microsoft.VisualBasic.Right(temp, Len(temp) - (InStr(temp, ",") + 0))
                    Else
                        v14 = temp
                        temp = ""
                        GoTo GoOn0
                    End If
                    If InStr(temp, ",") <> 0 Then
                        v15 = Microsoft.VisualBasic.Left(temp, InStr(temp, ",") - 1)
                        temp = Microsoft.VisualBasic.Right(temp, Len(temp) - (InStr(temp, ",") + 0))
                    Else
                        v15 = temp
                        temp = ""
                        GoTo GoOn0
                    End If
                    If InStr(temp, ",") <> 0 Then
                        v16 = Microsoft.VisualBasic.Left(temp, InStr(temp, ",") - 1)
                        temp = Microsoft.VisualBasic.Right(temp, Len(temp) - (InStr(temp, ",") + 0))
                    Else
                        v16 = temp
                        temp = ""
                        GoTo GoOn0
                    End If
                    If InStr(temp, ",") <> 0 Then
                        v17 = Microsoft.VisualBasic.Left(temp, InStr(temp, ",") - 1)
                        temp = Microsoft.VisualBasic.Right(temp, Len(temp) - (InStr(temp, ",") + 0))
                    Else
                        v17 = temp
                        temp = ""
                        GoTo GoOn0
                    End If

                    If InStr(temp, ",") <> 0 Then
                        v18 = Microsoft.VisualBasic.Left(temp, InStr(temp, ",") - 1)
                        temp = Microsoft.VisualBasic.Right(temp, Len(temp) - (InStr(temp, ",") + 0))
                    Else
                        v18 = temp
                        temp = ""
                        GoTo GoOn0
                    End If

                    If InStr(temp, ",") <> 0 Then
                        v19 = Microsoft.VisualBasic.Left(temp, InStr(temp, ",") - 1)
                        temp = Microsoft.VisualBasic.Right(temp, Len(temp) - (InStr(temp, ",") + 0))
                    Else
                        v19 = temp
                        temp = ""
                        GoTo GoOn0
                    End If

                    If InStr(temp, ",") <> 0 Then
                        v20 = Microsoft.VisualBasic.Left(temp, InStr(temp, ",") - 1)
                        temp = Microsoft.VisualBasic.Right(temp, Len(temp) - (InStr(temp, ",") + 0))
                    Else
                        v20 = temp
                        temp = ""
                        GoTo GoOn0
                    End If
                    If InStr(temp, ",") <> 0 Then
                        v21 = Microsoft.VisualBasic.Left(temp, InStr(temp, ",") - 1)
                        temp = Microsoft.VisualBasic.Right(temp, Len(temp) - (InStr(temp, ",") + 0))
                    Else
                        v21 = temp
                        temp = ""
                        GoTo GoOn0
                    End If
                    If InStr(temp, ",") <> 0 Then
                        v22 = Microsoft.VisualBasic.Left(temp, InStr(temp, ",") - 1)
                        temp = Microsoft.VisualBasic.Right(temp, Len(temp) - (InStr(temp, ",") + 0))
                    Else
                        v22 = temp
                        temp = ""
                        GoTo GoOn0
                    End If
                    If InStr(temp, ",") <> 0 Then
                        v23 = Microsoft.VisualBasic.Left(temp, InStr(temp, ",") - 1)
                        temp = Microsoft.VisualBasic.Right(temp, Len(temp) - (InStr(temp, ",") + 0))
                    Else
                        v23 = temp
                        temp = ""
                        GoTo GoOn0
                    End If
                    If InStr(temp, ",") <> 0 Then
                        v24 = Microsoft.VisualBasic.Left(temp, InStr(temp, ",") - 1)
                        temp = Microsoft.VisualBasic.Right(temp, Len(temp) - (InStr(temp, ",") + 0))
                    Else
                        v24 = temp
                        temp = ""
                        GoTo GoOn0
                    End If
                    If InStr(temp, ",") <> 0 Then
                        v25 = Microsoft.VisualBasic.Left(temp, InStr(temp, ",") - 1)
                        temp = Microsoft.VisualBasic.Right(temp, Len(temp) - (InStr(temp, ",") + 0))
                    Else
                        v25 = temp
                        temp = ""
                        GoTo GoOn0
                    End If
                    'v25 = 25th value in series (now removed from the data string)
                    '---------------
                    If InStr(temp, ",") <> 0 Then
                        v26 = Microsoft.VisualBasic.Left(temp, InStr(temp, ",") - 1)
                        temp = Microsoft.VisualBasic.Right(temp, Len(temp) - (InStr(temp, ",") + 0))
                    Else
                        v26 = temp
                        temp = ""
                        GoTo GoOn0
                    End If

                    '---------------
                    If InStr(temp, ",") <> 0 Then
                        v27 = Microsoft.VisualBasic.Left(temp, InStr(temp, ",") - 1)
                        temp = Microsoft.VisualBasic.Right(temp, Len(temp) - (InStr(temp, ",") + 0))
                    Else
                        v27 = temp
                        temp = ""
                        GoTo GoOn0
                    End If
                    'v27 = 27th value in series (now removed from the data string)
                    '---------------
                    If InStr(temp, ",") <> 0 Then
                        v28 = Microsoft.VisualBasic.Left(temp, InStr(temp, ",") - 1)
                        temp = Microsoft.VisualBasic.Right(temp, Len(temp) - (InStr(temp, ",") + 0))
                    Else
                        v28 = temp
                        temp = ""
                        GoTo GoOn0
                    End If
                    'v28 = 28th value in series (now removed from the data string)
                    '---------------
                    If InStr(temp, ",") <> 0 Then
                        v29 = Microsoft.VisualBasic.Left(temp, InStr(temp, ",") - 1)
                        temp = Microsoft.VisualBasic.Right(temp, Len(temp) - (InStr(temp, ",") + 0))
                    Else
                        v29 = temp
                        temp = ""
                        GoTo GoOn0
                    End If
                    'v29 = 29th value in series (now removed from the data string)
                    '---------------
                    If InStr(temp, ",") <> 0 Then
                        ' A comma still present at this point means more than thirty values. v30
                        ' takes the thirtieth value and the rest of the line is dropped.
                        v30 = Microsoft.VisualBasic.Left(temp, InStr(temp, ",") - 1)
                        temp = Microsoft.VisualBasic.Right(temp, Len(temp) - (InStr(temp, ",") + 0))
                    Else
                        v30 = temp
                        temp = ""
                        GoTo GoOn0
                    End If

                    'v30 = 30th value in series (now removed from the data string)
                    '----------------------------------------------------------------------------

GoOn0:
                End If

                ' Dispatch on the exact, case-sensitive name. Each known case copies values into
                ' the shared structures, adds one to TotalRxPacketsProcessed and returns the name.
                Select Case ParmDesc

                    Case "aiPoll"

                        ' v1 is an Object holding text, so comparing it with a number converts it.
                        ' A non-numeric index raises a conversion error that ends in the Catch.
                        ' Indexes other than 1 to 5 store nothing but still count as processed.
                        If v1 = 1 Then
                            ' Inputs 1 to 3 keep the raw value as received. The scaled value is
                            ' stored as Val's number turned back into text, so 4.70 becomes 4.7
                            ' and 4.7V also becomes 4.7.
                            AVCMeasuredData.aiPoll1 = v2
                            AVCMeasuredData.aiPoll1_Scaled = Val(v3)

                        End If

                        If v1 = 2 Then
                            AVCMeasuredData.aiPoll2 = v2
                            AVCMeasuredData.aiPoll2_Scaled = Val(v3)

                        End If

                        If v1 = 3 Then
                            AVCMeasuredData.aiPoll3 = v2
                            AVCMeasuredData.aiPoll3_Scaled = Val(v3)

                        End If

                        If v1 = 4 Then
                            ' Input 4 keeps three forms: the raw and scaled values as whole-number
                            ' text, plus the unrounded scaled number. For example, v3 of 12.7
                            ' gives "13" in aiPoll4_Scaled and 12.7 in aiPoll4_UnScaled.
                            AVCMeasuredData.aiPoll4 = Format(Val(v2), "0")
                            AVCMeasuredData.aiPoll4_Scaled = Format(Val(v3), "0")
                            AVCMeasuredData.aiPoll4_UnScaled = Val(v3)
                        End If
                        ' Input 5 keeps its raw value as received and rounds only the scaled
                        ' value.
                        If v1 = 5 Then
                            AVCMeasuredData.aiPoll5 = v2
                            AVCMeasuredData.aiPoll5_Scaled = Format(Val(v3), "0")
                        End If

                        ' The count rises for any aiPoll reply, whether or not its index matched.
                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "diPoll"

                        ' diPoll and doSet values are kept as received, with no rounding.
                        AVCMeasuredData.diPoll = v1
                        AVCMeasuredData.diPollFiltered = v2

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "doSet"

                        AVCMeasuredData.doSet = v1
                        AVCMeasuredData.doSet_MinVolHighFvDevPercent = v2
                        AVCMeasuredData.doSet_MinVolHighFvTimeout = v3
                        AVCMeasuredData.doSet_ReBeepIntrevMins = v4
                        AVCMeasuredData.doSet_ReBeepExpMins = v5
                        AVCMeasuredData.doSet_SashClosedLedColor = v6
                        '-----------------------------------------------------
                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "rawHz"

                        ' Val cuts each value at its first non-numeric character before rounding.
                        ' For example, 1523.6 becomes "1524".
                        AVCMeasuredData.rawHz1 = Format(Val(v1), "0")
                        AVCMeasuredData.rawHz2 = Format(Val(v2), "0")
                        AVCMeasuredData.rawHz3 = Format(Val(v3), "0")
                        AVCMeasuredData.rawHz4 = Format(Val(v4), "0")

                        '-------------
                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "flow"

                        ' The second value of a flow reply lands in DtuneDp, the same field the
                        ' Dtune case writes from its third value.
                        AVCMeasuredData.flow = Format(Val(v1), "0")
                        AVCMeasuredData.DtuneDp = v2

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "pidFlow"

                        AVCMeasuredData.pidFlow_cfm = Format(Val(v1), "0")
                        ' pidFlow_cfm is text, so comparing it with 0 converts it back to a
                        ' number. A reading of −3.6 rounds to "-4" and is replaced with "0".
                        ' pidFlow_fv and pidFlow_fv2 are handled the same way.
                        If AVCMeasuredData.pidFlow_cfm < 0 Then AVCMeasuredData.pidFlow_cfm = "0"
                        AVCMeasuredData.pidFlow_setpoint = Format(Val(v2), "0")
                        AVCMeasuredData.pidFlow_output = Format(Val(v3), "0")
                        AVCMeasuredData.pidFlow_integral = v4
                        AVCMeasuredData.pidFlow_fv = Format(Val(v5), "0")

                        If AVCMeasuredData.pidFlow_fv < 0 Then AVCMeasuredData.pidFlow_fv = "0"
                        AVCMeasuredData.pidFlow_SashOpenPercent = Format(Val(v6), "0")
                        AVCMeasuredData.pidFlow_fv2 = Format(Val(v7), "0")

                        If AVCMeasuredData.pidFlow_fv2 < 0 Then AVCMeasuredData.pidFlow_fv2 = "0"

                        ' The open area keeps three decimals, so 2.5 becomes 2.500. The other
                        ' pidFlow numbers are rounded to whole numbers.
                        AVCMeasuredData.Hood_Total_Open_Area = Format(Val(v8), "0.000")

                        AVCMeasuredData.pidFlow_gAlarmStatus = v9
                        ' The reply puts the commanded setpoint before min and max, which is not
                        ' the order in which these fields are declared.
                        AVCMeasuredData.pidFlow_setpoint_cmd = Format(Val(v10), "0")
                        AVCMeasuredData.pidFlow_setpoint_min = Format(Val(v11), "0")
                        AVCMeasuredData.pidFlow_setpoint_max = Format(Val(v12), "0")

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "aoPoll"

                        ' Indexes 1 to 3 each store v2. Any other index stores nothing but is
                        ' still counted.
                        Select Case v1
                            Case 1
                                AVCMeasuredData.aoPoll1 = v2
                            Case 2
                                AVCMeasuredData.aoPoll2 = v2
                            Case 3
                                AVCMeasuredData.aoPoll3 = v2
                        End Select

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "Dtune"
                        ' The reply's eight values fill the Dtune fields in order. DtuneDp, taken
                        ' from v3 here, replaces the value any earlier flow reply put there.
                        AVCMeasuredData.DtuneCfm = v1

                        AVCMeasuredData.DtunePosition = v2
                        AVCMeasuredData.DtuneDp = v3
                        AVCMeasuredData.DtuneEpiRecKp = v4
                        AVCMeasuredData.DtuneEpiRecKi = v5

                        AVCMeasuredData.DtuneKp = v6
                        AVCMeasuredData.DtuneKi = v7
                        AVCMeasuredData.DtuneKd = v8
                        ' DtuneActive uses the Filter values from the last doKiCal and doKpCal
                        ' replies. For example, filters of 0 and 2 add to 2, which gives True,
                        ' while 0 and 0 gives False.
                        If Val(AVCConfiguration.KiCal_Filter) + Val(AVCConfiguration.KpCal_Filter) > 0 Then
                            AVCConfiguration.DtuneActive = True
                        Else
                            AVCConfiguration.DtuneActive = False
                        End If
                        '-----------------------------------------------------------------------------------------------------
                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "version"

                        ' The first value is the version string, the second the build time and the
                        ' third the display version.
                        AVCConfiguration.version = v1
                        AVCConfiguration.FWRevision = Val(Microsoft.VisualBasic.Right(AVCConfiguration.version, Len(AVCConfiguration.version) - 1))

                        '-----------------------------------------------------
                        If Val(AVCConfiguration.FWRevision) >= 2 Then

                            Dim lTest As String

                            lTest = Microsoft.VisualBasic.Right(v1, Len(AVCConfiguration.version) - 1)

                            AVCConfiguration.FWVersionMajor = Microsoft.VisualBasic.Fix(Val(lTest))
                            PositionPrior2 = 1 + InStr(lTest, ".")
                            lTest = Microsoft.VisualBasic.Right(v1, Len(AVCConfiguration.version) - PositionPrior2)
                            AVCConfiguration.FWVersionMinor = Microsoft.VisualBasic.Fix(Val(lTest))
                            PositionPrior3 = InStr(lTest, ".")
                            lTest = Microsoft.VisualBasic.Right(v1, Len(lTest) - PositionPrior3)
                            AVCConfiguration.FWVersionBeta = Microsoft.VisualBasic.Fix(Val(lTest))
                            PositionPrior4 = InStr(lTest, ".")
                            lTest = Microsoft.VisualBasic.Right(v1, Len(lTest) - PositionPrior4)
                            AVCConfiguration.FWVersionAlpha = Microsoft.VisualBasic.Fix(Val(lTest))
                            '---------------------------------------------------------------------------

                        End If
                        ' Below revision 2 the four FWVersion parts are not split and keep their
                        ' earlier values. The build time and display version are stored either
                        ' way.
                        AVCConfiguration.version_build_time = v2
                        AVCConfiguration.display_version = v3
                        ' This test uses FirmwareLevelTest as GetFirmwareVersion last built it,
                        ' not the version parsed just above.
                        If Val(FirmwareLevelTest) >= FirmwareLevelFHMStart And Val(FirmwareLevelTest) <= FirmwareLevelFHMEnd Then
                            Dim lTest

                            lTest = v3

                            AVCConfiguration.DisplayVersionMajor = Microsoft.VisualBasic.Fix(Val(lTest))
                            PositionPrior2 = 1 + InStr(lTest, ".")
                            lTest = Microsoft.VisualBasic.Right(v3, Len(v3) - PositionPrior2 + 1)
                            AVCConfiguration.DisplayVersionMinor = Microsoft.VisualBasic.Fix(Val(lTest))
                            PositionPrior3 = InStr(lTest, ".")
                            lTest = Microsoft.VisualBasic.Right(v3, Len(lTest) - PositionPrior3)
                            AVCConfiguration.DisplayVersionBeta = Microsoft.VisualBasic.Fix(Val(lTest))
                            PositionPrior4 = InStr(lTest, ".")
                            lTest = Microsoft.VisualBasic.Right(v3, Len(lTest) - PositionPrior4)
                            AVCConfiguration.DisplayVersionAlpha = Microsoft.VisualBasic.Fix(Val(lTest))

                        End If

                        '----------------------------------------------------------------------------

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "cpuId"

                        AVCConfiguration.cpuId = v1

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "cpuType"

                        AVCConfiguration.cpuType = v1
                        '-----------------------------------------------------------------------------------------------------
                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "aoCfg"

                        ' The code in v2 is kept as received and also mapped to a label in
                        ' AOConfig. Codes other than the six listed leave the label unchanged, and
                        ' an index outside 1 to 4 stores nothing but still counts.
                        Select Case v1
                            Case 1
                                AVCConfiguration.aoCfg1 = v2

                                Select Case v2
                                    Case "I0to20"
                                        AOConfig(1) = "0-20mA"
                                    Case "I4to20"
                                        AOConfig(1) = "4-20mA"
                                    Case "V0to5"
                                        AOConfig(1) = "0-5VDC"
                                    Case "V1to5"
                                        AOConfig(1) = "1-5VDC"
                                    Case "V0to10"
                                        AOConfig(1) = "0-10VDC"
                                    Case "V2to10"
                                        AOConfig(1) = "2-10VDC"
                                End Select

                                ' The output's data source and off value follow its range code as
                                ' v3 and v4.
                                AVCConfiguration.aoDataSource1 = v3
                                AVCConfiguration.aoOffValue1 = v4

                            Case 2
                                AVCConfiguration.aoCfg2 = v2
                                Select Case v2
                                    Case "I0to20"
                                        AOConfig(2) = "0-20mA"
                                    Case "I4to20"
                                        AOConfig(2) = "4-20mA"
                                    Case "V0to5"
                                        AOConfig(2) = "0-5VDC"
                                    Case "V1to5"
                                        AOConfig(2) = "1-5VDC"
                                    Case "V0to10"
                                        AOConfig(2) = "0-10VDC"
                                    Case "V2to10"
                                        AOConfig(2) = "2-10VDC"
                                End Select
                                AVCConfiguration.aoDataSource2 = v3
                                AVCConfiguration.aoOffValue2 = v4
                            Case 3
                                AVCConfiguration.aoCfg3 = v2
                                Select Case v2
                                    Case "I0to20"
                                        AOConfig(3) = "0-20mA"
                                    Case "I4to20"
                                        AOConfig(3) = "4-20mA"
                                    Case "V0to5"
                                        AOConfig(3) = "0-5VDC"
                                    Case "V1to5"
                                        AOConfig(3) = "1-5VDC"
                                    Case "V0to10"
                                        AOConfig(3) = "0-10VDC"
                                    Case "V2to10"
                                        AOConfig(3) = "2-10VDC"
                                End Select

                                AVCConfiguration.aoDataSource3 = v3
                                AVCConfiguration.aoOffValue3 = v4
                            Case 4
                                AVCConfiguration.aoCfg4 = v2
                                Select Case v2
                                    Case "I0to20"
                                        AOConfig(4) = "0-20mA"
                                    Case "I4to20"
                                        AOConfig(4) = "4-20mA"
                                    Case "V0to5"
                                        AOConfig(4) = "0-5VDC"
                                    Case "V1to5"
                                        AOConfig(4) = "1-5VDC"
                                    Case "V0to10"
                                        AOConfig(4) = "0-10VDC"
                                    Case "V2to10"
                                        AOConfig(4) = "2-10VDC"
                                End Select

                                AVCConfiguration.aoDataSource4 = v3
                                AVCConfiguration.aoOffValue4 = v4
                        End Select

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "baPoll"

                        AVCConfiguration.baPoll = v1

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "bacBaud"

                        ' One bacBaud reply also carries the BACnet device object name and
                        ' description as its second and third values.
                        AVCConfiguration.bacBaud = v1

                        AVCConfiguration.bacDeviceObjectName = v2
                        AVCConfiguration.bacdeviceObjectDescription = v3

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "eSn"

                        AVCConfiguration.eSn = v1

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "cfmCal"

                        ' cfmCal index 0 fills channel 1 and index 1 fills channel 2. Each point
                        ' is rounded, so 120.4 Hz is stored as "120".
                        Select Case v1
                            Case 0
                                AVCConfiguration.cfmCalCh1LoHz = Format(Val(v2), "0")
                                AVCConfiguration.cfmCalCh1LoCfm = Format(Val(v3), "0")
                                AVCConfiguration.cfmCalCh1HighHz = Format(Val(v4), "0")
                                AVCConfiguration.cfmCalCh1HighCfm = Format(Val(v5), "0")
                            Case 1
                                AVCConfiguration.cfmCalCh2LoHz = Format(Val(v2), "0")
                                AVCConfiguration.cfmCalCh2LoCfm = Format(Val(v3), "0")
                                AVCConfiguration.cfmCalCh2HighHz = Format(Val(v4), "0")
                                AVCConfiguration.cfmCalCh2HighCfm = Format(Val(v5), "0")
                        End Select

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "actCh"

                        AVCConfiguration.actCh = v1

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "hyst"

                        AVCConfiguration.hyst1 = v1
                        AVCConfiguration.hyst2 = v2
                        AVCConfiguration.hyst3 = v3
                        AVCConfiguration.hyst4 = v4

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "fCut"

                        AVCConfiguration.fCut1 = v1
                        AVCConfiguration.fCut2 = v2

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "fArea"
                        AVCConfiguration.fArea1 = v1
                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "flFact"

                        AVCConfiguration.flFact = v1

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "flUnits"

                        AVCConfiguration.flUnits1 = v1
                        AVCConfiguration.velUnits1 = v2
                        AVCConfiguration.flUnits1Display = v3
                        AVCConfiguration.velUnits1Display = v4

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "flPid"

                        AVCConfiguration.flPid_P = v1
                        AVCConfiguration.flPid_I = v2
                        AVCConfiguration.flPid_D = v3
                        AVCConfiguration.flPid_A = v4
                        AVCConfiguration.flPid_B = v5
                        AVCConfiguration.flPid_BACnetPrioLevel = v6
                        ' Of the flPid values only ValveCloseStPt is rounded. The gains and the
                        ' priority level stay as received.
                        AVCConfiguration.flPid_ValveCloseStPt = Format(Val(v7), "0")

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "tPid"

                        AVCConfiguration.tPid_P = v1
                        AVCConfiguration.tPid_I = v2
                        AVCConfiguration.tPid_D = v3

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "lfecOn"

                        AVCConfiguration.lfecOn1 = v1
                        AVCConfiguration.lfecOn2 = v2
                        AVCConfiguration.lfecOn3 = v3
                        AVCConfiguration.lfecOn4 = v4

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "lfecOff"

                        AVCConfiguration.lfecOff1 = v1
                        AVCConfiguration.lfecOff2 = v2
                        AVCConfiguration.lfecOff3 = v3
                        AVCConfiguration.lfecOff4 = v4

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc
                        '------------------------------------------
                    Case "adjCfm"

                        AVCConfiguration.adjCfm1 = v1
                        AVCConfiguration.adjCfm2 = v2

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "cavSet"

                        AVCConfiguration.cavSet1 = Format(Val(v1), "0")
                        AVCConfiguration.cavSet2 = Format(Val(v2), "0")
                        AVCConfiguration.cavSet3 = Format(Val(v3), "0")
                        AVCConfiguration.cavSet4 = Format(Val(v4), "0")

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "avSet"
                        ' v1 is compared as text here, so only an exact 4 triggers. A reply of 04
                        ' does not. v1 then holds the integer 3, which becomes the text "3" in
                        ' avSet.
                        If v1 = "4" Then
                            AVCConfiguration.HibernateMode = True
                            v1 = 3
                        Else
                            AVCConfiguration.HibernateMode = False
                        End If
                        '------------------------------------------
                        AVCConfiguration.avSet = v1
                        AVCConfiguration.avSet_oosMinSashPercent = v2
                        AVCConfiguration.avSet_oosVolSetpoint = v3
                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "flSafeSet"

                        ' Surrounding spaces are trimmed only for flSafeSet and the diCfg LCD
                        ' messages.
                        AVCConfiguration.flSafeSet = Trim(v1)

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "maxCfm"

                        AVCConfiguration.maxCfm1 = Format(Val(v1), "0")
                        AVCConfiguration.maxCfm2 = Format(Val(v2), "0")

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "actLimit"

                        ' All four actLimit values are rounded, so 37.5 or 38.2 both end as
                        ' whole-number text.
                        AVCConfiguration.actLimit_lo = Format(Val(v1), "0")
                        AVCConfiguration.actLimit_high = Format(Val(v2), "0")
                        AVCConfiguration.actLimit_ActuatorFaultDevPercent = Format(Val(v3), "0")
                        AVCConfiguration.actLimit_ActuatorFaltInDelay = Format(Val(v4), "0")

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "actOvr"

                        AVCConfiguration.actOvr_enabled = v1
                        AVCConfiguration.actOvr_Position = v2

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "cfmAlrm"

                        ' The out delay comes first in the reply. The thresholds are rounded, and
                        ' polarity, enable and status are stored as received.
                        AVCConfiguration.cfmAlrm_outDelay = v1
                        AVCConfiguration.cfmAlrm_inDelay = v2
                        AVCConfiguration.cfmAlrm_lowerThreshold = Format(Val(v3), "0")
                        AVCConfiguration.cfmAlrm_UpperThreshold = Format(Val(v4), "0")
                        AVCConfiguration.cfmAlrm_polarity = v5
                        AVCConfiguration.cfmAlrm_enable = v6
                        AVCConfiguration.cfmAlrm_status = v7

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "devAlrm"

                        ' A devAlrm reply replaces the enable "0" and threshold "1" that
                        ' older-firmware paths set locally.
                        AVCConfiguration.devAlrm_outDelay = v1
                        AVCConfiguration.devAlrm_inDelay = v2

                        AVCConfiguration.devAlrm_lowerThreshold = Format(Val(v3), "0")
                        AVCConfiguration.devAlrm_UpperThreshold = Format(Val(v4), "0")
                        AVCConfiguration.devAlrm_polarity = v5
                        AVCConfiguration.devAlrm_enable = v6
                        AVCConfiguration.devAlrm_status = v7

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "cfmBiasSet"

                        AVCConfiguration.cfmBiasSet = Format(Val(v1), "0")

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "aiScale"
                        ' v1 selects input 1 to 4, and v2 to v18 fill that input's seventeen
                        ' fields. Other indexes store nothing but are still counted.
                        Select Case v1
                            Case 1

                                AVCConfiguration.aiScale1_FullScaleInput = v2
                                AVCConfiguration.aiScale1_Vref = v3
                                AVCConfiguration.aiScale1_PrimaryCal1x = v4
                                AVCConfiguration.aiScale1_PrimaryCal1y = v5
                                AVCConfiguration.aiScale1_PrimaryCal2x = v6
                                AVCConfiguration.aiScale1_PrimaryCal2y = v7
                                AVCConfiguration.aiScale1_Type = v8
                                AVCConfiguration.aiScale1_TypeP1 = v9
                                AVCConfiguration.aiScale1_TypeP2 = v10
                                AVCConfiguration.aiScale1_TypeP3 = v11
                                AVCConfiguration.aiScale1_TypeP4 = v12
                                AVCConfiguration.aiScale1_SecondaryCal1x = v13
                                AVCConfiguration.aiScale1_SecondaryCal1y = v14
                                AVCConfiguration.aiScale1_SecondaryCal2x = v15
                                AVCConfiguration.aiScale1_SecondaryCal2y = v16
                                AVCConfiguration.aiScale1_MinInput = v17
                                AVCConfiguration.aiScale1_MaxInput = v18

                            Case 2
                                AVCConfiguration.aiScale2_FullScaleInput = v2
                                AVCConfiguration.aiScale2_Vref = v3
                                AVCConfiguration.aiScale2_PrimaryCal1x = v4
                                AVCConfiguration.aiScale2_PrimaryCal1y = v5
                                AVCConfiguration.aiScale2_PrimaryCal2x = v6
                                AVCConfiguration.aiScale2_PrimaryCal2y = v7
                                AVCConfiguration.aiScale2_Type = v8
                                AVCConfiguration.aiScale2_TypeP1 = v9
                                AVCConfiguration.aiScale2_TypeP2 = v10
                                AVCConfiguration.aiScale2_TypeP3 = v11
                                AVCConfiguration.aiScale2_TypeP4 = v12
                                AVCConfiguration.aiScale2_SecondaryCal1x = v13
                                AVCConfiguration.aiScale2_SecondaryCal1y = v14
                                AVCConfiguration.aiScale2_SecondaryCal2x = v15
                                AVCConfiguration.aiScale2_SecondaryCal2y = v16
                                AVCConfiguration.aiScale2_MinInput = v17
                                AVCConfiguration.aiScale2_MaxInput = v18

                            Case 3

                                AVCConfiguration.aiScale3_FullScaleInput = v2
                                AVCConfiguration.aiScale3_Vref = v3
                                AVCConfiguration.aiScale3_PrimaryCal1x = v4
                                AVCConfiguration.aiScale3_PrimaryCal1y = v5
                                AVCConfiguration.aiScale3_PrimaryCal2x = v6
                                AVCConfiguration.aiScale3_PrimaryCal2y = v7
                                AVCConfiguration.aiScale3_Type = v8
                                AVCConfiguration.aiScale3_TypeP1 = v9
                                AVCConfiguration.aiScale3_TypeP2 = v10
                                AVCConfiguration.aiScale3_TypeP3 = v11
                                AVCConfiguration.aiScale3_TypeP4 = v12
                                AVCConfiguration.aiScale3_SecondaryCal1x = v13
                                AVCConfiguration.aiScale3_SecondaryCal1y = v14
                                AVCConfiguration.aiScale3_SecondaryCal2x = v15
                                AVCConfiguration.aiScale3_SecondaryCal2y = v16
                                AVCConfiguration.aiScale3_MinInput = v17
                                AVCConfiguration.aiScale3_MaxInput = v18

                            Case 4

                                AVCConfiguration.aiScale4_FullScaleInput = v2
                                AVCConfiguration.aiScale4_Vref = v3
                                AVCConfiguration.aiScale4_PrimaryCal1x = v4
                                AVCConfiguration.aiScale4_PrimaryCal1y = v5
                                AVCConfiguration.aiScale4_PrimaryCal2x = v6
                                AVCConfiguration.aiScale4_PrimaryCal2y = v7
                                AVCConfiguration.aiScale4_Type = v8
                                AVCConfiguration.aiScale4_TypeP1 = v9
                                AVCConfiguration.aiScale4_TypeP2 = v10
                                AVCConfiguration.aiScale4_TypeP3 = v11
                                AVCConfiguration.aiScale4_TypeP4 = v12
                                AVCConfiguration.aiScale4_SecondaryCal1x = v13
                                AVCConfiguration.aiScale4_SecondaryCal1y = v14
                                AVCConfiguration.aiScale4_SecondaryCal2x = v15
                                AVCConfiguration.aiScale4_SecondaryCal2y = v16
                                AVCConfiguration.aiScale4_MinInput = v17
                                AVCConfiguration.aiScale4_MaxInput = v18
                        End Select

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "aoScale"

                        Select Case v1
                            Case 1

                                ' v1 selects output 1 to 4, and v2 to v8 fill its seven fields as
                                ' received.
                                AVCConfiguration.aoScale1_FullScaleOutput = v2
                                AVCConfiguration.aoScale1_Cal1x = v3
                                AVCConfiguration.aoScale1_Cal1y = v4
                                AVCConfiguration.aoScale1_Cal2x = v5
                                AVCConfiguration.aoScale1_Cal2y = v6
                                AVCConfiguration.aoScale1_MinOutput = v7
                                AVCConfiguration.aoScale1_Maxoutput = v8
                            Case 2

                                AVCConfiguration.aoScale2_FullScaleOutput = v2
                                AVCConfiguration.aoScale2_Cal1x = v3
                                AVCConfiguration.aoScale2_Cal1y = v4
                                AVCConfiguration.aoScale2_Cal2x = v5
                                AVCConfiguration.aoScale2_Cal2y = v6
                                AVCConfiguration.aoScale2_MinOutput = v7
                                AVCConfiguration.aoScale2_Maxoutput = v8

                            Case 3

                                AVCConfiguration.aoScale3_FullScaleOutput = v2
                                AVCConfiguration.aoScale3_Cal1x = v3
                                AVCConfiguration.aoScale3_Cal1y = v4
                                AVCConfiguration.aoScale3_Cal2x = v5
                                AVCConfiguration.aoScale3_Cal2y = v6
                                AVCConfiguration.aoScale3_MinOutput = v7
                                AVCConfiguration.aoScale3_Maxoutput = v8
                            Case 4

                                AVCConfiguration.aoScale4_FullScaleOutput = v2
                                AVCConfiguration.aoScale4_Cal1x = v3
                                AVCConfiguration.aoScale4_Cal1y = v4
                                AVCConfiguration.aoScale4_Cal2x = v5
                                AVCConfiguration.aoScale4_Cal2y = v6
                                AVCConfiguration.aoScale4_MinOutput = v7
                                AVCConfiguration.aoScale4_Maxoutput = v8
                        End Select

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "vlvId"

                        Select Case v1
                            Case 1

                                AVCConfiguration.vlv1Id = v2

                            Case 2

                                AVCConfiguration.vlv2Id = v2

                        End Select

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "cavSetName"

                        ' The index is shifted by one: 0 goes to cavSet1Desc and 3 to cavSet4Desc.
                        Select Case v1
                            Case 0

                                AVCConfiguration.cavSet1Desc = v2

                            Case 1

                                AVCConfiguration.cavSet2Desc = v2

                            Case 2

                                AVCConfiguration.cavSet3Desc = v2

                            Case 3

                                AVCConfiguration.cavSet4Desc = v2

                        End Select

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "tagString"

                        AVCConfiguration.TagName = v1
                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "modelString"

                        AVCConfiguration.ModelNumber = v1
                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "mfrDate"

                        AVCConfiguration.MfgDate = v1
                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "insertPr"

                        ' Both targets are untyped Objects, so they hold the reply text as it
                        ' arrived.
                        AVCConfiguration.insertPr_Mic_12 = v1
                        AVCConfiguration.insertPr_Mic_34 = v2

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "ftune"

                        AVCConfiguration.ftune_FilterMax = v1
                        AVCConfiguration.ftune_fAtFilterMax = v2
                        TotalRxPacketsProcessed = 1 + TotalRxPacketsProcessed
                        ParsesData = ParmDesc

                    Case "lfecCut"

                        AVCConfiguration.LFECCut_Disable_1_2 = v1
                        AVCConfiguration.LFECCut_Enable_1_2 = v2
                        AVCConfiguration.LFECCut_Disable_3_4 = v3
                        AVCConfiguration.LFECCut_Enable_3_4 = v4
                        AVCConfiguration.LFECCut_onesideHz = v5
                        AVCConfiguration.LFECCut_onesideValue = v6
                        TotalRxPacketsProcessed = 1 + TotalRxPacketsProcessed
                        ParsesData = ParmDesc

                    ' These replies carry nothing to store. Matching them counts the reply as
                    ' processed and returns its name, which keeps them out of the Case Else log.
                    Case "flshRest"

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "flshWrite"

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc
                    Case "flshDflt"

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "aiMode"

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "flDirty"

                        AVCConfiguration.flDirty = v1
                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "cpuPass"

                        AVCConfiguration.cpuPass = v1

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "bacStatus"

                        ' bacStatus and usbStatus values are stored as received, in reply order.
                        AVCConfiguration.bacStatus_BACnetIfcUp = v1
                        AVCConfiguration.bacStatus_validframecount = v2
                        AVCConfiguration.bacStatus_invalidframecount = v3
                        AVCConfiguration.bacStatus_unwantedframecount = v4

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc
                    Case "usbStatus"

                        AVCConfiguration.usbStatus_Valid_Calls = v1
                        AVCConfiguration.usbStatus_InvValid_Calls = v2

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "Mark"

                        AVCConfiguration.Mark = v1

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "setClk"

                        AVCConfiguration.setClk = v1

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "bacDevId"

                        AVCConfiguration.bacDevId = v1
                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "doKiCal"

                        ' The fifth value, the filter, is what the Dtune case reads together with
                        ' KpCal_Filter.
                        AVCConfiguration.KiCal_LowDp = v1
                        AVCConfiguration.KiCal_LowIntegral = v2
                        AVCConfiguration.KiCal_HighDp = v3
                        AVCConfiguration.KiCal_HighIntegral = v4
                        AVCConfiguration.KiCal_Filter = v5

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "doKpCal"

                        AVCConfiguration.KpCal_LowDp = v1
                        AVCConfiguration.KpCal_LowGain = v2
                        AVCConfiguration.KpCal_HighDp = v3
                        AVCConfiguration.KpCal_HighGain = v4
                        AVCConfiguration.KpCal_Filter = v5

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "sashDef"

                        ' Thirteen values fill the sashDef fields in order.
                        ' sashDefFvOpenAreaAdjust is an untyped Object.
                        AVCConfiguration.sashDefMaxVertWidthFt = v1
                        AVCConfiguration.sashDefMaxVertHeightFt = v2
                        AVCConfiguration.sashDefAirFoilSlotHeightFt = v3
                        AVCConfiguration.sashDefBypassSlotHeightFt = v4
                        AVCConfiguration.sashDefMaxHorWidthFt = v5
                        AVCConfiguration.sashDefMaxHorHeightFt = v6
                        AVCConfiguration.sashDefSashMode = v7
                        AVCConfiguration.sashDefFvOpenAreaAdjust = v8
                        AVCConfiguration.sashDefSashSensorFaultEnable = v9
                        AVCConfiguration.sashDefMaxVertOpenRaw = v10
                        AVCConfiguration.sashDefMinVertOpenRaw = v11
                        AVCConfiguration.sashDefMaxHorzOpenRaw = v12
                        AVCConfiguration.sashDefMinHorzOpenRaw = v13

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "purgeCfg"

                        AVCConfiguration.purgeCfgHowPurge = v1
                        AVCConfiguration.purgeCfgPurgeAct = v2
                        AVCConfiguration.purgeCfgPurgeCfm = v3
                        AVCConfiguration.purgeCfgPurgeActive = v4

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "vavCfg"

                        ' v1 selects the row and is also stored as its ch field. Setpoint, volumes
                        ' and alarm limits are rounded to whole numbers, while delays, enables and
                        ' the relay flag are kept as received.
                        Select Case v1
                            Case 0
                                AVCConfiguration.vav0_Cfg_ch = v1
                                AVCConfiguration.vav0_Cfg_setpoint = Format(Val(v2), "0")
                                AVCConfiguration.vav0_Cfg_cfmMinVol = Format(Val(v3), "0")
                                AVCConfiguration.vav0_Cfg_cfmMaxVol = Format(Val(v4), "0")
                                AVCConfiguration.vav0_Cfg_cfmAlarm_indelay = v5
                                AVCConfiguration.vav0_Cfg_cfmAlarm_outdelay = v6
                                AVCConfiguration.vav0_Cfg_cfmAlarm_lower_limit = Format(Val(v7), "0")
                                AVCConfiguration.vav0_Cfg_cfmAlarm_upper_limit = Format(Val(v8), "0")
                                AVCConfiguration.vav0_Cfg_cfmAlarm_enable = v9
                                AVCConfiguration.vav0_Cfg_cfmDevalarm_indelay = v10
                                AVCConfiguration.vav0_Cfg_cfmDevalarm_outdelay = v11
                                AVCConfiguration.vav0_Cfg_cfmDevalarm_lower_limit = Format(Val(v12), "0")
                                AVCConfiguration.vav0_Cfg_cfmDevalarm_upper_limit = Format(Val(v13), "0")
                                AVCConfiguration.vav0_Cfg_cfmDevalarm_enable = v14
                                AVCConfiguration.vav0_Cfg_fvAlarm_indelay = v15
                                AVCConfiguration.vav0_Cfg_fvAlarm_outdelay = v16
                                AVCConfiguration.vav0_Cfg_fvAlarm_lower_limit = Format(Val(v17), "0")
                                AVCConfiguration.vav0_Cfg_fvAlarm_upper_limit = Format(Val(v18), "0")
                                AVCConfiguration.vav0_Cfg_fvAlarm_enable = v19
                                AVCConfiguration.vav0_Cfg_fvdevAlarm_indelay = v20
                                AVCConfiguration.vav0_Cfg_fvdevAlarm_outdelay = v21
                                AVCConfiguration.vav0_Cfg_fvdevAlarm_lower_limit = Format(Val(v22), "0")
                                AVCConfiguration.vav0_Cfg_fvdevAlarm_upper_limit = Format(Val(v23), "0")
                                AVCConfiguration.vav0_Cfg_fvdevAlarm_enable = v24
                                AVCConfiguration.vav0_Cfg_sashpositionalarm_indelay = v25
                                AVCConfiguration.vav0_Cfg_sashpositionalarm_outdelay = v26
                                AVCConfiguration.vav0_Cfg_sashpositionalarm_lower_limit = Format(Val(v27), "0")
                                AVCConfiguration.vav0_Cfg_sashpositionalarm_upper_limit = Format(Val(v28), "0")
                                AVCConfiguration.vav0_Cfg_sashpositionalarm_enable = v29
                                AVCConfiguration.vav0_Cfg_relay_inverted_flag = v30

                            Case 1
                                AVCConfiguration.vav1_Cfg_ch = v1
                                AVCConfiguration.vav1_Cfg_setpoint = Format(Val(v2), "0")
                                AVCConfiguration.vav1_Cfg_cfmMinVol = Format(Val(v3), "0")
                                AVCConfiguration.vav1_Cfg_cfmMaxVol = Format(Val(v4), "0")
                                AVCConfiguration.vav1_Cfg_cfmAlarm_indelay = v5
                                AVCConfiguration.vav1_Cfg_cfmAlarm_outdelay = v6
                                AVCConfiguration.vav1_Cfg_cfmAlarm_lower_limit = Format(Val(v7), "0")
                                AVCConfiguration.vav1_Cfg_cfmAlarm_upper_limit = Format(Val(v8), "0")
                                AVCConfiguration.vav1_Cfg_cfmAlarm_enable = v9
                                AVCConfiguration.vav1_Cfg_cfmDevalarm_indelay = v10
                                AVCConfiguration.vav1_Cfg_cfmDevalarm_outdelay = v11
                                AVCConfiguration.vav1_Cfg_cfmDevalarm_lower_limit = Format(Val(v12), "0")
                                AVCConfiguration.vav1_Cfg_cfmDevalarm_upper_limit = Format(Val(v13), "0")
                                AVCConfiguration.vav1_Cfg_cfmDevalarm_enable = v14
                                AVCConfiguration.vav1_Cfg_fvAlarm_indelay = v15
                                AVCConfiguration.vav1_Cfg_fvAlarm_outdelay = v16
                                AVCConfiguration.vav1_Cfg_fvAlarm_lower_limit = Format(Val(v17), "0")
                                AVCConfiguration.vav1_Cfg_fvAlarm_upper_limit = Format(Val(v18), "0")
                                AVCConfiguration.vav1_Cfg_fvAlarm_enable = v19
                                AVCConfiguration.vav1_Cfg_fvdevAlarm_indelay = v20
                                AVCConfiguration.vav1_Cfg_fvdevAlarm_outdelay = v21
                                AVCConfiguration.vav1_Cfg_fvdevAlarm_lower_limit = Format(Val(v22), "0")
                                AVCConfiguration.vav1_Cfg_fvdevAlarm_upper_limit = Format(Val(v23), "0")
                                AVCConfiguration.vav1_Cfg_fvdevAlarm_enable = v24
                                AVCConfiguration.vav1_Cfg_sashpositionalarm_indelay = v25
                                AVCConfiguration.vav1_Cfg_sashpositionalarm_outdelay = v26
                                AVCConfiguration.vav1_Cfg_sashpositionalarm_lower_limit = Format(Val(v27), "0")
                                AVCConfiguration.vav1_Cfg_sashpositionalarm_upper_limit = Format(Val(v28), "0")
                                AVCConfiguration.vav1_Cfg_sashpositionalarm_enable = v29
                                AVCConfiguration.vav1_Cfg_relay_inverted_flag = v30

                            Case 2
                                AVCConfiguration.vav2_Cfg_ch = v1
                                AVCConfiguration.vav2_Cfg_setpoint = Format(Val(v2), "0")
                                AVCConfiguration.vav2_Cfg_cfmMinVol = Format(Val(v3), "0")
                                AVCConfiguration.vav2_Cfg_cfmMaxVol = Format(Val(v4), "0")
                                AVCConfiguration.vav2_Cfg_cfmAlarm_indelay = v5
                                AVCConfiguration.vav2_Cfg_cfmAlarm_outdelay = v6
                                AVCConfiguration.vav2_Cfg_cfmAlarm_lower_limit = Format(Val(v7), "0")
                                AVCConfiguration.vav2_Cfg_cfmAlarm_upper_limit = Format(Val(v8), "0")
                                AVCConfiguration.vav2_Cfg_cfmAlarm_enable = v9
                                AVCConfiguration.vav2_Cfg_cfmDevalarm_indelay = v10
                                AVCConfiguration.vav2_Cfg_cfmDevalarm_outdelay = v11
                                AVCConfiguration.vav2_Cfg_cfmDevalarm_lower_limit = Format(Val(v12), "0")
                                AVCConfiguration.vav2_Cfg_cfmDevalarm_upper_limit = Format(Val(v13), "0")
                                AVCConfiguration.vav2_Cfg_cfmDevalarm_enable = v14
                                AVCConfiguration.vav2_Cfg_fvAlarm_indelay = v15
                                AVCConfiguration.vav2_Cfg_fvAlarm_outdelay = v16
                                AVCConfiguration.vav2_Cfg_fvAlarm_lower_limit = Format(Val(v17), "0")
                                AVCConfiguration.vav2_Cfg_fvAlarm_upper_limit = Format(Val(v18), "0")
                                AVCConfiguration.vav2_Cfg_fvAlarm_enable = v19
                                AVCConfiguration.vav2_Cfg_fvdevAlarm_indelay = v20
                                AVCConfiguration.vav2_Cfg_fvdevAlarm_outdelay = v21
                                AVCConfiguration.vav2_Cfg_fvdevAlarm_lower_limit = Format(Val(v22), "0")
                                AVCConfiguration.vav2_Cfg_fvdevAlarm_upper_limit = Format(Val(v23), "0")
                                AVCConfiguration.vav2_Cfg_fvdevAlarm_enable = v24
                                AVCConfiguration.vav2_Cfg_sashpositionalarm_indelay = v25
                                AVCConfiguration.vav2_Cfg_sashpositionalarm_outdelay = v26
                                AVCConfiguration.vav2_Cfg_sashpositionalarm_lower_limit = Format(Val(v27), "0")
                                AVCConfiguration.vav2_Cfg_sashpositionalarm_upper_limit = Format(Val(v28), "0")
                                AVCConfiguration.vav2_Cfg_sashpositionalarm_enable = v29
                                AVCConfiguration.vav2_Cfg_relay_inverted_flag = v30

                            Case 3
                                AVCConfiguration.vav3_Cfg_ch = v1
                                AVCConfiguration.vav3_Cfg_setpoint = Format(Val(v2), "0")
                                AVCConfiguration.vav3_Cfg_cfmMinVol = Format(Val(v3), "0")
                                AVCConfiguration.vav3_Cfg_cfmMaxVol = Format(Val(v4), "0")
                                AVCConfiguration.vav3_Cfg_cfmAlarm_indelay = v5
                                AVCConfiguration.vav3_Cfg_cfmAlarm_outdelay = v6
                                AVCConfiguration.vav3_Cfg_cfmAlarm_lower_limit = Format(Val(v7), "0")
                                AVCConfiguration.vav3_Cfg_cfmAlarm_upper_limit = Format(Val(v8), "0")
                                AVCConfiguration.vav3_Cfg_cfmAlarm_enable = v9
                                AVCConfiguration.vav3_Cfg_cfmDevalarm_indelay = v10
                                AVCConfiguration.vav3_Cfg_cfmDevalarm_outdelay = v11
                                AVCConfiguration.vav3_Cfg_cfmDevalarm_lower_limit = Format(Val(v12), "0")
                                AVCConfiguration.vav3_Cfg_cfmDevalarm_upper_limit = Format(Val(v13), "0")
                                AVCConfiguration.vav3_Cfg_cfmDevalarm_enable = v14
                                AVCConfiguration.vav3_Cfg_fvAlarm_indelay = v15
                                AVCConfiguration.vav3_Cfg_fvAlarm_outdelay = v16
                                AVCConfiguration.vav3_Cfg_fvAlarm_lower_limit = Format(Val(v17), "0")
                                AVCConfiguration.vav3_Cfg_fvAlarm_upper_limit = Format(Val(v18), "0")
                                AVCConfiguration.vav3_Cfg_fvAlarm_enable = v19
                                AVCConfiguration.vav3_Cfg_fvdevAlarm_indelay = v20
                                AVCConfiguration.vav3_Cfg_fvdevAlarm_outdelay = v21
                                AVCConfiguration.vav3_Cfg_fvdevAlarm_lower_limit = Format(Val(v22), "0")
                                AVCConfiguration.vav3_Cfg_fvdevAlarm_upper_limit = Format(Val(v23), "0")
                                AVCConfiguration.vav3_Cfg_fvdevAlarm_enable = v24

                                AVCConfiguration.vav3_Cfg_sashpositionalarm_indelay = v25
                                AVCConfiguration.vav3_Cfg_sashpositionalarm_outdelay = v26
                                AVCConfiguration.vav3_Cfg_sashpositionalarm_lower_limit = Format(Val(v27), "0")
                                AVCConfiguration.vav3_Cfg_sashpositionalarm_upper_limit = Format(Val(v28), "0")
                                AVCConfiguration.vav3_Cfg_sashpositionalarm_enable = v29
                                AVCConfiguration.vav3_Cfg_relay_inverted_flag = v30

                        End Select

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "filtc"

                        ' The seven filtc values are stored as received, in declaration order.
                        AVCConfiguration.filtc_displayed_cfm = v1
                        AVCConfiguration.filtc_analog_out_cfm = v2
                        AVCConfiguration.filtc_displayed_fv = v3

                        AVCConfiguration.filtc_analog_out_fv = v4
                        AVCConfiguration.filtc_displayed_face_open_area = v5
                        AVCConfiguration.filtc_analog_out_face_open_area = v6
                        AVCConfiguration.filtc_displayed_fv_second_filter = v7

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "EnrgConsAlrm"
                        AVCConfiguration.EnrgConsAlrm_State = v1
                        AVCConfiguration.EnrgConsAlrm_Enabled = v2
                        AVCConfiguration.EnrgConsAlrm_SensorDigitalInput = v3
                        AVCConfiguration.EnrgConsAlrm_PresenceDetectedState = v4
                        AVCConfiguration.EnrgConsAlrm_SashMaxOpenTrigger = v5
                        AVCConfiguration.EnrgConsAlrm_InDelay = v6
                        AVCConfiguration.EnrgConsAlrm_OutDelay = v7
                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                        '********************************************
                    Case "BACnetFHSetpoint"
                        ' v1 and v3 to v6 go into Integer fields, so each is converted on
                        ' assignment. If one fails, the fields before it keep their new values,
                        ' and the line ends in the Catch without being counted.
                        AVCConfiguration.BACnetFHSetpoint = v1
                        AVCConfiguration.BACnetFHSPText = v2
                        AVCConfiguration.BACnetDi1Enable = v3
                        AVCConfiguration.BACnetDi2Enable = v4
                        AVCConfiguration.BACnetDi1State = v5
                        AVCConfiguration.BACnetDi2State = v6
                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "flshCnt"

                        AVCConfiguration.FlashWriteCounter = v1
                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "diCfg"

                        ' Index 0 or 1 picks the input. The LCD message is trimmed, while the
                        ' delays and enable stay as received.
                        Select Case v1
                            Case 0
                                AVCConfiguration.di0CfgActiveInactiveDelay = v2
                                AVCConfiguration.di0CfgInactiveActiveDelay = v3
                                AVCConfiguration.di0CfgEnable = v4
                                AVCConfiguration.di0CfgLcdMessage = Trim(v5)
                            Case 1
                                AVCConfiguration.di1CfgActiveInactiveDelay = v2
                                AVCConfiguration.di1CfgInactiveActiveDelay = v3
                                AVCConfiguration.di1CfgEnable = v4
                                AVCConfiguration.di1CfgLcdMessage = Trim(v5)
                        End Select
                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    Case "demoMode"

                        ' The text is converted to Boolean here. A nonzero number or True gives
                        ' True.
                        AVCConfiguration.DemoMode = v1

                        TotalRxPacketsProcessed = TotalRxPacketsProcessed + 1
                        ParsesData = ParmDesc

                    ' A name that matches no case is logged when LogRx is True and returns the
                    ' text -1 Nothing to process. It is not counted, and unlike the fallback at
                    ' GoOn2 it does not look for task starting.
                    Case Else

                        '------------------------------------------------------
                        If LogRx = True Then

                            ' The log is ErrorFile.txt in the application directory, opened for
                            ' append on file number 4 and closed after each entry. Each entry
                            ' holds the time, the Tx, Rx and processed counters, and the line
                            ' itself.
                            FilePath = My.Application.Info.DirectoryPath & ("\ErrorFile.txt")

                            FileOpen(4, FilePath, OpenMode.Append, OpenAccess.Write)
                            Print(4, Now & " : " & TotalTxPackets & ", " & TotalRxPackets & ", " & TotalRxPacketsProcessed & ", " & DataString)
                            Print(4, vbCrLf)
                            ' The label shows the most recent unhandled line.
                            frmCommunications.lblFallThroughClass.Text = DataString
                            FileClose(4)
                        End If
                        ' DataString is passed ByVal, so clearing it affects only this call, not
                        ' the caller's string.
                        DataString = ""
                        '----------------------------------------------------------------------------------------------------
                        ParsesData = ("-1 Nothing to process")      'can not find known ParmDesc to process

                End Select

            Else
                GoTo GoOn2
            End If

        Catch ex As Exception
            ' When the exception text contains this phrase, both buffers are discarded while the
            ' port is still open, and rxBuff on the form is emptied. The port is then disposed and
            ' closed, two message boxes are shown, and frmCommunications is closed.
            If InStr(ex.Message, "A device attached to the system") Then
                frmCommunications.rxBuff = ""
                ClearTxBuffer()
                ClearRxBuffer()
                frmCommunications.SerialPort1.Dispose()
                frmCommunications.SerialPort1.Close()
                MsgBox(ex.Message)
                MsgBox("The Insight Program Must Be Restarted", vbCritical)
                frmCommunications.Close()
            End If
            ' With DebugModeFlag set, the message and stack trace are shown and "0" is returned
            ' without writing the log.
            If DebugModeFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
                DataString = ""
                ParsesData = 0

                Exit Function
            End If
            ' Otherwise the failed line goes through the same logging fallback as an unparseable
            ' one.
            GoTo GoOn2
        End Try

        ' Successful and early-return paths leave here, so the code below runs only after a jump
        ' to GoOn2.
        Exit Function

GoOn2:
        ' Logged in the same format as in Case Else, and only when LogRx is True.
        If LogRx = True Then
            FilePath = My.Application.Info.DirectoryPath & ("\ErrorFile.txt")

            FileOpen(4, FilePath, OpenMode.Append, OpenAccess.Write)
            Print(4, Now & " : " & TotalTxPackets & ", " & TotalRxPackets & ", " & TotalRxPacketsProcessed & ", " & DataString)
            Print(4, vbCrLf)
            frmCommunications.lblFallThroughClass.Text = DataString
            FileClose(4)
        End If

        ' InStr returns a position, and any nonzero position counts as True here. A line reaches
        ' this test only if it was empty, had no usable name before "=", had a name under three
        ' characters, or raised an exception.
        If InStr(DataString, "task starting") Then
            AVCreboot = AVCreboot + 1
        End If
        DataString = ""
        ' ParsesData is a String function, so 0 is returned as the text "0".
        ParsesData = 0

    End Function

End Module
