' Maps address-book entries to positions in the send-mode image list, so a list view can show one
' icon per entry. Each of the three shared GetImageIndex overloads checks the entry's edit flag
' first. Unchanged entries get the blank icon and deleted entries get the delete icon. Only other
' edit states choose an icon from the entry's send mode or group type. Callers use these indices
' with the ImageList exposed by Items, and use ImageIndexNoEntry when they need the blank icon
' without an entry. The constants are the only shared state and must match the image order in that
' list.
Imports DRADEVIO.bt.psa.v4.FileImport
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Web.Services
Imports DRADEVIO.bt.psa.v4.Sdk.Common

Namespace GUI.Setting.Address.UserControl
    Partial Public Class UCtlIconListAddress


        Inherits System.Windows.Forms.UserControl

#Region "フィールド"

#End Region

#Region "定数"

        ''' <summary>imgSendMode イメージ位置</summary>
        Private Const IMAGE_INDEX_NO_ENTRY As Integer = 0
        ''' <summary>
        ''' Values 1 to 20 are positions in imgSendMode, so reordering the images in that list
        ''' without changing these constants shows wrong icons in every overload.
        ''' </summary>
        Private Const IMAGE_INDEX_Box As Integer = 1         'Save as
        Private Const IMAGE_INDEX_Fax As Integer = 2         'Fax
        Private Const IMAGE_INDEX_Ftp As Integer = 3         'FTP
        Private Const IMAGE_INDEX_Ifax As Integer = 4         'I-Fax
        Private Const IMAGE_INDEX_Email As Integer = 5         'メールアドレス
        Private Const IMAGE_INDEX_Smb As Integer = 6         'SMB
        Private Const IMAGE_INDEX_GroupFax As Integer = 7         'FAX Group
        Private Const IMAGE_INDEX_GroupScan As Integer = 8         'Scan Group
        Private Const IMAGE_INDEX_ProgramFax As Integer = 9
        Private Const IMAGE_INDEX_ProgramScan As Integer = 10
        Private Const IMAGE_INDEX_DELETE As Integer = 11
        Private Const IMAGE_INDEX_AbbrSipFax As Integer = 12
        Private Const IMAGE_INDEX_AbbrIPAddressFax As Integer = 13
        Private Const IMAGE_INDEX_ProgramSipFax As Integer = 14
        Private Const IMAGE_INDEX_ProgramIPAddressFax As Integer = 15
        Private Const IMAGE_INDEX_ProgramNO_ENTRY As Integer = 16
        Private Const IMAGE_INDEX_ProgramGroup As Integer = 17
        Private Const IMAGE_INDEX_ProgramAbbr As Integer = 18
        Private Const IMAGE_INDEX_ProgramWebDav As Integer = 19
        Private Const IMAGE_INDEX_AbbrWebDav As Integer = 20

#End Region

#Region "プロパティ"

        ''' <summary>送信モード ImageList取得</summary>
        Public ReadOnly Property Items() As ImageList

            Get
                ' Callers use the indices returned by GetImageIndex as positions in this list.
                Return Me.imgSendMode
            End Get
        End Property

        ''' <summary>NO ENTRY時のイメージインデックス取得</summary>
        Public ReadOnly Property ImageIndexNoEntry() As Integer
            Get
                ' Gives callers the blank-icon position (0) so they can show an empty slot without
                ' building an entry object.
                Return IMAGE_INDEX_NO_ENTRY
            End Get
        End Property

#End Region

#Region "メソッド"

        ''' <summary>Abbr EditFlagからイメージインデックスを取得</summary>
        ''' <param name="objAbbr">CAbbrクラス</param>
        ''' <returns>イメージインデックス</returns>
        Public Shared Function GetImageIndex(ByVal objAbbr As DataObjectV511s.Device.Address.CAbbr) As Integer
            ' Starts at 0, the same as IMAGE_INDEX_NO_ENTRY, but every branch below assigns a
            ' value anyway.
            Dim indexKey As Integer = 0
            With objAbbr
                ' Edit state takes priority over send mode: an unchanged entry always shows the
                ' blank icon and a deleted one the delete icon, whatever its send mode.
                Select Case .EditFlag
                    Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.NOCHG
                        indexKey = IMAGE_INDEX_NO_ENTRY
                    Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.DELETE
                        indexKey = IMAGE_INDEX_DELETE
                    Case Else
                        ' Reached only for edit flags other than NOCHG and DELETE, so the icon
                        ' then shows how the entry sends.
                        Select Case .WhatIsMySendMode
                            Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.EMAIL '0
                                indexKey = IMAGE_INDEX_Email
                            Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.SMB '2
                                indexKey = IMAGE_INDEX_Smb
                            Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.FTP '1
                                indexKey = IMAGE_INDEX_Ftp
                            Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.FAX '3
                                indexKey = IMAGE_INDEX_Fax
                            Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.IFAX '5
                                indexKey = IMAGE_INDEX_Ifax
                            Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.BOXFOLDER '4
                                indexKey = IMAGE_INDEX_Box
                            ' NONE and SCANSAVE both fall back to the blank icon for plain
                            ' entries, while the program-key overload gives NONE its own icon
                            ' (16).
                            Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.NONE '9
                                indexKey = IMAGE_INDEX_NO_ENTRY
                            Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.SCANSAVE '10
                                indexKey = IMAGE_INDEX_NO_ENTRY
                            Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.INVALID_JSFAX '13
                                indexKey = IMAGE_INDEX_AbbrSipFax
                            Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.INVALID_IPADDRESSFAX '14
                                indexKey = IMAGE_INDEX_AbbrIPAddressFax
                            Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.WebDav '15
                                indexKey = IMAGE_INDEX_AbbrWebDav
                            ' Any send mode not listed above also shows the blank icon rather than
                            ' raising an error.
                            Case Else
                                indexKey = IMAGE_INDEX_NO_ENTRY
                        End Select
                End Select

            End With
            ' Assigning to the function name makes indexKey the return value when End Function is
            ' reached.
            GetImageIndex = indexKey
        End Function

        ''' <summary>Group Abbr EditFlagからイメージインデックスを取得</summary>
        ''' <param name="objGroupAbbr">CGroupAbbrクラス</param>
        ''' <returns>イメージインデックス</returns>
        Public Shared Function GetImageIndex(ByVal objGroupAbbr As DataObjectV511s.Device.Address.CGroupAbbr) As Integer
            Dim indexKey As Integer = 0
            With objGroupAbbr
                Select Case .EditFlag
                    Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.NOCHG
                        indexKey = IMAGE_INDEX_NO_ENTRY
                    Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.DELETE
                        indexKey = IMAGE_INDEX_DELETE
                    Case Else
                        ' Groups have only two icons, and the group type, not a send mode, decides
                        ' between them.
                        Select Case .WhatIsMySendGroup
                            Case DataObjectV511s.Device.Common.CEnumDefine.SendGroupType.FAX '1
                                indexKey = IMAGE_INDEX_GroupFax
                            Case DataObjectV511s.Device.Common.CEnumDefine.SendGroupType.SCAN '0
                                indexKey = IMAGE_INDEX_GroupScan
                            ' Any other group type shows the blank icon.
                            Case Else
                                indexKey = IMAGE_INDEX_NO_ENTRY
                        End Select
                End Select

            End With
            GetImageIndex = indexKey
        End Function

        ''' <summary>Program Key EditFlagからイメージインデックスを取得</summary>
        ''' <param name="objProgramKey">CProgramKeyクラス</param>
        ''' <returns>イメージインデックス</returns>
        Public Shared Function GetImageIndex(ByVal objProgramKey As DataObjectV511s.Device.Address.CProgramKey) As Integer
            ' Uses the same edit-flag priority as the other overloads, but program keys have their
            ' own icons for several send modes. For example, INVALID_JSFAX gives 14 here but 12
            ' for a CAbbr, and NONE gives 16 here but 0 for a CAbbr.
            Dim indexKey As Integer = 0
            With objProgramKey
                Select Case .EditFlag
                    Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.NOCHG
                        indexKey = IMAGE_INDEX_NO_ENTRY
                    Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.DELETE
                        indexKey = IMAGE_INDEX_DELETE
                    Case Else
                        Select Case .WhatIsMySendMode
                            Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.EMAIL '0
                                indexKey = IMAGE_INDEX_Email
                            Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.SMB '2
                                indexKey = IMAGE_INDEX_Smb
                            Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.FTP '1
                                indexKey = IMAGE_INDEX_Ftp
                            Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.FAX '3
                                indexKey = IMAGE_INDEX_Fax
                            Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.IFAX '5
                                indexKey = IMAGE_INDEX_Ifax
                            Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.BOXFOLDER '4
                                indexKey = IMAGE_INDEX_Box
                            Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.NONE '9
                                indexKey = IMAGE_INDEX_ProgramNO_ENTRY
                            ' SCANSAVE still uses the general blank icon (0), not the program-key
                            ' blank icon (16).
                            Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.SCANSAVE '10
                                indexKey = IMAGE_INDEX_NO_ENTRY
                            Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.INVALID_JSFAX '13
                                indexKey = IMAGE_INDEX_ProgramSipFax
                            Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.INVALID_IPADDRESSFAX '14
                                indexKey = IMAGE_INDEX_ProgramIPAddressFax
                            ' These two cases match the raw values 6 and 7 instead of named
                            ' SendModeType members, and the other overloads do not test for these
                            ' values at all.
                            Case 6 'ADDRESS: run time setting Save to Abbr info in Program Key
                                indexKey = IMAGE_INDEX_ProgramAbbr
                            Case 7 'GROUP: run time setting Save to Group info in Program Key
                                indexKey = IMAGE_INDEX_ProgramGroup
                            Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.WebDav '15
                                indexKey = IMAGE_INDEX_ProgramWebDav
                            ' Send modes not listed show the general blank icon (0), not the
                            ' program-key blank icon (16).
                            Case Else
                                indexKey = IMAGE_INDEX_NO_ENTRY
                        End Select
                End Select

            End With
            GetImageIndex = indexKey
        End Function

#End Region

    End Class
End Namespace
