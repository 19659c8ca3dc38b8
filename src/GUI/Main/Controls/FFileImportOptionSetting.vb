Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DataObject = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine

Namespace GUI.Main.Controls
''' <summary>
''' ファイルインポートのオプション設定画面
''' Asks, before destinations are read from a file, for the settings the file does not carry: the
''' partner device type of SIP fax destinations, the FTP and the WebDAV options. Only the groups
''' of the kinds the file holds can be changed.
''' </summary>
Public Class FFileImportOptionSetting

    Private myParameterInfo As CParameterInfo

    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _IsSipFax As Boolean, ByVal _IsFtp As Boolean, _
                   ByVal _IsSmb As Boolean, ByVal _IsWebDav As Boolean)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit(_ParameterInfo, _IsSipFax, _IsFtp, _IsWebDav)

    End Sub

#Region " general method "

    ''' <summary>
    ''' プロパティー：相手先機種(SIPファクス)
    ''' </summary>
    Public ReadOnly Property DeviceType() As DataObject.TargetModelType
        Get
            If rdoDeviceTypeColor_Acs.Checked Then
                Return DataObject.TargetModelType.Color
            End If
            Return DataObject.TargetModelType.Common
        End Get
    End Property

    ''' <summary>
    ''' プロパティー：FTP PASVモード
    ''' </summary>
    Public ReadOnly Property FtpPASV() As Boolean
        Get
            Return chkFtpPASV_Acs.Checked
        End Get
    End Property

    ''' <summary>
    ''' プロパティー：FTP プロキシ
    ''' </summary>
    Public ReadOnly Property FtpProxy() As Boolean
        Get
            Return chkFtpProxy_Acs.Checked
        End Get
    End Property

    ''' <summary>
    ''' プロパティー：WebDAV SSL
    ''' </summary>
    Public ReadOnly Property WebDAVSsl() As Boolean
        Get
            Return chkWebDAVSsl_Acs.Checked
        End Get
    End Property

    ''' <summary>
    ''' プロパティー：WebDAV プロキシ
    ''' </summary>
    Public ReadOnly Property WebDAVProxy() As Boolean
        Get
            Return chkWebDAVProxy_Acs.Checked
        End Get
    End Property

    ''' <summary>
    ''' 初期化
    ''' </summary>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _IsSipFax As Boolean, ByVal _IsFtp As Boolean, ByVal _IsWebDav As Boolean)

        myParameterInfo = _ParameterInfo

        'フォームスタイル一括設定
        CFormUtility.SetFormStyle(Me, _
            CFormUtility.FormSizeType.Size_480_360, _
            btnOK, _
            btnCancel, _
            Nothing, _
            ToolTip1, _
            HelpProvider1, _
            myParameterInfo.HelpFolderPath, _
            True, _
            False, _
            True)

        'ファイルに含まれる宛先種別のみ設定可能
        rdoDeviceTypeMono_Acs.Checked = True
        grpDeviceTypeSelect.Enabled = _IsSipFax
        grpFTP.Enabled = _IsFtp
        grpWebDAV.Enabled = _IsWebDav
    End Sub
    'END SUB

#End Region

#Region " event listener "

    ''' <summary>
    ''' ヘルプリンクが押された
    ''' </summary>
    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked

        'ヘルプタグから該当ヘルプトピックを表示
        CFormUtility.DoShowHelp(Me, HelpProvider1)

    End Sub
    'END SUB

#End Region

End Class
End Namespace
