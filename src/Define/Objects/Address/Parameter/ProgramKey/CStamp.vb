' Gathers a stamp's settings: enable flag, first-page-only option, type selection, type, download
' file ID, print position, a nested position adjustment, character size and color. Copy reuses the
' eight CDefineItem values but calls Copy on PositionAdjust, so that nested group is the only one
' duplicated. Equals walks the nine members in declaration order and returns False at the first
' mismatch. A change to the member list must therefore be made in the fields, properties, Copy and
' Equals together. CTextPrintInfo holds one instance and relies on both methods.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    Public Class CStamp
#Region "Member Area"
        Private myEnable As New CDefineItem
        Private myOnly1stPage As New CDefineItem
        Private myTypeSelect As New CDefineItem
        Private myType As New CDefineItem
        Private myDownloadFileID As New CDefineItem
        Private myPosition As New CDefineItem
        ''' <summary>
        ''' The only member of its own class type here. It is the one field that Copy duplicates
        ''' through a Copy call, and Equals compares it through an Equals call on CPositionAdjust.
        ''' </summary>
        Private myPositionAdjust As New CPositionAdjust
        Private myCharacterSize As New CDefineItem
        Private myColor As New CDefineItem
#End Region

#Region "property"

        ''' <summary>
        ''' 有効
        ''' </summary>
        Public Property Enable() As CDefineItem
            Get
                Return Me.myEnable
            End Get
            Set(ByVal value As CDefineItem)
                Me.myEnable = value
            End Set
        End Property

        ''' <summary>
        ''' 1枚目だけに印字する
        ''' </summary>
        Public Property Only1stPage() As CDefineItem
            Get
                Return Me.myOnly1stPage
            End Get
            Set(ByVal value As CDefineItem)
                Me.myOnly1stPage = value
            End Set
        End Property

        ''' <summary>
        ''' 使用するスタンプ種面ダイアログ
        ''' </summary>
        Public Property TypeSelect() As CDefineItem
            Get
                Return Me.myTypeSelect
            End Get
            Set(ByVal value As CDefineItem)
                Me.myTypeSelect = value
            End Set
        End Property

        ''' <summary>
        ''' タイプ
        ''' </summary>
        Public Property Type() As CDefineItem
            Get
                Return Me.myType
            End Get
            Set(ByVal value As CDefineItem)
                Me.myType = value
            End Set
        End Property

        ''' <summary>
        ''' ダウンロードファイルID
        ''' </summary>
        Public Property DownloadFileID() As CDefineItem
            Get
                Return Me.myDownloadFileID
            End Get
            Set(ByVal value As CDefineItem)
                Me.myDownloadFileID = value
            End Set
        End Property

        ''' <summary>
        ''' 印字位置
        ''' </summary>
        Public Property Position() As CDefineItem
            Get
                Return Me.myPosition
            End Get
            Set(ByVal value As CDefineItem)
                Me.myPosition = value
            End Set
        End Property

        ''' <summary>
        ''' 印字位置調整
        ''' </summary>
        Public Property PositionAdjust() As CPositionAdjust
            Get
                ' Returns the held object itself, so changes made through it reach this stamp and
                ' any caller holding the same reference.
                Return Me.myPositionAdjust
            End Get
            Set(ByVal value As CPositionAdjust)
                ' Stores the given object without copying. A later Copy of this stamp duplicates
                ' whatever object is stored here.
                Me.myPositionAdjust = value
            End Set
        End Property

        ''' <summary>
        ''' 文字サイズ
        ''' </summary>
        Public Property CharacterSize() As CDefineItem
            Get
                Return Me.myCharacterSize
            End Get
            Set(ByVal value As CDefineItem)
                Me.myCharacterSize = value
            End Set
        End Property

        ''' <summary>
        ''' 色
        ''' </summary>
        Public Property Color() As CDefineItem
            Get
                Return Me.myColor
            End Get
            Set(ByVal value As CDefineItem)
                Me.myColor = value
            End Set
        End Property

#End Region

#Region "function area"

        ''' <summary>
        ''' クラスのコピーを行う
        ''' </summary>
        Public Function Copy() As CStamp
            ' A new CStamp already has its own default items, but each assignment below replaces
            ' them. Eight assignments reuse this stamp's items and one builds a fresh position
            ' adjustment.
            Dim ret As New CStamp()
            With ret
                .Enable = Me.Enable
                .Only1stPage = Me.Only1stPage
                .TypeSelect = Me.TypeSelect
                .Type = Me.Type
                .DownloadFileID = Me.DownloadFileID
                .Position = Me.Position
                ' Calling Copy here keeps the copy's position adjustment separate from this one,
                ' so editing the copy's adjustment leaves the original unchanged.
                .PositionAdjust = Me.PositionAdjust.Copy()
                .CharacterSize = Me.CharacterSize
                .Color = Me.Color
            End With
            Return ret
        End Function

        ''' <summary>
        ''' クラスの同一比較を行う
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CStamp) As Boolean
            ' For example, two stamps that match everywhere except Color pass eight comparisons
            ' and fail only at the last check. A difference in Enable returns False without
            ' reading the rest. Nothing as the argument raises NullReferenceException at the first
            ' member access.
            With objInfo
                If Not Me.Enable.Equals(.Enable) Then
                    Return False
                End If
                If Not Me.Only1stPage.Equals(.Only1stPage) Then
                    Return False
                End If
                If Not Me.TypeSelect.Equals(.TypeSelect) Then
                    Return False
                End If
                If Not Me.Type.Equals(.Type) Then
                    Return False
                End If
                If Not Me.DownloadFileID.Equals(.DownloadFileID) Then
                    Return False
                End If
                If Not Me.Position.Equals(.Position) Then
                    Return False
                End If
                If Not Me.PositionAdjust.Equals(.PositionAdjust) Then
                    Return False
                End If
                If Not Me.CharacterSize.Equals(.CharacterSize) Then
                    Return False
                End If
                If Not Me.Color.Equals(.Color) Then
                    Return False
                End If
            End With
            Return True
        End Function
#End Region

    End Class
End Namespace
