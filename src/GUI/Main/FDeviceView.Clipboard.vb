' Packs track and user collections from this device view into a CDragData payload and hands it to
' m_CtrPh10Plugin's clipboard. It also reads abbreviation and track payloads back. The payload
' holds the native collection plus a conversion into each older data-object version, so a reader
' of any of those versions can use it. Both copy methods finish through AddToClipboard, which
' stamps the current m_DeviceManagementInfo; IsClipBoardDataMyDevice can later compare that
' stamp's MacAddress with this device. The paste methods check the payload's DataType and prefer
' the native version key. Otherwise they walk older version keys in a fixed order, convert the
' first one found, and fall back to V2Data last; any exception leaves an empty collection as the
' result.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Transfer
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address
Namespace GUI.Main

    Partial Public Class FDeviceView
        Inherits Form
        Implements DRADEVIO.bt.psda.pluginAction.PluginImpl.pluginAction

#Region "Member valiable"
        '-- Device Plugin

#End Region


#Region "IDeviceView"

        ''' <summary>
        ''' Jalnevoデバイス専用形式のドラッグ＆ドロップデータを作成する
        ''' </summary>
        ''' <param name="objTrackCopyCollection">ドラッグ＆ドロップに使用するデータ</param>
        ''' <remarks>
        ''' </remarks>
        Public Sub ClipBoardCopyTrack(ByVal objTrackCopyCollection As CTrackInfoCollection)
            ' Builds a Track payload: DeviceType Jalnevo, DataType Track, a Copy of the native
            ' collection as PluginNativeData, then one converted collection per older version.
            ' Each converter is fed its own Copy of the input rather than the input itself.
            Dim objDragData As New CDragData
            ' With names the object whose properties and AddData are set in this block; the
            ' finished object is passed to AddToClipboard below.
            With objDragData
                ''デバイス種別設定
                .DeviceType = CDragData.ETransferDeviceType.Jalnevo

                '' 操作種別設定
                .DataType = CDragData.ETransferDataType.Track

                '' PluginData設定
                .PluginNativeData = objTrackCopyCollection.Copy()

                '' データコレクション設定
                .V2Data = DataConvertV511s.UnityToUnity.V511stoV20.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy)
                ' Keyed entries are looked up on paste by each version's VersionKey through
                ' ContainsData and GetData, so every version a reader may ask for needs its own
                ' AddData here.
                .AddData(DataConvertV511s.UnityToUnity.V511stoV41.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy))
                ' Order of these AddData calls does not decide which one a reader picks; the paste
                ' methods choose by their own fixed key order.
                .AddData(DataConvertV511s.UnityToUnity.V511stoV401.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy))
                .AddData(DataConvertV511s.UnityToUnity.V511stoV345.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy))
                .AddData(DataConvertV511s.UnityToUnity.V511stoV34.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy))
                .AddData(DataConvertV511s.UnityToUnity.V511stoV322.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy))
                .AddData(DataConvertV511s.UnityToUnity.V511stoV40.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy))
                .AddData(DataConvertV511s.UnityToUnity.V511stoV32.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy))
                .AddData(DataConvertV511s.UnityToUnity.V511stoV31.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy))
                .AddData(DataConvertV511s.UnityToUnity.V511stoV30.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy))
                ' V23 conversion; a V2.3 reader finds this key before falling back to V2Data.
                .AddData(DataConvertV511s.UnityToUnity.V511stoV23.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy))
                ' The V2.0 conversion is stored twice: once in V2Data above, which the paste
                ' fallback reads, and once as a keyed entry here.
                .AddData(DataConvertV511s.UnityToUnity.V511stoV20.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy))
                ' The native collection is added as passed, without Copy, unlike the conversions
                ' above; a reader of the same version finds it first through its native
                ' VersionKey.
                .AddData(objTrackCopyCollection)
            End With

            ' ドラッグ＆ドロップ操作のアクションを出力する
            AddToClipboard(objDragData)
        End Sub

        ''' <summary>
        ''' Jalnevoデバイス専用形式のドラッグ＆ドロップデータを作成する
        ''' </summary>
        ''' <param name="objUserCopyCollection">ドラッグ＆ドロップに使用するデータ</param>
        ''' <remarks>
        ''' </remarks>
        Public Sub ClipBoardCopyUser(ByVal objUserCopyCollection As CUserInfoCollection)
            ' Same layout as ClipBoardCopyTrack but with DataType User and user converters.
            ' DeviceManagementInfo is set here and then set again from m_DeviceManagementInfo in
            ' AddToClipboard before handing the payload over.
            Dim objDragData As New CDragData
            ' All settings below apply to objDragData until End With.
            With objDragData
                ''デバイス種別設定
                .DeviceType = CDragData.ETransferDeviceType.Jalnevo

                '' デバイス情報設定
                .DeviceManagementInfo = m_DeviceManagementInfo.Copy()

                '' 操作種別設定
                .DataType = CDragData.ETransferDataType.User

                '' PluginData設定
                .PluginNativeData = objUserCopyCollection.Copy()

                '' データコレクション設定
                .AddData(DataConvertV511s.UnityToUnity.V511stoV41.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy))
                ' One converted user collection per older version; a reader of that version finds
                ' it through its own VersionKey.
                .AddData(DataConvertV511s.UnityToUnity.V511stoV401.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy))
                .AddData(DataConvertV511s.UnityToUnity.V511stoV345.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy))
                .AddData(DataConvertV511s.UnityToUnity.V511stoV34.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy))
                .AddData(DataConvertV511s.UnityToUnity.V511stoV322.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy))
                .AddData(DataConvertV511s.UnityToUnity.V511stoV40.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy))
                .AddData(DataConvertV511s.UnityToUnity.V511stoV32.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy))
                .AddData(DataConvertV511s.UnityToUnity.V511stoV31.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy))
                .AddData(DataConvertV511s.UnityToUnity.V511stoV30.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy))
                ' V2Data is set in the middle of the AddData calls here, but it is a separate
                ' slot, so its position relative to the keyed entries changes nothing for readers.
                .V2Data = DataConvertV511s.UnityToUnity.V511stoV20.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy)
                .AddData(DataConvertV511s.UnityToUnity.V511stoV23.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy))
                ' Keyed V2.0 entry, in addition to the V2Data slot above.
                .AddData(DataConvertV511s.UnityToUnity.V511stoV20.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy))
                ' Native user collection, added as passed without Copy.
                .AddData(objUserCopyCollection)
            End With

            ' ドラッグ＆ドロップ操作のアクションを出力する
            AddToClipboard(objDragData)
        End Sub

        ''' <summary>
        ''' クリップボードにアクションを追加する
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub AddToClipboard(ByVal objDragData As CDragData)
            ' Both copy methods end here. The payload's DeviceManagementInfo is overwritten with a
            ' Copy of this view's m_DeviceManagementInfo, so every payload records the device it
            ' came from; m_DeviceManagementInfo must therefore be set before any copy.
            With objDragData
                ''デバイス情報設定
                .DeviceManagementInfo = m_DeviceManagementInfo.Copy()
            End With

            ' クリップボードにデータを追加
            With m_CtrPh10Plugin
                ' Delivery to the clipboard is left to the plugin held in m_CtrPh10Plugin.
                .AddToClipboard(objDragData)
            End With
        End Sub

#End Region

#Region "dropdown-copy用関数"

        ''' <summary>
        ''' クリップボードにコピーされているデータがこのMFPからのものか判定する
        ''' </summary>
        ''' <param name="objDeviceManagementInfo"></param>
        ''' <returns>true-このMFPからコピーされたもの  false-他のMFPからコピーされたもの</returns>
        ''' <remarks>管理情報が異なる場合、デバイス間でコピペ限定の情報をコピペしないよう、コピペの可否を判別するのに使う</remarks>
        Public Function IsClipBoardDataMyDevice(ByVal objDeviceManagementInfo As CDeviceManagementInfo) _
                                   As Boolean
            ' Only MacAddress decides the answer; other fields of the management info are ignored.
            ' The argument is read without a Nothing check, so passing Nothing raises
            ' NullReferenceException.
            If m_DeviceManagementInfo.MacAddress = objDeviceManagementInfo.MacAddress Then
                ' Same MAC address: the data came from this device, so device-limited information
                ' may be pasted.
                Return True
            Else
                ' Different MAC address: the data came from another device.
                Return False
            End If
        End Function

        '2012.04.10
        ''' <summary>
        ''' クリップボードから、短縮宛先を取り出す
        ''' </summary>
        ''' <returns>クリップボードに保存してあった短縮宛先のオブジェクト</returns>
        Public Function ClipBoardPasteAbbr() As CAbbrCollection

            ' Starts as an empty collection and stays so when there is no payload, the DataType is
            ' not Abbreviations, or anything throws. Callers therefore get an empty collection,
            ' not Nothing.
            Dim objAbbrCollection As CAbbrCollection = New CAbbrCollection

            ' Exit Try below jumps past End Try to the Return, so each branch ends as soon as one
            ' collection is assigned.
            Try
                ' GetFromClipboard may yield Nothing; the AndAlso on the next check stops before
                ' DataType is read in that case.
                Dim objDragData As CDragData = GetFromClipboard()

                ' コピーされたデータターゲットセットであること
                If objDragData IsNot Nothing AndAlso objDragData.DataType = CDragData.ETransferDataType.Abbreviations Then

                    ' VersionKey is read from the empty native collection just created. When the
                    ' payload carries that key, the stored collection is cast and copied without
                    ' conversion.
                    If objDragData.ContainsData(objAbbrCollection.VersionKey) = True Then


                        ' The result is the Copy of the stored collection rather than the
                        ' payload's own object.
                        objAbbrCollection = CType(objDragData.GetData(objAbbrCollection.VersionKey), CAbbrCollection).Copy

                    Else
                        ' The older-version variables exist only to read VersionKey from a new
                        ' instance; each is created right before its check.
                        Dim objV23 As DRADEVIO.bt.psa.v2.DataObjectV23.Device.Address.CAbbrCollection
                        Dim objV30 As DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CAbbrCollection
                        Dim objV31 As DRADEVIO.bt.psa.v3.DataObjectV31.Device.Address.CAbbrCollection
                        Dim objV32 As DRADEVIO.bt.psa.v3.DataObjectV32.Device.Address.CAbbrCollection
                        Dim objV322 As DataObjectV322.Device.Address.CAbbrCollection
                        Dim objV34 As DataObjectV34.Device.Address.CAbbrCollection
                        Dim objV345 As DataObjectV345.Device.Address.CAbbrCollection
                        Dim objV40 As DataObjectV40.Device.Address.CAbbrCollection
                        Dim objV401 As DataObjectV401.Device.Address.CAbbrCollection
                        ' Only V41 is created at declaration, because it is checked first.
                        Dim objV41 As New DataObjectV41.Device.Address.CAbbrCollection

                        ' Lookup order here is V41, V345, V401, V34, V322, V40, V32, V31, V30,
                        ' V23, then V2Data, and the first key found wins. Example: a payload with
                        ' both V401 and V345 entries is converted from V345.
                        If objDragData.ContainsData(objV41.VersionKey) = True Then
                            objAbbrCollection = DataConvertV511s.UnityToUnity.V41toV511s.Address.CAbbr.CreateCollection(CType(objDragData.GetData(objV41.VersionKey), DataObjectV41.Device.Address.CAbbrCollection)).Copy
                            ' Leaves the Try at once, so no later version is checked and this
                            ' result is returned.
                            Exit Try
                        End If

                        ' V345 is checked before V401 in this method, unlike ClipBoardPasteTrack.
                        objV345 = New DataObjectV345.Device.Address.CAbbrCollection
                        If objDragData.ContainsData(objV345.VersionKey) = True Then
                            objAbbrCollection = DataConvertV511s.UnityToUnity.V345toV511s.Address.CAbbr.CreateCollection(CType(objDragData.GetData(objV345.VersionKey), DataObjectV345.Device.Address.CAbbrCollection)).Copy
                            Exit Try
                        End If

                        objV401 = New DataObjectV401.Device.Address.CAbbrCollection
                        If objDragData.ContainsData(objV401.VersionKey) = True Then
                            objAbbrCollection = DataConvertV511s.UnityToUnity.V401toV511s.Address.CAbbr.CreateCollection(CType(objDragData.GetData(objV401.VersionKey), DataObjectV401.Device.Address.CAbbrCollection)).Copy
                            Exit Try
                        End If

                        objV34 = New DataObjectV34.Device.Address.CAbbrCollection
                        If objDragData.ContainsData(objV34.VersionKey) = True Then
                            objAbbrCollection = DataConvertV511s.UnityToUnity.V34toV511s.Address.CAbbr.CreateCollection(CType(objDragData.GetData(objV34.VersionKey), DataObjectV34.Device.Address.CAbbrCollection)).Copy
                            Exit Try
                        End If

                        ' V322 before V40, and V40 before V32, in this method's fixed order.
                        objV322 = New DataObjectV322.Device.Address.CAbbrCollection
                        If objDragData.ContainsData(objV322.VersionKey) = True Then
                            objAbbrCollection = DataConvertV511s.UnityToUnity.V322toV511s.Address.CAbbr.CreateCollection(CType(objDragData.GetData(objV322.VersionKey), DataObjectV322.Device.Address.CAbbrCollection)).Copy
                            Exit Try
                        End If

                        objV40 = New DataObjectV40.Device.Address.CAbbrCollection
                        If objDragData.ContainsData(objV40.VersionKey) = True Then
                            objAbbrCollection = DataConvertV511s.UnityToUnity.V40toV511s.Address.CAbbr.CreateCollection(CType(objDragData.GetData(objV40.VersionKey), DataObjectV40.Device.Address.CAbbrCollection)).Copy
                            Exit Try
                        End If

                        objV32 = New DRADEVIO.bt.psa.v3.DataObjectV32.Device.Address.CAbbrCollection
                        If objDragData.ContainsData(objV32.VersionKey) = True Then
                            objAbbrCollection = DataConvertV511s.UnityToUnity.V32toV511s.Address.CAbbr.CreateCollection(CType(objDragData.GetData(objV32.VersionKey), DRADEVIO.bt.psa.v3.DataObjectV32.Device.Address.CAbbrCollection)).Copy
                            Exit Try
                        End If

                        objV31 = New DRADEVIO.bt.psa.v3.DataObjectV31.Device.Address.CAbbrCollection
                        If objDragData.ContainsData(objV31.VersionKey) = True Then
                            objAbbrCollection = DataConvertV511s.UnityToUnity.V31toV511s.Address.CAbbr.CreateCollection(CType(objDragData.GetData(objV31.VersionKey), DRADEVIO.bt.psa.v3.DataObjectV31.Device.Address.CAbbrCollection)).Copy
                            Exit Try
                        End If

                        objV30 = New DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CAbbrCollection
                        If objDragData.ContainsData(objV30.VersionKey) = True Then
                            objAbbrCollection = DataConvertV511s.UnityToUnity.V30toV511s.Address.CAbbr.CreateCollection(CType(objDragData.GetData(objV30.VersionKey), DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CAbbrCollection)).Copy
                            Exit Try
                        End If

                        ' V23 is the last keyed version tried; after it only V2Data remains.
                        objV23 = New DRADEVIO.bt.psa.v2.DataObjectV23.Device.Address.CAbbrCollection
                        If objDragData.ContainsData(objV23.VersionKey) = True Then
                            objAbbrCollection = DataConvertV511s.UnityToUnity.V23toV511s.Address.CAbbr.CreateCollection(CType(objDragData.GetData(objV23.VersionKey), DRADEVIO.bt.psa.v2.DataObjectV23.Device.Address.CAbbrCollection)).Copy
                            Exit Try
                        End If

                        ' No keyed version matched, so the V2Data slot is cast to the V2.0
                        ' collection. If it holds another type, CType throws InvalidCastException,
                        ' the Catch swallows it, and the empty collection is returned.
                        objAbbrCollection = DataConvertV511s.UnityToUnity.V20toV511s.Address.CAbbr.CreateCollection(CType(objDragData.V2Data, DRADEVIO.bt.psa.v2.DataObject.Device.Address.CAbbrCollection)).Copy

                    End If

                End If

            Catch ex As Exception

                ' 処理なし

            Finally

            End Try

            ' クリップボードデータが取得出来なかった場合は
            ' 空のコレクションを返す
            Return objAbbrCollection
        End Function
        '2012.04.10

        Public Function ClipBoardPasteTrack() As CTrackInfoCollection

            ' Same shape as ClipBoardPasteAbbr, but for Track payloads. It starts with an empty
            ' collection, which is returned whenever nothing is found or anything throws.
            Dim objTrackCollection As CTrackInfoCollection = New CTrackInfoCollection()

            ' Every Exit Try inside leads to the Return below after the empty Finally.
            Try

                ' Nothing here means the clipboard holds no payload; the next check exits in that
                ' case.
                Dim objDragData As CDragData = GetFromClipboard()

                ' コピーされたデータがない場合は処理を抜ける
                If objDragData Is Nothing Then Exit Try

                ' コピーされたデータはトラックデータであること
                If objDragData.DataType <> CDragData.ETransferDataType.Track Then
                    ' A payload of another DataType, for example User, is ignored and the empty
                    ' collection is returned.
                    Exit Try
                End If

                ' A payload made by ClipBoardCopyTrack in this version carries the native key, so
                ' it is taken here without conversion.
                If objDragData.ContainsData(objTrackCollection.VersionKey) Then
                    ' The caller receives the Copy of the stored collection rather than the
                    ' payload's object.
                    objTrackCollection = CType(objDragData.GetData(objTrackCollection.VersionKey), CTrackInfoCollection).Copy

                Else

                    ' As in ClipBoardPasteAbbr, these instances are created only to obtain each
                    ' version's VersionKey.
                    Dim objV23 As DRADEVIO.bt.psa.v2.DataObjectV23.Device.UserAuth.CTrackInfoCollection
                    Dim objV30 As DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CTrackInfoCollection
                    Dim objV31 As DRADEVIO.bt.psa.v3.DataObjectV31.Device.UserAuth.CTrackInfoCollection
                    Dim objV32 As DRADEVIO.bt.psa.v3.DataObjectV32.Device.UserAuth.CTrackInfoCollection
                    Dim objV322 As DataObjectV322.Device.UserAuth.CTrackInfoCollection
                    Dim objV34 As DataObjectV34.Device.UserAuth.CTrackInfoCollection
                    Dim objV345 As DataObjectV345.Device.UserAuth.CTrackInfoCollection
                    Dim objV40 As DataObjectV40.Device.UserAuth.CTrackInfoCollection
                    Dim objV401 As DataObjectV401.Device.UserAuth.CTrackInfoCollection
                    Dim objV41 As New DataObjectV41.Device.UserAuth.CTrackInfoCollection

                    ' Lookup order here is V41, V401, V345, V34, V322, V40, V32, V31, V30, V23,
                    ' then V2Data. Example: a payload with both V401 and V345 entries is converted
                    ' from V401, the opposite of the abbreviation lookup.
                    If objDragData.ContainsData(objV41.VersionKey) Then
                        objTrackCollection = DataConvertV511s.UnityToUnity.V41toV511s.UserAuth.CTrack.CreateCollection(CType(objDragData.GetData(objV41.VersionKey), DataObjectV41.Device.UserAuth.CTrackInfoCollection)).Copy
                        ' First match wins; the remaining versions are not checked.
                        Exit Try
                    End If

                    ' V401 comes second in this method's order.
                    objV401 = New DataObjectV401.Device.UserAuth.CTrackInfoCollection
                    If objDragData.ContainsData(objV401.VersionKey) Then
                        objTrackCollection = DataConvertV511s.UnityToUnity.V401toV511s.UserAuth.CTrack.CreateCollection(CType(objDragData.GetData(objV401.VersionKey), DataObjectV401.Device.UserAuth.CTrackInfoCollection)).Copy
                        Exit Try
                    End If

                    objV345 = New DataObjectV345.Device.UserAuth.CTrackInfoCollection
                    If objDragData.ContainsData(objV345.VersionKey) Then
                        objTrackCollection = DataConvertV511s.UnityToUnity.V345toV511s.UserAuth.CTrack.CreateCollection(CType(objDragData.GetData(objV345.VersionKey), DataObjectV345.Device.UserAuth.CTrackInfoCollection)).Copy
                        Exit Try
                    End If

                    objV34 = New DataObjectV34.Device.UserAuth.CTrackInfoCollection
                    If objDragData.ContainsData(objV34.VersionKey) Then
                        objTrackCollection = DataConvertV511s.UnityToUnity.V34toV511s.UserAuth.CTrack.CreateCollection(CType(objDragData.GetData(objV34.VersionKey), DataObjectV34.Device.UserAuth.CTrackInfoCollection)).Copy
                        Exit Try
                    End If

                    objV322 = New DataObjectV322.Device.UserAuth.CTrackInfoCollection
                    If objDragData.ContainsData(objV322.VersionKey) Then
                        objTrackCollection = DataConvertV511s.UnityToUnity.V322toV511s.UserAuth.CTrack.CreateCollection(CType(objDragData.GetData(objV322.VersionKey), DataObjectV322.Device.UserAuth.CTrackInfoCollection)).Copy
                        Exit Try
                    End If

                    objV40 = New DataObjectV40.Device.UserAuth.CTrackInfoCollection
                    If objDragData.ContainsData(objV40.VersionKey) Then
                        objTrackCollection = DataConvertV511s.UnityToUnity.V40toV511s.UserAuth.CTrack.CreateCollection(CType(objDragData.GetData(objV40.VersionKey), DataObjectV40.Device.UserAuth.CTrackInfoCollection)).Copy
                        Exit Try
                    End If

                    ' Older versions follow in descending order: V32, V31, V30, V23.
                    objV32 = New DRADEVIO.bt.psa.v3.DataObjectV32.Device.UserAuth.CTrackInfoCollection
                    If objDragData.ContainsData(objV32.VersionKey) Then
                        objTrackCollection = DataConvertV511s.UnityToUnity.V32toV511s.UserAuth.CTrack.CreateCollection(CType(objDragData.GetData(objV32.VersionKey), DRADEVIO.bt.psa.v3.DataObjectV32.Device.UserAuth.CTrackInfoCollection)).Copy
                        Exit Try
                    End If

                    objV31 = New DRADEVIO.bt.psa.v3.DataObjectV31.Device.UserAuth.CTrackInfoCollection
                    If objDragData.ContainsData(objV31.VersionKey) Then
                        objTrackCollection = DataConvertV511s.UnityToUnity.V31toV511s.UserAuth.CTrack.CreateCollection(CType(objDragData.GetData(objV31.VersionKey), DRADEVIO.bt.psa.v3.DataObjectV31.Device.UserAuth.CTrackInfoCollection)).Copy
                        Exit Try
                    End If

                    objV30 = New DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CTrackInfoCollection
                    If objDragData.ContainsData(objV30.VersionKey) Then
                        objTrackCollection = DataConvertV511s.UnityToUnity.V30toV511s.UserAuth.CTrack.CreateCollection(CType(objDragData.GetData(objV30.VersionKey), DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CTrackInfoCollection)).Copy
                        Exit Try
                    End If

                    objV23 = New DRADEVIO.bt.psa.v2.DataObjectV23.Device.UserAuth.CTrackInfoCollection
                    If objDragData.ContainsData(objV23.VersionKey) Then
                        objTrackCollection = DataConvertV511s.UnityToUnity.V23toV511s.UserAuth.CTrack.CreateCollection(CType(objDragData.GetData(objV23.VersionKey), DRADEVIO.bt.psa.v2.DataObjectV23.Device.UserAuth.CTrackInfoCollection)).Copy
                        Exit Try
                    End If

                    ' Fallback when no keyed version matched. ClipBoardCopyTrack always fills
                    ' V2Data, but a payload from elsewhere might not; any cast or conversion
                    ' failure is caught and leaves the empty collection.
                    objTrackCollection = DataConvertV511s.UnityToUnity.V20toV511s.UserAuth.CTrack.CreateCollection(CType(objDragData.V2Data, DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth.CTrackInfoCollection)).Copy

                End If

            Catch ex As Exception

                ' 処理なし

            Finally

            End Try

            ' クリップボードデータが取得出来なかった場合は
            ' 空のコレクションを返す
            Return objTrackCollection

        End Function

#End Region

    End Class
End Namespace
