' Checks a Bonjour network setting against its definition object and collects problems in the
' shared Validater.ErrorLists, which is cleared first, so errors from an earlier validation are
' lost. Enable is always checked. The name is checked only when IsEnable is true: first with
' chkDefineItem, then by removing punctuation symbols and trimming. The result is True only when
' the list is empty after these checks.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid

Namespace Define.Valid.DeviceInfoDetail
    ''' <summary>
    ''' Bonjour有効チェッククラス
    ''' </summary>
    Public Class Bonjour
        Inherits CommonCheck

        ''' <summary>
        ''' 指定されたファイルフォーマットオブジェクトに設定された値が定義に適合するかをチェックします。<br/>
        ''' </summary>
        ''' <param name="objCheckObject">ファイルフォーマットオブジェクト「Device.AdminSetting.Network.CBonjour」</param>
        ''' <returns>適合すればTrue。そうでなければFalse</returns>
        Public Shared Function Valids(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Network.CBonjour, ByVal objDefObject As Objects.DeviceInfoDetail.CBonjour) As Boolean

            '初期化
            Validater.ErrorLists.Clear()

            With objCheckObject
                '有効
                If chkDefineItem(.Enable, objDefObject.Enable) = False Then
                    setErrorItem(Constant.Fixed.BONJOUR.Enable)
                End If

                ' Gating uses IsEnable rather than the Enable value checked above; when IsEnable
                ' is false, no name check runs at all.
                If .IsEnable Then
                    'Bonjour名
                    If chkDefineItem(.BonjourName, objDefObject.BonjourName) = False Then
                        setErrorItem(Constant.Fixed.BONJOUR.BonjourName)
                    Else
                        ' bnjName holds the name with the listed symbols removed, and bnjName2 is
                        ' that result trimmed.
                        Dim bnjName, bnjName2 As String

                        ' Spaces and letters are not in the removal list, so "my printer!" becomes
                        ' "my printer" and passes, while "#_-" becomes "" and fails.
                        bnjName = .BonjourName.Replace("!", "").Replace("""", "").Replace("#", "").Replace("$", "").Replace("%", "")
                        bnjName = bnjName.Replace("&", "").Replace("'", "").Replace("(", "").Replace(")", "").Replace("*", "")
                        bnjName = bnjName.Replace("+", "").Replace(",", "").Replace("\", "").Replace("-", "").Replace(".", "")
                        bnjName = bnjName.Replace("/", "").Replace(":", "").Replace(";", "").Replace("<", "").Replace("=", "")
                        bnjName = bnjName.Replace(">", "").Replace("?", "").Replace("@", "").Replace("[", "").Replace("]", "")
                        bnjName = bnjName.Replace("^", "").Replace("_", "").Replace("`", "").Replace("{", "").Replace("|", "")
                        bnjName = bnjName.Replace("}", "").Replace("~", "")
                        ' Trim makes a name of only symbols and spaces, such as " - . ", count as
                        ' empty.
                        bnjName2 = bnjName.Trim

                        If bnjName2 = "" Then
                            ' This error is built directly with category BONJOUR, item BonjourName
                            ' and status FormatPattern, apart from the chkDefineItem mismatch
                            ' path.
                            Dim objError As ErrorListItem = New ErrorListItem
                            objError.ErrorCatecory = CATEGORY.BONJOUR
                            objError.ErrorItem_BONJOUR = Constant.Fixed.BONJOUR.BonjourName
                            objError.ErrorStatus = ERR_STATUS.FormatPattern
                            Validater.ErrorLists.Add(objError)
                        End If
                    End If
                End If
            End With

            'エラーリストの有無でTrueかFalseを返す
            If Validater.ErrorLists.Count > 0 Then
                ' A single entry from either the Enable or the name checks is enough to make this
                ' False.
                Return False
            Else
                Return True
            End If
        End Function
    End Class

End Namespace
