' Checks one address abbreviation entry against a definition object, one field at a time, by
' handing each value and its matching definition to CommonCheck.chkDefineItem. The common fields
' and the SendConfiguration tree come first. Only the destination sub-fields that match the
' entry's SendMode are then checked, and the FaxConfiguration fields are checked only for Fax or
' Ifax entries. The first failing field ends the walk: its Fixed.ABBR constant is written to
' Validater.ErrorItem_ABBR and the method returns False, while a True result leaves that value as
' it was. During the FTP password check the definition's Password.Necessary flag is changed for a
' moment, so the definition object's state is involved in each call.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant

Namespace Define.Valid.Address

    ''' <summary>
    ''' Holds only the shared Valid entry point and no state of its own. Each field check goes to
    ''' CommonCheck.chkDefineItem through the qualified Check.CommonCheck name.
    ''' </summary>
    Public Class Abbr
        Inherits Valid.Check.CommonCheck

        ''' <summary>
        ''' Returns True only when every item checked for this entry's SendMode passes
        ''' chkDefineItem. Otherwise it returns False at the first failure, after recording which
        ''' item failed. objCheckObject supplies the values and objDefObject the definitions, passed
        ''' as pairs that follow the same member path, such as .AbbrNo with objDefObject.AbbrNo.
        ''' </summary>
        Public Shared Function Valid(ByVal objCheckObject As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbr _
                                    , ByVal objDefObject As Define.Objects.Address.CAbbr, ByVal IsPrefixSuffix As Boolean) As Boolean

            ' Inside this With, each member that starts with a dot is read from objCheckObject.
            ' The definition side is written out in full from objDefObject at every check, so both
            ' halves of each pair can be seen on one line.
            With objCheckObject

                ' The top-level fields are checked in a fixed order, and each failure returns at
                ' once. An entry with both a bad AbbrNo and a bad Name therefore reports only
                ' AbbrNo.
                If Not Check.CommonCheck.chkDefineItem(.AbbrNo, objDefObject.AbbrNo) Then
                    Validater.ErrorItem_ABBR = Fixed.ABBR.AbbrNo
                    Return False
                End If

                ' Name is checked only after AbbrNo has passed, so reaching this point means the
                ' number already matched its definition.
                If Not Check.CommonCheck.chkDefineItem(.Name, objDefObject.Name) Then
                    Validater.ErrorItem_ABBR = Fixed.ABBR.Name
                    Return False
                End If

                ' SearchKey and WellUse complete the top-level fields before any nested
                ' configuration is examined.
                If Not Check.CommonCheck.chkDefineItem(.SearchKey, objDefObject.SearchKey) Then
                    Validater.ErrorItem_ABBR = Fixed.ABBR.SearchKey
                    Return False
                End If
                If Not Check.CommonCheck.chkDefineItem(.WellUse, objDefObject.WellUse) Then
                    Validater.ErrorItem_ABBR = Fixed.ABBR.WellUse
                    Return False
                End If

                ' SendConfiguration
                With .SendConfiguration

                    ' In this nested With, .SendGroup resolves against
                    ' objCheckObject.SendConfiguration, while the definition path still starts
                    ' from objDefObject.
                    If Not Check.CommonCheck.chkDefineItem(.SendGroup, objDefObject.SendConfiguration.SendGroup) Then
                        Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_SendGroup
                        Return False
                    End If

                    ' NotificationMode and its EmailMode.ToInfo are checked for every entry,
                    ' whatever the SendMode. This differs from AddressInfo.EmailMode below, which
                    ' is checked only for Email entries.
                    With .NotificationMode
                        If Not Check.CommonCheck.chkDefineItem(.Notification, objDefObject.SendConfiguration.NotificationMode.Notification) Then
                            Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_NotificationMode_Notification
                            Return False
                        End If

                        With .EmailMode
                            ' This ToInfo belongs to the notification settings. Its failure is
                            ' reported with the NotificationMode constant, not the AddressInfo one
                            ' used for the Email destination.
                            If Not Check.CommonCheck.chkDefineItem(.ToInfo, objDefObject.SendConfiguration.NotificationMode.EmailMode.ToInfo) Then
                                Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_NotificationMode_EmailMode_ToInfo
                                Return False
                            End If
                        End With
                    End With

                    With .EmailInfo
                        ' The EmailInfo subject and contents numbers are also checked regardless
                        ' of SendMode, subject first.
                        If Not Check.CommonCheck.chkDefineItem(.SubjectNo, objDefObject.SendConfiguration.EmailInfo.SubjectNo) Then
                            Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_EmailInfo_SubjectNo
                            Return False
                        End If

                        If Not Check.CommonCheck.chkDefineItem(.ContentsNo, objDefObject.SendConfiguration.EmailInfo.ContentsNo) Then
                            Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_EmailInfo_ContentsNo
                            Return False
                        End If
                    End With

                    With .AddressInfo                               ' Address情報

                        ' SendMode is checked against its definition before it is used to choose a
                        ' branch. A SendMode the definition rejects therefore stops here, and no
                        ' destination fields are read.
                        If Not Check.CommonCheck.chkDefineItem(.SendMode, objDefObject.SendConfiguration.AddressInfo.SendMode) Then
                            Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_SendMode
                            Return False
                        End If

                        ' Only the sub-object that matches SendMode is checked, and the other
                        ' destination sub-objects are ignored whatever they hold. For example, an
                        ' Smb entry checks Host, User, Password and Folder and never reads
                        ' FtpServerMode. "None", "UniversalSend" and any value that matches no
                        ' Case add no checks here.
                        Select Case .SendMode
                            Case "None"

                            Case "Email"

                                ' This EmailMode is the one under AddressInfo, and it is separate
                                ' from the NotificationMode.EmailMode checked earlier.
                                With .EmailMode
                                    If Not Check.CommonCheck.chkDefineItem(.ToInfo, objDefObject.SendConfiguration.AddressInfo.EmailMode.ToInfo) Then
                                        Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_EmailMode_ToInfo
                                        Return False
                                    End If
                                End With

                            Case "Ftp"

                                ' The FTP fields are checked in a fixed order. Anonymous is
                                ' checked before the password because its value changes the rule
                                ' the password check uses.
                                With .FtpServerMode

                                    If Not Check.CommonCheck.chkDefineItem(.Address, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Address) Then
                                        Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_FtpServerMode_Address
                                        Return False
                                    End If

                                    If Not Check.CommonCheck.chkDefineItem(.Folder, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Folder) Then
                                        Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_FtpServerMode_Folder
                                        Return False
                                    End If
                                    ' PortNo is checked as its own definition item, after Address
                                    ' and Folder have passed.
                                    If Not Check.CommonCheck.chkDefineItem(.PortNo, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.PortNo) Then
                                        Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_FtpServerMode_PortNo
                                        Return False
                                    End If
                                    If Not Check.CommonCheck.chkDefineItem(.Anonymous, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Anonymous) Then
                                        Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_FtpServerMode_Anonymous
                                        Return False
                                    End If

                                    ' User is checked with its own definition as given. Only the
                                    ' password below has its definition adjusted by the Anonymous
                                    ' value.
                                    If Not Check.CommonCheck.chkDefineItem(.User, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.User) Then
                                        Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_FtpServerMode_User
                                        Return False
                                    End If

                                    ' The definition's own Necessary value is saved here so the
                                    ' temporary change below can be put back afterwards.
                                    Dim flag As Boolean
                                    flag = objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Password.Necessary

                                    ' The Anonymous test ignores case: "true", "True" and "TRUE"
                                    ' turn the flag off, while "false", "yes" or an empty string
                                    ' turn it on. Testing <> "" first lets AndAlso skip ToUpper
                                    ' when the value is empty. In VB a Nothing string also
                                    ' compares equal to "", so Nothing takes the Else branch as
                                    ' well.
                                    If (.Anonymous <> "" AndAlso .Anonymous.ToUpper() = "true".ToUpper()) Then
                                        objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Password.Necessary = False
                                    Else
                                        objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Password.Necessary = True
                                    End If

                                    ' chkDefineItem sees the changed Necessary flag, so one
                                    ' Password definition serves both anonymous and named FTP
                                    ' entries.
                                    If Not Check.CommonCheck.chkDefineItem(.Password, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Password) Then
                                        Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_FtpServerMode_Password
                                        Return False
                                    End If

                                    ' Puts back the saved flag, so the definition object keeps its
                                    ' original setting for the next entry checked against it.
                                    objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Password.Necessary = flag


                                    ' Proxy and Passive are the last FTP items, checked after the
                                    ' password step.
                                    If Not Check.CommonCheck.chkDefineItem(.Proxy, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Proxy) Then
                                        Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_FtpServerMode_Proxy
                                        Return False
                                    End If
                                    If Not Check.CommonCheck.chkDefineItem(.Passive, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Passive) Then
                                        Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_FtpServerMode_Passive
                                        Return False
                                    End If

                                End With

                            Case "Smb"

                                ' The SMB password is checked with the definition's Necessary flag
                                ' as given. No anonymous test changes it here.
                                With .SmbMode

                                    If Not Check.CommonCheck.chkDefineItem(.Host, objDefObject.SendConfiguration.AddressInfo.SmbMode.Host) Then
                                        Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_SmbMode_Host
                                        Return False
                                    End If

                                    If Not Check.CommonCheck.chkDefineItem(.User, objDefObject.SendConfiguration.AddressInfo.SmbMode.User) Then
                                        Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_SmbMode_User
                                        Return False
                                    End If
                                    ' Password comes after User and before Folder, so a bad User
                                    ' is reported before any password problem.
                                    If Not Check.CommonCheck.chkDefineItem(.Password, objDefObject.SendConfiguration.AddressInfo.SmbMode.Password) Then
                                        Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_SmbMode_Password
                                        Return False
                                    End If

                                    If Not Check.CommonCheck.chkDefineItem(.Folder, objDefObject.SendConfiguration.AddressInfo.SmbMode.Folder) Then
                                        Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_SmbMode_Folder
                                        Return False
                                    End If

                                End With

                            Case "Box"
                                ' A Box entry is checked by its Name first and then its BoxID.
                                With .BoxMode
                                    If Not Check.CommonCheck.chkDefineItem(.Name, objDefObject.SendConfiguration.AddressInfo.BoxMode.Name) Then
                                        Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_BoxMode_Name
                                        Return False
                                    End If

                                    If Not Check.CommonCheck.chkDefineItem(.BoxID, objDefObject.SendConfiguration.AddressInfo.BoxMode.BoxID) Then
                                        Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_BoxMode_BoxID
                                        Return False
                                    End If

                                End With

                            Case "Fax"
                                ' Only the phone number is checked in this branch. A Fax entry's
                                ' transmission settings are checked later under FaxConfiguration.
                                With .FaxMode
                                    If Not Check.CommonCheck.chkDefineItem(.PhoneNumber, objDefObject.SendConfiguration.AddressInfo.FaxMode.PhoneNumber) Then
                                        Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_FaxMode_PhoneNumber
                                        Return False
                                    End If
                                End With

                            Case "Ifax"
                                ' An Ifax entry checks its destination ToInfo here. Its capability
                                ' settings are checked later under FaxConfiguration.IfaxMode.
                                With .IfaxMode
                                    If Not Check.CommonCheck.chkDefineItem(.ToInfo, objDefObject.SendConfiguration.AddressInfo.IfaxMode.ToInfo) Then
                                        Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_IfaxMode_ToInfo
                                        Return False
                                    End If
                                End With

                            ' Abbr and GroupAbbr entries check a number held directly on
                            ' AddressInfo rather than on a mode sub-object.
                            Case "Abbr"
                                If Not Check.CommonCheck.chkDefineItem(.AbbrNo, objDefObject.SendConfiguration.AddressInfo.AbbrNo) Then
                                    Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_AbbrNo
                                    Return False
                                End If

                            Case "GroupAbbr"
                                If Not Check.CommonCheck.chkDefineItem(.GroupAbbrNo, objDefObject.SendConfiguration.AddressInfo.GroupAbbrNo) Then
                                    Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_GroupAbbrNo
                                    Return False
                                End If

                            Case "SipFax"
                                ' SipFax, IPAddressFax and WebDav reach their sub-objects through
                                ' full member paths instead of a nested With. The leading dot
                                ' still resolves against AddressInfo.
                                If Not Check.CommonCheck.chkDefineItem(.SipFaxMode.PhoneNumber, objDefObject.SendConfiguration.AddressInfo.SipFaxMode.PhoneNumber) Then
                                    Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_SipFaxMode_PhoneNumber
                                    Return False
                                End If

                            Case "IPAddressFax"
                                ' Host is checked first and is reported with the
                                ' IpAddressFaxMode_Address constant. PortNo follows.
                                If Not Check.CommonCheck.chkDefineItem(.IPAddressFaxMode.Host, objDefObject.SendConfiguration.AddressInfo.IPAddressFaxMode.Host) Then
                                    Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_IpAddressFaxMode_Address
                                    Return False
                                End If
                                If Not Check.CommonCheck.chkDefineItem(.IPAddressFaxMode.PortNo, objDefObject.SendConfiguration.AddressInfo.IPAddressFaxMode.PortNo) Then
                                    Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_IpAddressFaxMode_PortNo
                                    Return False
                                End If

                            Case "WebDav"
                                ' The WebDav fields are checked in the order User, Password,
                                ' Folder, Address, PortNo, Proxy, Ssl. The password uses the
                                ' definition's Necessary flag as given.
                                If Not Check.CommonCheck.chkDefineItem(.WebDavMode.User, objDefObject.SendConfiguration.AddressInfo.WebDavMode.User) Then
                                    Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_WebDavMode_User
                                    Return False
                                End If

                                If Not Check.CommonCheck.chkDefineItem(.WebDavMode.Password, objDefObject.SendConfiguration.AddressInfo.WebDavMode.Password) Then
                                    Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_WebDavMode_Password
                                    Return False
                                End If

                                If Not Check.CommonCheck.chkDefineItem(.WebDavMode.Folder, objDefObject.SendConfiguration.AddressInfo.WebDavMode.Folder) Then
                                    Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_WebDavMode_Folder
                                    Return False
                                End If

                                ' Address and PortNo are checked separately, so each reports its
                                ' own error constant.
                                If Not Check.CommonCheck.chkDefineItem(.WebDavMode.Address, objDefObject.SendConfiguration.AddressInfo.WebDavMode.Address) Then
                                    Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_WebDavMode_Address
                                    Return False
                                End If

                                If Not Check.CommonCheck.chkDefineItem(.WebDavMode.PortNo, objDefObject.SendConfiguration.AddressInfo.WebDavMode.PortNo) Then
                                    Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_WebDavMode_PortNo
                                    Return False
                                End If

                                If Not Check.CommonCheck.chkDefineItem(.WebDavMode.Proxy, objDefObject.SendConfiguration.AddressInfo.WebDavMode.Proxy) Then
                                    Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_WebDavMode_Proxy
                                    Return False
                                End If

                                ' Ssl is the last WebDav item. Once it passes, the entry goes on
                                ' to the FaxConfiguration step.
                                If Not Check.CommonCheck.chkDefineItem(.WebDavMode.Ssl, objDefObject.SendConfiguration.AddressInfo.WebDavMode.Ssl) Then
                                    Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_WebDavMode_Ssl
                                    Return False
                                End If

                            ' UniversalSend adds no destination checks, so such an entry passes
                            ' this block once SendMode itself has passed.
                            Case "UniversalSend"

                        End Select

                    End With
                End With

                'FaxConfiguration
                With .FaxConfiguration

                    ' Inside With .FaxConfiguration a leading dot no longer reaches
                    ' SendConfiguration, so SendMode is read through objCheckObject in full. For
                    ' any SendMode other than Fax or Ifax, this whole block adds no checks and the
                    ' method goes on to return True.
                    If objCheckObject.SendConfiguration.AddressInfo.SendMode = "Fax" Then


                        ' FaxConfiguration-FaxCommonMode
                        With .FaxCommonMode

                            ' FaxCapability is checked first, then CommLine, Overseas, Ecm,
                            ' V34Modem, InOutSide, NumberOfOriginal and Check, in this order.
                            If Not Check.CommonCheck.chkDefineItem(.FaxCapability, objDefObject.FaxConfiguration.FaxCommonMode.FaxCapability) Then
                                Validater.ErrorItem_ABBR = Fixed.ABBR.FaxConfiguration_FaxCommonMode_FaxCapability
                                Return False
                            End If


                            With .CommLine

                                ' AutoInfo is checked before Line, so an entry failing both
                                ' reports the AutoInfo constant.
                                If Not Check.CommonCheck.chkDefineItem(.AutoInfo, objDefObject.FaxConfiguration.FaxCommonMode.CommLine.AutoInfo) Then
                                    Validater.ErrorItem_ABBR = Fixed.ABBR.FaxConfiguration_FaxCommonMode_CommLine_AutoInfo
                                    Return False
                                End If

                                If Not Check.CommonCheck.chkDefineItem(.Line, objDefObject.FaxConfiguration.FaxCommonMode.CommLine.Line) Then
                                    Validater.ErrorItem_ABBR = Fixed.ABBR.FaxConfiguration_FaxCommonMode_CommLine_Line
                                    Return False
                                End If

                            End With

                            If Not Check.CommonCheck.chkDefineItem(.Overseas, objDefObject.FaxConfiguration.FaxCommonMode.Overseas) Then
                                Validater.ErrorItem_ABBR = Fixed.ABBR.FaxConfiguration_FaxCommonMode_Overseas
                                Return False
                            End If

                            ' Ecm and V34Modem are checked as separate definition items, each with
                            ' its own error constant.
                            If Not Check.CommonCheck.chkDefineItem(.Ecm, objDefObject.FaxConfiguration.FaxCommonMode.Ecm) Then
                                Validater.ErrorItem_ABBR = Fixed.ABBR.FaxConfiguration_FaxCommonMode_Ecm
                                Return False
                            End If

                            If Not Check.CommonCheck.chkDefineItem(.V34Modem, objDefObject.FaxConfiguration.FaxCommonMode.V34Modem) Then
                                Validater.ErrorItem_ABBR = Fixed.ABBR.FaxConfiguration_FaxCommonMode_V34Modem
                                Return False
                            End If

                            With .InOutSide
                                ' Enable is checked before Side within InOutSide, so an Enable
                                ' failure hides any Side problem.
                                If Not Check.CommonCheck.chkDefineItem(.Enable, objDefObject.FaxConfiguration.FaxCommonMode.InOutSide.Enable) Then
                                    Validater.ErrorItem_ABBR = Fixed.ABBR.FaxConfiguration_FaxCommonMode_InOutSide_Enable
                                    Return False
                                End If

                                If Not Check.CommonCheck.chkDefineItem(.Side, objDefObject.FaxConfiguration.FaxCommonMode.InOutSide.Side) Then
                                    Validater.ErrorItem_ABBR = Fixed.ABBR.FaxConfiguration_FaxCommonMode_InOutSide_Side
                                    Return False
                                End If
                            End With

                            ' NumberOfOriginal and Check are the last common fax items. A Fax
                            ' entry that passes them returns True.
                            If Not Check.CommonCheck.chkDefineItem(.NumberOfOriginal, objDefObject.FaxConfiguration.FaxCommonMode.NumberOfOriginal) Then
                                Validater.ErrorItem_ABBR = Fixed.ABBR.FaxConfiguration_FaxCommonMode_NumberOfOriginal
                                Return False
                            End If

                            If Not Check.CommonCheck.chkDefineItem(.Check, objDefObject.FaxConfiguration.FaxCommonMode.Check) Then
                                Validater.ErrorItem_ABBR = Fixed.ABBR.FaxConfiguration_FaxCommonMode_Check
                                Return False
                            End If
                        End With

                    End If


                    ' The two SendMode tests are separate If blocks, but one SendMode value can
                    ' match only one of them. An entry therefore gets either the FaxCommonMode
                    ' checks or the IfaxMode checks, never both.
                    If objCheckObject.SendConfiguration.AddressInfo.SendMode = "Ifax" Then


                        ' FaxConfiguration-IfaxMode
                        With .IfaxMode
                            With .Capability

                                ' The Ifax capability flag is checked first, then the five
                                ' resolution items, three original widths and four compression
                                ' items.
                                If Not Check.CommonCheck.chkDefineItem(.IfaxCapability, objDefObject.FaxConfiguration.IfaxMode.Capability.IfaxCapability) Then
                                    Validater.ErrorItem_ABBR = Fixed.ABBR.FaxConfiguration_IfaxMode_Capability_IfaxCapability
                                    Return False
                                End If
                                With .ResolutionCapability
                                    ' The resolutions are checked from lowest to highest, so the
                                    ' first failing one in that order is the one reported.
                                    If Not Check.CommonCheck.chkDefineItem(.Resol200_100, objDefObject.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol200_100) Then
                                        Validater.ErrorItem_ABBR = Fixed.ABBR.FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol200_100
                                        Return False
                                    End If
                                    If Not Check.CommonCheck.chkDefineItem(.Resol200_200, objDefObject.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol200_200) Then
                                        Validater.ErrorItem_ABBR = Fixed.ABBR.FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol200_200
                                        Return False
                                    End If
                                    If Not Check.CommonCheck.chkDefineItem(.Resol300_300, objDefObject.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol300_300) Then
                                        Validater.ErrorItem_ABBR = Fixed.ABBR.FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol300_300
                                        Return False
                                    End If
                                    If Not Check.CommonCheck.chkDefineItem(.Resol400_400, objDefObject.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol400_400) Then
                                        Validater.ErrorItem_ABBR = Fixed.ABBR.FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol400_400
                                        Return False
                                    End If
                                    If Not Check.CommonCheck.chkDefineItem(.Resol600_600, objDefObject.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol600_600) Then
                                        Validater.ErrorItem_ABBR = Fixed.ABBR.FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol600_600
                                        Return False
                                    End If
                                End With
                                With .PaperCapability
                                    If Not Check.CommonCheck.chkDefineItem(.FaxOriginalWidth1, objDefObject.FaxConfiguration.IfaxMode.Capability.PaperCapability.FaxOriginalWidth1) Then
                                        Validater.ErrorItem_ABBR = Fixed.ABBR.FaxConfiguration_IfaxMode_Capability_PaperCapability_FaxOriginalWidthA4
                                        Return False
                                    End If
                                    If Not Check.CommonCheck.chkDefineItem(.FaxOriginalWidth2, objDefObject.FaxConfiguration.IfaxMode.Capability.PaperCapability.FaxOriginalWidth2) Then
                                        Validater.ErrorItem_ABBR = Fixed.ABBR.FaxConfiguration_IfaxMode_Capability_PaperCapability_FaxOriginalWidthA4
                                        Return False
                                    End If
                                    If Not Check.CommonCheck.chkDefineItem(.FaxOriginalWidth3, objDefObject.FaxConfiguration.IfaxMode.Capability.PaperCapability.FaxOriginalWidth3) Then
                                        Validater.ErrorItem_ABBR = Fixed.ABBR.FaxConfiguration_IfaxMode_Capability_PaperCapability_FaxOriginalWidthA4
                                        Return False
                                    End If
                                End With
                                With .Compression
                                    ' The four compression items are checked in the order Mh, Mr,
                                    ' Mmr, Jbig, each with its own error constant.
                                    If Not Check.CommonCheck.chkDefineItem(.Mh, objDefObject.FaxConfiguration.IfaxMode.Capability.Compression.Mh) Then
                                        Validater.ErrorItem_ABBR = Fixed.ABBR.FaxConfiguration_IfaxMode_Capability_Compression_Mh
                                        Return False
                                    End If
                                    If Not Check.CommonCheck.chkDefineItem(.Mr, objDefObject.FaxConfiguration.IfaxMode.Capability.Compression.Mr) Then
                                        Validater.ErrorItem_ABBR = Fixed.ABBR.FaxConfiguration_IfaxMode_Capability_Compression_Mr
                                        Return False
                                    End If
                                    If Not Check.CommonCheck.chkDefineItem(.Mmr, objDefObject.FaxConfiguration.IfaxMode.Capability.Compression.Mmr) Then
                                        Validater.ErrorItem_ABBR = Fixed.ABBR.FaxConfiguration_IfaxMode_Capability_Compression_Mmr
                                        Return False
                                    End If
                                    If Not Check.CommonCheck.chkDefineItem(.Jbig, objDefObject.FaxConfiguration.IfaxMode.Capability.Compression.Jbig) Then
                                        Validater.ErrorItem_ABBR = Fixed.ABBR.FaxConfiguration_IfaxMode_Capability_Compression_Jbig
                                        Return False
                                    End If
                                End With
                            End With
                        End With

                    End If

                End With
            End With
            ' Reached only when no check returned False. ErrorItem_ABBR is not touched on this
            ' path, so any value left from an earlier failing call remains.
            Return True
        End Function
    End Class

End Namespace
