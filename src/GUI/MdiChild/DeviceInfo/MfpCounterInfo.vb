Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

Namespace GUI.MdiChild.DeviceInfo
''' <summary>
''' カウンタ情報：装置のトータル・コピー・プリント・スキャン/ファクスの各カウンタを表示する
''' </summary>
Public Class MfpCounterInfo : Inherits AbstractMfpView

    Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                   ByVal _DeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice, _
                   ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' The call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add initialization code here.
        myInit()

    End Sub

    Private Sub myInit()
        ' Set Control Style.
        CFormUtility.SetControlStyle(Me, ToolTip1)
        ' The list style is applied before the columns are rebuilt from the counter info column
        ' definition.
        CFormUtility.SetListViewStyle(Me.lstCounterInfo)

        ' リストの列の再作成
        CDeviceCounterInfo.ResetListColumns(m_ParameterInfo.DeviceCounterInfoColumn, Me.lstCounterInfo)
    End Sub

    Private Sub MfpCounterInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' データ更新処理
        updateDisplay()
    End Sub

    Private Sub updateDisplay()
        ' The groups are added in a fixed order: total, copy, print, then scan/fax. Each group is
        ' a heading row followed by its counter rows.
        With m_DeviceInfo.AdminDeviceInfo.Counter
            ' Rows are only appended here. A second call without clearing the list first would
            ' repeat every group, which is why Refrash clears first.
            addCounters("TotalCounter", "Message_Counter_TotalCounter", .TotalCounterList)
            addCounters("CopyCounter", "Message_Counter_Function_CopyCounter", .CopyCounterList)
            addCounters("PrintCounter", "Message_Counter_Function_PrintCounter", .PrintCounterList)
            addCounters("ScanFaxCounter", "Message_Counter_Function_ScanFaxCounter", .ScanFaxCounterList)
        End With
    End Sub

    ''' <summary>
    ''' 見出し行と、カウンタ種別ごとの行（名称は "Message_Counter_" ＋ 区分 ＋ "_" ＋ カウンタ種別）を追加する
    ''' </summary>
    Private Sub addCounters(ByVal strGroup As String, ByVal strTitleKey As String, ByVal objCounters As IEnumerable)
        ' The heading row has only its first column and no count.
        Me.lstCounterInfo.Items.Add(CResource.GetResource(strTitleKey))
        ' Each element is cast to CTypeCounter, so any other element fails at run time.
        For Each objCounter As CTypeCounter In objCounters
            ' For example, in group "CopyCounter" a counter type X is looked up as
            ' "Message_Counter_CopyCounter_X". The row is indented by two spaces under its
            ' heading, and its count goes in the second column.
            Me.lstCounterInfo.Items.Add("  " & CResource.GetResource("Message_Counter_" & strGroup & "_" & objCounter.CounterType)).SubItems.Add(objCounter.Count)
        Next
    End Sub

    ''' <summary>
    ''' リストの再更新を行います
    ''' </summary>
    Public Sub Refrash()
        ' The list is cleared first, so that updateDisplay appends one fresh copy of every group.
        Me.lstCounterInfo.Items.Clear()
        updateDisplay()
    End Sub

End Class
End Namespace
