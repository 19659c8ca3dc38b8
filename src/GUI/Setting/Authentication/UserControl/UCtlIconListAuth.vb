' Maps authentication setting entries (tracks, users and authentication servers) to positions in
' the image list exposed by Items, so a list can show one icon per row. Each GetImageIndex
' overload checks the entry's edit flag first. An entry flagged as added gets index 0 and one
' flagged as deleted gets index 1, whatever its kind. Any other entry gets the icon for its kind,
' and a server gets the icon for its server type. The indexes are private constants that must
' follow the order of images in imgAuthSetting; only the no-entry index is exposed, through
' ImageIndexNoEntry.
Namespace GUI.Setting.Authentication.UserControl
''' <summary>
''' アイコンリストユーザーコントロール(Authentication Setting タブ用)
''' </summary>
''' <remarks></remarks>
Public Class UCtlIconListAuth

    ''' <summary>
    ''' Returns the image list itself, so a caller can attach it to a list view and then use the
    ''' numbers from GetImageIndex directly as image indexes.
    ''' </summary>
    Public ReadOnly Property Items() As ImageList
        Get
            Return Me.imgAuthSetting
        End Get
    End Property

    Public ReadOnly Property ImageIndexNoEntry() As Integer
        Get
            Return IMAGE_INDEX_NO_ENTRY
        End Get
    End Property

    ''' <summary>
    ''' These values are positions in imgAuthSetting and the overloads return them unchanged, so
    ''' reordering the images requires changing these constants as well.
    ''' </summary>
    Private Const IMAGE_INDEX_NO_ENTRY As Integer = 0
    Private Const IMAGE_INDEX_DELETE As Integer = 1
    Private Const IMAGE_INDEX_Track As Integer = 2
    Private Const IMAGE_INDEX_User As Integer = 3
    Private Const IMAGE_INDEX_ActiveDirectory As Integer = 4
    Private Const IMAGE_INDEX_NTLMv1 As Integer = 5
    Private Const IMAGE_INDEX_NTLMv2 As Integer = 6
    Private Const IMAGE_INDEX_NDS As Integer = 7
    Private Const IMAGE_INDEX_LDAP As Integer = 8

    ''' <summary>
    ''' Shared, so a caller needs no instance of the control. For example, a track whose EditFlag is
    ''' eDEL yields 1, and one whose flag is eNONE yields 2.
    ''' </summary>
    Public Shared Function GetImageIndex(ByVal objTrackInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CTrackInfo) As Integer
        Dim intRet As Integer = IMAGE_INDEX_NO_ENTRY

        With objTrackInfo
            Select Case .EditFlag
                Case DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.eADD
                    intRet = IMAGE_INDEX_NO_ENTRY

                Case DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.eDEL
                    intRet = IMAGE_INDEX_DELETE

                ' Every flag other than eADD and eDEL ends up here, so any unflagged track shows
                ' the track icon.
                Case Else
                    '一応EEditFlag.eNONEも
                    intRet = IMAGE_INDEX_Track

            End Select

        End With

        Return intRet
    End Function

    ''' <summary>
    ''' Follows the same order as the track overload, with 3 for an unflagged user; a user flagged
    ''' eADD still yields 0.
    ''' </summary>
    Public Shared Function GetImageIndex(ByVal objUserInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CUserInfo) As Integer
        Dim intRet As Integer = IMAGE_INDEX_NO_ENTRY

        With objUserInfo
            Select Case .EditFlag
                Case DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.eADD
                    intRet = IMAGE_INDEX_NO_ENTRY

                Case DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.eDEL
                    intRet = IMAGE_INDEX_DELETE

                Case Else
                    '一応EEditFlag.eNONEも
                    intRet = IMAGE_INDEX_User

            End Select

        End With

        Return intRet
    End Function

    Public Shared Function GetImageIndex(ByVal objAuthenticationServerInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo) As Integer
        Dim intRet As Integer = IMAGE_INDEX_NO_ENTRY

        With objAuthenticationServerInfo
            Select Case .EditFlag
                Case DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.eADD
                    intRet = IMAGE_INDEX_NO_ENTRY

                Case DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.eDEL
                    intRet = IMAGE_INDEX_DELETE

                ' Only servers that are neither added nor deleted reach the type check, so an
                ' added LDAP server shows index 0 rather than 8.
                Case Else
                    '一応EEditFlag.eNONEも
                    Select Case .WhatIsMyServerType()
                        Case DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.AuthServerType.ActiveDirectory   'AD
                            intRet = IMAGE_INDEX_ActiveDirectory

                        Case DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.AuthServerType.NTLMv1            'NTLM-Ver1
                            intRet = IMAGE_INDEX_NTLMv1

                        Case DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.AuthServerType.NTLMv2            'NTLM-Ver2
                            intRet = IMAGE_INDEX_NTLMv2

                        Case DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.AuthServerType.NDS              'NDS
                            intRet = IMAGE_INDEX_NDS

                        Case DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.AuthServerType.LDAP_ACTIVE_DIRECTORY              'LDAP (2003/4/16 追加)８アイコン
                            intRet = IMAGE_INDEX_LDAP

                        Case DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.AuthServerType.LDAP_OPEN_ICONICS
                            intRet = IMAGE_INDEX_NDS

                        ' A server type not listed above falls back to index 0, the same icon that
                        ' an added entry gets.
                        Case Else
                            intRet = IMAGE_INDEX_NO_ENTRY

                    End Select

            End Select

        End With

        Return intRet
    End Function

End Class
End Namespace
