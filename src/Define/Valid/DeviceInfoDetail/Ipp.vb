Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check

Namespace Define.Valid.DeviceInfoDetail
    ''' <summary>
    ''' IPP有効チェッククラス
    ''' </summary>
    Public Class Ipp
        Inherits CommonCheck

        ''' <summary>
        ''' 指定されたIPPオブジェクトに設定された値が定義に適合するかをチェックします。
        ''' </summary>
        ''' <param name="objCheckObject">IPPオブジェクト「Device.AdminSetting.Network.CIpp」</param>
        ''' <param name="objDefObject">IPP定義</param>
        ''' <returns>適合すればTrue。そうでなければFalse</returns>
        Public Shared Function Valids(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Network.CIpp, ByVal objDefObject As Objects.DeviceInfoDetail.CIpp) As Boolean

            '初期化
            Validater.ErrorLists.Clear()

            ' Every field is checked even after a failure, so all mismatches are recorded; the
            ' result is decided only at the end from Validater.ErrorLists.
            With objCheckObject
                '有効
                If chkDefineItem(.IsEnable.ToString, objDefObject.Enable) = False Then
                    setErrorItem(Constant.Fixed.IPP.Enable)
                End If
                'プリンター名
                If chkDefineItem(.PrinterName, objDefObject.PrinterName) = False Then
                    setErrorItem(Constant.Fixed.IPP.PrinterName)
                End If
                '設置場所
                If chkDefineItem(.Location, objDefObject.Location) = False Then
                    setErrorItem(Constant.Fixed.IPP.Location)
                End If
                '情報
                If chkDefineItem(.Info, objDefObject.Info) = False Then
                    setErrorItem(Constant.Fixed.IPP.Info)
                End If
                'ジョブ受付
                If chkDefineItem(.IsAcceptingJob.ToString, objDefObject.AcceptingJob) = False Then
                    setErrorItem(Constant.Fixed.IPP.AcceptingJob)
                End If

                'IPP認証
                With .IppAuthentication
                    ' IsEnable is tested as a Boolean below, so its text here is "True" or
                    ' "False", and the definition item is matched against that text.
                    If chkDefineItem(.IsEnable.ToString, objDefObject.IppAuthentication.Enable) = False Then
                        setErrorItem(Constant.Fixed.IPP.IppAuthentication_Enable)
                    End If
                    ' The authentication fields are checked only when authentication is enabled;
                    ' when it is off, their values are not checked at all.
                    If .IsEnable Then
                        If chkDefineItem(.AuthenticationType, objDefObject.IppAuthentication.AuthenticationType) = False Then
                            setErrorItem(Constant.Fixed.IPP.IppAuthentication_AuthenticationType)
                        End If
                        If chkDefineItem(.UserName, objDefObject.IppAuthentication.UserName) = False Then
                            setErrorItem(Constant.Fixed.IPP.IppAuthentication_UserName)
                        End If
                        If chkDefineItem(.Password, objDefObject.IppAuthentication.Password) = False Then
                            setErrorItem(Constant.Fixed.IPP.IppAuthentication_Password)
                        End If
                        If chkDefineItem(.Realm, objDefObject.IppAuthentication.Realm) = False Then
                            setErrorItem(Constant.Fixed.IPP.IppAuthentication_Realm)
                        End If
                    End If
                End With

                '操作一覧
                If .OperationList Is Nothing Then
                    ' A missing list counts as size "0", so it passes only if the ArraySize
                    ' definition accepts zero.
                    If chkDefineItem("0", objDefObject.OperationList.ArraySize) = False Then
                        setErrorItem(Constant.Fixed.IPP.OperationList_ArraySize)
                    End If
                ElseIf chkDefineItem(.OperationList.Count.ToString, objDefObject.OperationList.ArraySize) = False Then
                    ' When the count fails, only the ArraySize error is recorded and no element is
                    ' checked.
                    setErrorItem(Constant.Fixed.IPP.OperationList_ArraySize)
                Else
                    ' Every element is checked against the same single Operation definition.
                    ' ErrorArrayPoint is set to i before each error, so a bad Type on the second
                    ' element is recorded with index 1.
                    For i As Integer = 0 To .OperationList.Count - 1
                        Dim objCheck As DataObjectV511s.Device.AdminSetting.Network.Parameter.COperation = .OperationList(i)
                        If chkDefineItem(objCheck.Index, objDefObject.OperationList.Operation.Index) = False Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Constant.Fixed.IPP.OperationList_Operation_Index)
                        End If
                        If chkDefineItem(objCheck.Type, objDefObject.OperationList.Operation.Type) = False Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Constant.Fixed.IPP.OperationList_Operation_Type)
                        End If
                        If chkDefineItem(objCheck.IsEnable.ToString, objDefObject.OperationList.Operation.Enable) = False Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Constant.Fixed.IPP.OperationList_Operation_Enable)
                        End If
                    Next
                End If
            End With

            'エラーリストの有無でTrueかFalseを返す
            If Validater.ErrorLists.Count > 0 Then
                ' Because ErrorLists was cleared at the start, the result reflects only this call;
                ' the list stays filled so the caller can read which fields failed.
                Return False
            Else
                Return True
            End If
        End Function

    End Class
End Namespace
