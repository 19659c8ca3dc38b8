' Offers the same shared entry points as the other panel helpers, but for an MfpSecurityInfo
' panel, and every Select holds only an empty Case Else. So the getters always return an empty
' string or Nothing, VisibleTargetPanel and InitControl change nothing on the panel, and
' GUIToObject writes nothing back. Most public methods still run the cast, so they reject a
' control of another type with InvalidCastException.
#Region " Option "
#End Region

#Region " Imports "

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility

#End Region

'-----------------------------------------------------------------------
' 機能：機器管理情報
'-----------------------------------------------------------------------
Namespace GUI.MdiChild.AdminSetting.Common.Process
Public Class CSecurityInfo

#Region " Method(s) "

#Region " Data Access "

    '----------------------------------------------------------------------------------------------------
    ' 機能：ファンクションのデータ受渡しを行う
    '       コントロールのデータを返す
    ' 返り：コントロールアイテム
    ' 引数：(In)     controlType :を識別する
    '----------------------------------------------------------------------------------------------------
    Private Shared Function GetControlType(ByVal objControl As Control) As MfpSecurityInfo
        ' Every public method except GUIToObject and GetDefaultData calls this cast, so a wrong
        ' control type is rejected even though the cast result is never used.
        Return CType(objControl, MfpSecurityInfo)
    End Function

    '----------------------------------------------------------------------------------------------------
    ' 機能：ファンクションのデータ受渡しを行う
    '       コントロールのデータを返す
    ' 返り：コントロール格納データ
    ' 引数：(In)     controlType :を識別する
    '----------------------------------------------------------------------------------------------------
    Public Shared Function GetDisplayData(ByVal objControl As Control, _
                                          ByVal enmType As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting) As String

        ' With no cases, this empty initial value is what every caller receives, whatever enmType
        ' is.
        Dim ret As String = ""
        Dim objControlType As MfpSecurityInfo = GetControlType(objControl)

        Select Case enmType
            Case Else
        End Select

        objControlType = Nothing

        Return ret

    End Function

    '----------------------------------------------------------------------------------------------------
    ' 機能：ファンクションのデータ受渡しを行う
    '       コントロールのデータを返す
    ' 返り：コントロールアイテム
    ' 引数：(In)     controlType :を識別する
    '----------------------------------------------------------------------------------------------------
    Public Shared Function GetDisplayValue(ByVal objControl As Control, _
                                           ByVal enmType As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting) As String

        Dim ret As String = ""
        Dim objControlType As MfpSecurityInfo = GetControlType(objControl)

        ' As in GetDisplayData no type is matched, so GetDisplayData and GetDisplayValue always
        ' return the same empty string.
        Select Case enmType
            Case Else
        End Select

        objControlType = Nothing

        Return ret

    End Function

    '----------------------------------------------------------------------------------------------------
    ' 機能：ファンクションのデータ受渡しを行う
    '       コントロールのデータを返す
    ' 返り：コントロールアイテム
    ' 引数：(In)     controlType :を識別する
    '----------------------------------------------------------------------------------------------------
    Public Shared Function GetControl(ByVal objControl As Control, _
                                      ByVal enmType As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting) As Control

        Dim objControlType As MfpSecurityInfo = GetControlType(objControl)

        Select Case enmType
            Case Else
        End Select

        objControlType = Nothing

        ' Always Nothing, so any caller that uses the returned control must check for Nothing
        ' first.
        Return Nothing

    End Function

    '-----------------------------------------------------------------------
    ' 機能：機器から取得したデフォルトの値を取得する
    ' 引数：(In)     objOriginalDevice :機器の初期情報
    ' 　　　(In)     enmType :データの種類
    ' 　　　(In)     objControl :グループの情報を取得するためのコントロール
    '-----------------------------------------------------------------------
    Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting, _
                                          ByVal enmType As CConst.TypeAdminSetting, _
                                          ByVal objControl As Control) As String

        Dim ret As String = ""
        ' The settings object is only copied to a local and never read, so this method accepts
        ' Nothing for it and ignores objControl as well.
        Dim objAuthentication As CDeviceAdminSetting = objOriginalDeviceAdminSetting

        Select Case enmType
            Case Else
        End Select

        objAuthentication = Nothing

        Return ret

    End Function

    '-----------------------------------------------------------------------
    ' 機能：拡張データとして持つコントロールのパネルを表示する
    ' 引数：(In)     objControl :拡張データを設定しているコントロール
    ' 　　　(In)     enmType :データの種類
    '-----------------------------------------------------------------------
    Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, _
                                         ByVal enmType As CConst.TypeAdminSetting)

        Dim objControlType As MfpSecurityInfo = GetControlType(objControl)

        ' No type makes any child visible, so the panel's visibility stays as the caller left it.
        Select Case enmType
            Case Else
        End Select

        objControlType = Nothing

    End Sub

    '-----------------------------------------------------------------------
    ' 機能：コントロールの値をオブジェクトへ保存する
    ' 引数：(In)     objControl :保存したいデータを持つコントロールクラス
    ' 　　　(In/Out) objDeviceAdminSetting :書き込みを行うオブジェクト
    '-----------------------------------------------------------------------
    Public Shared Sub GUIToObject(ByVal objControl As Control, _
                                  ByRef objDeviceAdminSetting As CDeviceAdminSetting)

    End Sub

#Region "InitControl"

    '----------------------------------------------------------------------------------------------------
    ' 機能：コントロールの初期処理を行う
    ' 引数：(In)     objParameterInfo :パラメータ情報
    '----------------------------------------------------------------------------------------------------
    Public Shared Sub InitControl(ByVal objControl As Control, _
                                  ByVal objParameterInfo As CParameterInfo)

        ' Only the cast runs, so the call fails for a control of another type and otherwise leaves
        ' the panel unchanged.
        Dim objControlType As MfpSecurityInfo = GetControlType(objControl)

        objControlType = Nothing

    End Sub

#End Region

    '-----------------------------------------------------------------------
    ' 機能：コントロールの定義情報を返す
    ' 返り：コントロールの定義情報を返す
    ' 引数：(In)     enmType :定義情報を取得するコントロール情報
    '-----------------------------------------------------------------------
    Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As CDefineItem

        ' enmType is copied but never examined; the result is Nothing for every type.
        Dim objTarget As CConst.TypeAdminSetting = enmType

        Return Nothing

    End Function

#End Region

#End Region

End Class
End Namespace
