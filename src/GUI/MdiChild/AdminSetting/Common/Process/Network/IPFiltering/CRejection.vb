' Shared helpers that let callers handle a rejection settings panel through a plain Control plus a
' CConst.TypeAdminSetting member, without knowing the MfpRejectionSetting type. The panel holds
' one enable control and five range controls. Each public method casts the control afresh and uses
' a Select Case on the enum member to reach the matching child control. Read methods take values
' from the children, GetDefaultData builds values from a device admin setting object, and
' InitControl configures every child with defines from GetDefineItem. GUIToObject hands write-back
' to the panel itself, and the class keeps no state between calls.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.IPFiltering

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network.IPFiltering
''' <summary>
''' All members are Shared, so every call is independent and works only on the control passed to it.
''' </summary>
Public Class CRejection

#Region "Common Function"

    ''' <summary>
    ''' DirectCast fails with InvalidCastException if the control is not an MfpRejectionSetting, and
    ''' a Nothing argument passes through as Nothing. In that case the callers fail at their first
    ''' member access.
    ''' </summary>
    Private Shared Function GetControlType(ByVal objControl As Control) As MfpRejectionSetting
        Return DirectCast(objControl, MfpRejectionSetting)
    End Function

#End Region 'Common Function

#Region "GetDisplayData"

    ''' <summary>
    ''' Returns the selected child's GetValue result. Any enum member other than the enable and
    ''' range 1 to 5 cases falls through the Select and returns the empty string it started with.
    ''' </summary>
    Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
        Dim dat As String = ""
        Dim ctlControl As MfpRejectionSetting = GetControlType(objControl)
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionEnable
                dat = ctlControl.ctlIPFilteringRejectionEnable.GetValue
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange1
                dat = ctlControl.ctlIPFilteringRejectionRange1.GetValue
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange2
                dat = ctlControl.ctlIPFilteringRejectionRange2.GetValue
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange3
                dat = ctlControl.ctlIPFilteringRejectionRange3.GetValue
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange4
                dat = ctlControl.ctlIPFilteringRejectionRange4.GetValue
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange5
                dat = ctlControl.ctlIPFilteringRejectionRange5.GetValue
        End Select
        ' Clearing the local only drops this method's reference, and the panel and its children
        ' are left as they were.
        ctlControl = Nothing
        Return dat
    End Function

    ''' <summary>
    ''' Follows the same dispatch as GetDisplayData but reads GetText instead of GetValue, so the
    ''' two methods can give different strings for the same child. Unmatched members also return an
    ''' empty string here.
    ''' </summary>
    Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
        Dim dat As String = ""
        Dim ctlControl As MfpRejectionSetting = GetControlType(objControl)
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionEnable
                dat = ctlControl.ctlIPFilteringRejectionEnable.GetText
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange1
                dat = ctlControl.ctlIPFilteringRejectionRange1.GetText
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange2
                dat = ctlControl.ctlIPFilteringRejectionRange2.GetText
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange3
                dat = ctlControl.ctlIPFilteringRejectionRange3.GetText
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange4
                dat = ctlControl.ctlIPFilteringRejectionRange4.GetText
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange5
                dat = ctlControl.ctlIPFilteringRejectionRange5.GetText
        End Select
        ctlControl = Nothing
        Return dat
    End Function

    ''' <summary>
    ''' Returns the child control itself so callers can work on it directly. Unlike the string
    ''' getters, an unmatched member returns Nothing, which callers must check before use.
    ''' </summary>
    Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control
        Dim ctlControl As MfpRejectionSetting = GetControlType(objControl)
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionEnable
                Return ctlControl.ctlIPFilteringRejectionEnable
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange1
                Return ctlControl.ctlIPFilteringRejectionRange1
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange2
                Return ctlControl.ctlIPFilteringRejectionRange2
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange3
                Return ctlControl.ctlIPFilteringRejectionRange3
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange4
                Return ctlControl.ctlIPFilteringRejectionRange4
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange5
                Return ctlControl.ctlIPFilteringRejectionRange5
            Case Else
                ctlControl = Nothing
                Return Nothing
        End Select
    End Function

#End Region 'GetDisplayData

#Region "SetDefaultData"

    ''' <summary>
    ''' Values come from the passed device admin setting object, not from what is typed in the
    ''' panel. The panel is used only so each range child can format its own start and end addresses
    ''' through CreateValueList.
    ''' </summary>
    Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting, _
                                         ByVal enmType As CConst.TypeAdminSetting, _
                                         ByVal objControl As Control) As String
        Dim ctlControl As MfpRejectionSetting
        Dim dat As String = ""
        ctlControl = DirectCast(objControl, MfpRejectionSetting)
        ' The name is fully qualified with Global because, inside this class, a bare CRejection
        ' would mean this helper class rather than the data object type.
        Dim objPara As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CRejection = objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionEnable
                ' The enable case is just Boolean.ToString, giving "True" or "False" and not the
                ' on/off messages set in InitControl.
                dat = objPara.IsEnable.ToString
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange1
                ' Each range case looks up its item by the string index matching its number, so
                ' Range3 reads GetItemByIndex("3") for both start and end. That lookup runs twice
                ' per case.
                dat = ctlControl.ctlIPFilteringRejectionRange1.CreateValueList(objPara.GetItemByIndex("1").StartAddress, _
                                                                               objPara.GetItemByIndex("1").EndAddress)
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange2
                dat = ctlControl.ctlIPFilteringRejectionRange2.CreateValueList(objPara.GetItemByIndex("2").StartAddress, _
                                                                               objPara.GetItemByIndex("2").EndAddress)
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange3
                dat = ctlControl.ctlIPFilteringRejectionRange3.CreateValueList(objPara.GetItemByIndex("3").StartAddress, _
                                                                               objPara.GetItemByIndex("3").EndAddress)
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange4
                dat = ctlControl.ctlIPFilteringRejectionRange4.CreateValueList(objPara.GetItemByIndex("4").StartAddress, _
                                                                               objPara.GetItemByIndex("4").EndAddress)
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange5
                dat = ctlControl.ctlIPFilteringRejectionRange5.CreateValueList(objPara.GetItemByIndex("5").StartAddress, _
                                                                               objPara.GetItemByIndex("5").EndAddress)
        End Select
        ' Only the local reference to the settings object is cleared, and the object itself is
        ' untouched.
        objPara = Nothing
        Return dat
    End Function

#End Region 'SetDefaultData

#Region "VisibleTargetPanel"

    ''' <summary>
    ''' Only ever sets Visible to True on the matching child, never to False, so hiding the other
    ''' children is up to the caller. Unmatched members change nothing.
    ''' </summary>
    Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)
        Dim ctlControl As MfpRejectionSetting = GetControlType(objControl)
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionEnable
                ctlControl.ctlIPFilteringRejectionEnable.Visible = True
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange1
                ctlControl.ctlIPFilteringRejectionRange1.Visible = True
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange2
                ctlControl.ctlIPFilteringRejectionRange2.Visible = True
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange3
                ctlControl.ctlIPFilteringRejectionRange3.Visible = True
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange4
                ctlControl.ctlIPFilteringRejectionRange4.Visible = True
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange5
                ctlControl.ctlIPFilteringRejectionRange5.Visible = True
        End Select
        ctlControl = Nothing
    End Sub
#End Region 'VisibleTargetPanel

#Region "GUIToObject"

    ''' <summary>
    ''' The panel's own GUIToObject writes the panel contents into the settings object. The ByRef
    ''' parameter is passed straight on, so anything that method does to the reference reaches the
    ''' caller.
    ''' </summary>
    Public Shared Sub GUIToObject(ByVal objControl As Control, ByRef objDeviceAdminSetting As CDeviceAdminSetting)
        Dim ctlControl As MfpRejectionSetting = GetControlType(objControl)
        ctlControl.GUIToObject(objDeviceAdminSetting)
    End Sub

#End Region 'GUIToObject

#Region "Control"

    ''' <summary>
    ''' Configures all six children in one call, whatever setting is later shown, so this must run
    ''' before the display and default methods read from them. Every child shares the panel's
    ''' ToolTip1 and the given parameter info.
    ''' </summary>
    Public Shared Sub InitControl(ByVal objControl As Control, ByVal objParameterInfo As CParameterInfo)
        Dim ctlControl As MfpRejectionSetting = GetControlType(objControl)
        ' The enable child takes its on and off messages from the parameter info rather than from
        ' GetDefineItem.
        ctlControl.ctlIPFilteringRejectionEnable.InitControl(objParameterInfo.OnMessage, _
                                                         objParameterInfo.OffMessage, _
                                                         ctlControl.ToolTip1, _
                                                         objParameterInfo, _
                                                         CConst.DoDispValueOnSpread.Yes)
        ' Each range child gets two defines from GetDefineItem: the first call uses the default
        ' blnFrom True and gets the start define, and the second passes False and gets the end
        ' define. Each also gets the NumericIP input type.
        ctlControl.ctlIPFilteringRejectionRange1.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange1), _
                                                             GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange1, False), _
                                                             PsaInputText.ControlType.NumericIP, _
                                                             ctlControl.ToolTip1, _
                                                             objParameterInfo, _
                                                             CConst.DoDispValueOnSpread.Yes)
        ctlControl.ctlIPFilteringRejectionRange2.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange2), _
                                                             GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange2, False), _
                                                             PsaInputText.ControlType.NumericIP, _
                                                             ctlControl.ToolTip1, _
                                                             objParameterInfo, _
                                                             CConst.DoDispValueOnSpread.Yes)
        ctlControl.ctlIPFilteringRejectionRange3.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange3), _
                                                             GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange3, False), _
                                                             PsaInputText.ControlType.NumericIP, _
                                                             ctlControl.ToolTip1, _
                                                             objParameterInfo, _
                                                             CConst.DoDispValueOnSpread.Yes)
        ctlControl.ctlIPFilteringRejectionRange4.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange4), _
                                                             GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange4, False), _
                                                             PsaInputText.ControlType.NumericIP, _
                                                             ctlControl.ToolTip1, _
                                                             objParameterInfo, _
                                                             CConst.DoDispValueOnSpread.Yes)
        ctlControl.ctlIPFilteringRejectionRange5.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange5), _
                                                             GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange5, False), _
                                                             PsaInputText.ControlType.NumericIP, _
                                                             ctlControl.ToolTip1, _
                                                             objParameterInfo, _
                                                             CConst.DoDispValueOnSpread.Yes)
        ' The panel was only borrowed through the local, and clearing it does not dispose
        ' anything.
        ctlControl = Nothing
    End Sub

#End Region 'Control

#Region "GetDefineItem"

    ''' <summary>
    ''' Picks a define item from the Rejection entry of DefDeviceInfoDetail_Filtering. All five
    ''' range members share one AddressRange define, so the range number only selects the case
    ''' group, and blnFrom alone chooses start or end.
    ''' </summary>
    Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting, _
                                          Optional ByVal blnFrom As Boolean = True) As CDefineItem
        ' Fully qualified for the same reason as in GetDefaultData, since a CAddressFilter type of
        ' this name could clash with others reachable through the imports.
        Dim refInfoDev As Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DeviceInfoDetail.Parameter.Filtering.CAddressFilter = DefDeviceInfoDetail_Filtering.Rejection
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionEnable
                Return refInfoDev.Enable
            Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange1, _
                CConst.TypeAdminSetting.ctlIPFilteringRejectionRange2, _
                CConst.TypeAdminSetting.ctlIPFilteringRejectionRange3, _
                CConst.TypeAdminSetting.ctlIPFilteringRejectionRange4, _
                CConst.TypeAdminSetting.ctlIPFilteringRejectionRange5
                ' For example, Range4 with blnFrom False returns AddressRange.EndAddress, the same
                ' item Range1 with blnFrom False would get.
                If blnFrom Then
                    Return refInfoDev.AddressRangeList.AddressRange.StartAddress
                Else
                    Return refInfoDev.AddressRangeList.AddressRange.EndAddress
                End If

            ' Any other member, including ones meant for other panels, gets Nothing, and a define
            ' parameter receiving Nothing must cope with it.
            Case Else
                refInfoDev = Nothing
                Return Nothing
        End Select
    End Function

#End Region 'GetDefineItem

End Class
End Namespace
