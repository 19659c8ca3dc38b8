Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Namespace GUI.MdiChild.AddressSetting
''' <summary>
''' 宛先設定: the root of the address book, with the registered, maximum and error counts of the
''' speed dials, groups and program keys.
''' </summary>
Partial Public Class MfpAddressInfo
    Inherits AbstractMfpView

    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As v4.DataObjectV511s.CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' Only the style is set here; the counts are filled by DispData when the view loads.
        CFormUtility.SetControlStyle(Me, Me.ToolTip1)
    End Sub

    ''' <summary>
    ''' Shows the counts. An entry in error counts as an error, not as registered.
    ''' </summary>
    Public Sub DispData()
        Dim intEntry, intEmpty, intError As Integer
        With m_DeviceInfo.DeviceData.Address
            ' The error count from DataCount is not used; errors are counted separately by
            ' CountError.
            CAbbr.DataCount(.AbbrCollection, intEntry, intEmpty, intError)
            ' The maximum shown is the number of slots in the collection, empty ones included.
            DispCount(lblEntryAbbr, lblMaxAbbr, lblErrorAbbr, intEntry, .AbbrCollection.Count, CountError(.AbbrCollection))

            ' intEntry, intEmpty and intError are reused for each of the three collections.
            CGroupAbbr.DataCount(.GroupAbbrCollection, intEntry, intEmpty, intError)
            DispCount(lblEntryGroup, lblMaxGroup, lblErrorGroup, intEntry, .GroupAbbrCollection.Count, CountError(.GroupAbbrCollection))

            CProgramKey.DataCount(.ProgramKeyCollection, intEntry, intEmpty, intError)
            DispCount(lblEntryProgram, lblMaxProgram, lblErrorProgram, intEntry, .ProgramKeyCollection.Count, CountError(.ProgramKeyCollection))
        End With
    End Sub

    Private Shared Sub DispCount(ByVal lblEntry As Label, ByVal lblMax As Label, ByVal lblError As Label, _
                                 ByVal intEntry As Integer, ByVal intMax As Integer, ByVal intError As Integer)
        lblEntry.Text = intEntry.ToString
        ' All three labels are written on every call, so calling DispData again refreshes the
        ' view.
        lblMax.Text = intMax.ToString
        lblError.Text = intError.ToString
    End Sub

    Private Shared Function CountError(ByVal objCollection As IEnumerable) As Integer
        Dim intCount As Integer = 0
        For Each objItem As Object In objCollection
            ' IsError is resolved at run time on Object, so every item of the collection must have
            ' an IsError member or this call fails.
            If objItem.IsError Then intCount += 1
        Next
        Return intCount
    End Function

    Private Sub MfpAddressInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The counts are taken when the view loads, from the device data at that moment.
        Me.DispData()
    End Sub

End Class
End Namespace
