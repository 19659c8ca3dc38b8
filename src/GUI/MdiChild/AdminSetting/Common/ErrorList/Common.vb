' Holds validation errors for the administrator setting screens and answers lookups about them.
' CErrorItem records one error as a setting type, an item index, a resource code and a detail
' message. CErrorItemCollection is a typed list of these items built on CollectionBase. Lookups
' scan the list in insertion order and stop at the first match, so when several errors share a
' type, the earliest one added decides what IsFoundError and GetEditFlag report. Copy on both
' classes builds new item objects, so edits to a copy don't reach the original, and Equals
' compares two lists item by item in order.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Common
Imports System.Windows.Forms
Namespace GUI.MdiChild.AdminSetting.Common.ErrorList

    ''' <summary>
    ''' エラー情報
    ''' </summary>
    Public Class CErrorItem

        ''' <summary>種別</summary>
        Private myAdminType As CConst.TypeAdminSetting

        ''' <summary>項目インデックス</summary>
        Private myItemIndex As Integer

        ''' <summary>フォーカス移動コントロール</summary>
        Private myResourceCode As String = ""

        ''' <summary>メッセージ表示コントロール</summary>
        Private myDetailMessage As String = ""

#Region "外部アクセス用プロパティ"

        ''' <summary>
        ''' 種別
        ''' </summary>
        Property AdminType() As CConst.TypeAdminSetting
            Get
                Return Me.myAdminType
            End Get
            Set(ByVal value As CConst.TypeAdminSetting)
                Me.myAdminType = value
            End Set
        End Property

        ''' <summary>
        ''' 項目インデックス
        ''' </summary>
        Public Property ItemIndex() As Integer
            Get
                Return Me.myItemIndex
            End Get
            Set(ByVal value As Integer)
                Me.myItemIndex = value
            End Set
        End Property

        ''' <summary>
        ''' フォーカス移動コントロール
        ''' </summary>
        Property ResourceCode() As String
            Get
                Return Me.myResourceCode
            End Get
            Set(ByVal value As String)
                Me.myResourceCode = value
            End Set
        End Property

        ''' <summary>
        ''' メッセージ表示コントロール
        ''' </summary>
        Property DetailMessage() As String
            Get
                Return Me.myDetailMessage
            End Get
            Set(ByVal value As String)
                Me.myDetailMessage = value
            End Set
        End Property

#End Region

        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns>コピーされたインスタンス</returns>
        Public Function Copy() As CErrorItem

            ' All four fields are copied. Two are value types and two are immutable strings, so
            ' the copy shares no mutable state with the source.
            Dim objPl As New CErrorItem
            With objPl

                .AdminType = Me.AdminType
                .ItemIndex = Me.ItemIndex
                .ResourceCode = Me.ResourceCode
                .DetailMessage = Me.DetailMessage
            End With

            Return objPl

        End Function

    End Class

    ''' <summary>
    ''' エラー一覧
    ''' </summary>
    Public Class CErrorItemCollection
        Inherits System.Collections.CollectionBase

        ''' <summary>
        ''' インデクサ
        ''' </summary>
        Default Public Property Item(ByVal index As Integer) As CErrorItem
            Get
                ' DirectCast throws InvalidCastException if the slot holds something other than a
                ' CErrorItem; an out-of-range index is reported by the base list.
                Return DirectCast(MyBase.List(index), CErrorItem)
            End Get
            Set(ByVal Value As CErrorItem)
                MyBase.List(index) = Value
            End Set
        End Property

        ''' <summary>
        ''' エリア追加
        ''' </summary>
        ''' <param name="value">エリア</param>
        Public Function Add(ByVal value As CErrorItem) As Integer
            ' Returns the zero-based position of the new item, which equals the count before the
            ' call.
            Return MyBase.List.Add(value)
        End Function

        ''' <summary>
        ''' インデックス取得
        ''' </summary>
        ''' <param name="value">インデックス</param>
        ''' <returns>エリアに対するインデックス</returns>
        Public Function IndexOf(ByVal value As CErrorItem) As Integer
            ' Matches by reference, because CErrorItem does not override Equals; a copy with equal
            ' fields returns -1.
            Return MyBase.List.IndexOf(value)
        End Function

        ''' <summary>
        ''' エリア挿入
        ''' </summary>
        ''' <param name="index">挿入位置</param>
        ''' <param name="value">エリア</param>
        Public Sub Insert(ByVal index As Integer, ByVal value As CErrorItem)
            MyBase.List.Insert(index, value)
        End Sub

        ''' <summary>
        ''' エリア削除
        ''' </summary>
        ''' <param name="value">削除エリア</param>
        Public Sub Remove(ByVal value As CErrorItem)
            ' Removes the entry that is the same object; as with IndexOf, a field-for-field copy
            ' does not count.
            MyBase.List.Remove(value)
        End Sub

        ''' <summary>
        ''' エリア存在チェック
        ''' </summary>
        ''' <param name="value">対象エリア</param>
        ''' <returns>存在の有無</returns>
        Public Function Contains(ByVal value As CErrorItem) As Boolean
            Return MyBase.List.Contains(value)
        End Function

        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns>コピーされたインスタンス</returns>
        Public Function Copy() As CErrorItemCollection

            ' Each item goes through CErrorItem.Copy, so the new collection holds fresh objects in
            ' the same order.
            Dim objNew As New CErrorItemCollection
            For i As Integer = 0 To MyBase.Count - 1
                objNew.Add(Me.Item(i).Copy)
            Next

            Return objNew

        End Function

        ''' <summary>
        ''' リスト情報比較処理
        ''' </summary>
        ''' <param name="objInfo">比較するリスト情報</param>
        ''' <returns>True：同一データ、False：異なるデータ</returns>
        Public Overloads Function Equals(ByVal objInfo As CErrorItemCollection) As Boolean
            'null判定
            If objInfo Is Nothing Then
                Return False
            End If

            'データ数が異なっていた場合
            If Not objInfo.Count = Me.Count Then
                Return False
            End If

            'エリア情報比較処理
            For i As Integer = 0 To MyBase.Count - 1
                ' The comparison is positional: lists that hold the same errors in a different
                ' order, such as [A, B] against [B, A], already return False at index 0.
                If Not IsSameItem(objInfo.Item(i), Me.Item(i)) Then
                    Return False
                End If
            Next

            Return True

        End Function

        ''' <summary>
        ''' エラー情報比較処理
        ''' </summary>
        Private Shared Function IsSameItem(ByVal objA As CErrorItem, ByVal objB As CErrorItem) As Boolean
            ' The same reference, including both being Nothing, counts as equal before any field
            ' is read.
            If objA Is objB Then
                Return True
            End If
            ' If exactly one side is Nothing, the items are unequal, and this guard keeps the
            ' field reads below from dereferencing Nothing.
            If objA Is Nothing OrElse objB Is Nothing Then
                Return False
            End If
            ' String.Equals is ordinal and case-sensitive, and it treats Nothing as different from
            ' an empty string.
            Return objA.AdminType = objB.AdminType AndAlso _
                objA.ItemIndex = objB.ItemIndex AndAlso _
                String.Equals(objA.ResourceCode, objB.ResourceCode) AndAlso _
                String.Equals(objA.DetailMessage, objB.DetailMessage)
        End Function

        ''' <summary>
        ''' エラーが発生しているか判定を行います。
        ''' </summary>
        ''' <param name="enmAdminType">判定する管理者設定タイプ</param>
        ''' <param name="intArrayPoint">判定する項目のインデックス(-1の時配列すべて判定)</param>
        ''' <return>エラーの状態(True:エラーが存在する、False:エラーが存在しない)</return>
        Public Function IsFoundError(ByVal enmAdminType As CConst.TypeAdminSetting, _
                                     ByRef strResource As String, _
                                     ByRef strDetailMessage As String, _
                                     ByVal intArrayPoint As Integer) As Boolean

            Dim blnReturn As Boolean = False

            ' strResource is cleared first, so a caller gets an empty resource code when nothing
            ' matches.
            strResource = ""
            With Me
                For intNum As Integer = 0 To .Count - 1
                    With .Item(intNum)
                        ' An intArrayPoint of -1 matches any index of that type; otherwise both
                        ' type and index must agree. For example, with errors (ctlAdminName, 0)
                        ' and (ctlAdminName, 2), asking for index 2 returns the second error,
                        ' while -1 returns the first.
                        If (.AdminType = enmAdminType) AndAlso _
                            (intArrayPoint = -1 Or (intArrayPoint = .ItemIndex)) Then

                            strResource = .ResourceCode
                            strDetailMessage = .DetailMessage
                            blnReturn = True
                            ' The loop stops at the first match, so later errors of the same kind
                            ' are not reported.
                            Exit For
                        End If
                    End With

                Next
            End With

            Return blnReturn

        End Function

        ''' <summary>
        ''' 編集可能可否を返却
        ''' </summary>
        ''' <returns>編集フラグ</returns>
        Public Function GetEditFlag(ByVal enmTreeNodeType As CCtrPh10PluginTypes.FunctionTreeNodeType) As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag

            ' The flag starts as eNormal and becomes eReadOnly only when a match is found, so an
            ' empty collection yields eNormal.
            Dim enmEditFlag As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.eNormal
            With Me
                For intNum As Integer = 0 To .Count - 1
                    With .Item(intNum)
                        ' CControl.GetTreeType maps each error's type and index to a tree node
                        ' type, and one error under the requested node is enough to make that node
                        ' read-only.
                        If CControl.GetTreeType(.AdminType, .ItemIndex) = enmTreeNodeType Then
                            enmEditFlag = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.eReadOnly
                            Exit For
                        End If
                    End With
                Next
            End With

            Return enmEditFlag

        End Function

    End Class

End Namespace
