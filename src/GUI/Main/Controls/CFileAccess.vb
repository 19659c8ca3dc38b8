' Fills the common-setting objects of three import libraries (two file import versions and one
' LDAP import version) from the state given to the constructor. The constructor stores the parent
' device view form, the parameter info and a device date string. Each setCommonSetting overload
' then copies the parent form, the message box title, the help file path and the
' Japanese-environment flag into its library's settings. The overloads differ only in parameter
' type, so the compiler picks one from the settings object passed in. The LDAP overload also
' supplies a registry hive and path.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main

Namespace GUI.Main.Controls
    Partial Public Class CFileAccess

#Region "Fields"
        Private myParentForm As FDeviceView
        ''' <summary>
        ''' Read by every overload for the message box title and help folder, so it must be set
        ''' before any of them runs.
        ''' </summary>
        Private myParameterInfo As CParameterInfo

        Private myDevDate As String = ""

        Private Const LDAP_REGISTRY_HKEY_PLACE As DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed.ERegistryHKEYPlace = DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed.ERegistryHKEYPlace.HKEY_LOCAL_MACHINE
        ''' <summary>
        ''' Keeps a leading backslash, which the LDAP overload strips before passing the path on.
        ''' </summary>
        Private Const LDAP_REGISTRY_PATH As String = "\SOFTWARE\DRADEVIO\PSDAV4\CORE"

        'S-MIMEのファイルサイズ上限の最大値=8MB
        Private Const SMIME_MAX_SIZE As Double = 8 * 1024

#End Region 'Fields

#Region "Constructors"

        '-------------------------------------------------------------------------------
        '	プロシージャ	：	Sub New
        '	機能		：	コンストラクタ 
        '	戻り値		：	無し
        '	備考		：	
        '-------------------------------------------------------------------------------
        Public Sub New(ByVal _ParentForm As FDeviceView, ByVal _ParameterInfo As CParameterInfo, _
                ByVal _devDate As String)
            ' No null check is made here, so a null form or parameter info is only noticed when an
            ' overload runs.
            myParentForm = _ParentForm
            myParameterInfo = _ParameterInfo
            myDevDate = _devDate
        End Sub
#End Region

#Region "ImportLib用設定"
        '-------------------------------------------------------------------------------
        '	プロシージャ	：	setCommonSetting
        '	機能		：	FileImportLibライブラリ用の設定を行う
        '	戻り値		：	無し
        '	備考		：	
        '-------------------------------------------------------------------------------
        Private Sub setCommonSetting(ByVal objCommonSetting As v2.Library.FileImportLib.Data.Info.Parameter.CCommonSetting, _
                            ByVal blnZenkaku As Boolean)

            ' The help path is the folder with "\AdminToolHelp.chm" appended, so a folder already
            ' ending in a backslash yields a doubled separator.
            With objCommonSetting
                '親フォーム
                .ParentForm = myParentForm
                'メッセージボックスタイトル
                .MessageBoxTitle = myParameterInfo.MessageBoxTitle
                'ヘルプファイルのパス
                .HelpPath = myParameterInfo.HelpFolderPath & "\AdminToolHelp.chm"
                '日本語環境
                .IsJapan = blnZenkaku
            End With
        End Sub

        '-------------------------------------------------------------------------------
        '	プロシージャ	：	setCommonSetting
        '	機能		：	FileImportLibライブラリ用の設定を行う
        '	戻り値		：	無し
        '	備考		：	
        '-------------------------------------------------------------------------------
        Private Sub setCommonSetting(ByVal objCommonSetting As v3.Library.FileImportLibV32.Data.Info.Parameter.CCommonSetting, _
                            ByVal blnZenkaku As Boolean)

            ' Sets the same four values as the v2 overload, against the V32 library's settings
            ' type.
            With objCommonSetting
                '親フォーム
                .ParentForm = myParentForm
                'メッセージボックスタイトル
                .MessageBoxTitle = myParameterInfo.MessageBoxTitle
                'ヘルプファイルのパス
                .HelpPath = myParameterInfo.HelpFolderPath & "\AdminToolHelp.chm"
                '日本語環境
                .IsJapan = blnZenkaku
            End With
        End Sub

        '-------------------------------------------------------------------------------
        '	プロシージャ	：	setCommonSetting
        '	機能		：	LDAPImportLibライブラリ用の設定を行う
        '	戻り値		：	無し
        '	備考		：	
        '-------------------------------------------------------------------------------
        Private Sub setCommonSetting(ByVal objCommonSetting As v4.Library.LDAPImportLibV40.Data.Info.Parameter.CCommonSetting, _
                            ByVal blnZenkaku As Boolean)

            ' The registry path drops its first character: the 30-character constant loses its
            ' leading backslash and becomes "SOFTWARE\DRADEVIO\PSDAV4\CORE", relative to
            ' HKEY_LOCAL_MACHINE.
            With objCommonSetting
                '親フォーム
                .ParentForm = myParentForm
                'メッセージボックスタイトル
                .MessageBoxTitle = myParameterInfo.MessageBoxTitle
                'ヘルプファイルのパス
                .HelpPath = myParameterInfo.HelpFolderPath & "\AdminToolHelp.chm"
                'レジストリのHKEY定義位置
                .RegistryHKEYPlace = LDAP_REGISTRY_HKEY_PLACE
                'レジストリのパス
                .RegistryPath = Right(LDAP_REGISTRY_PATH, Len(LDAP_REGISTRY_PATH) - 1)
                '日本語環境
                .IsJapan = blnZenkaku
            End With
        End Sub

#End Region

    End Class
End Namespace
