' Holds the staple settings as three definition items: enable, staple type and staple direction.
' Copy hands all three items to a new object without copying them. Equals compares Enable, Type
' and Direction in that order, returning False on the first mismatch and True only when all three
' match.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    Public Class CStaple
#Region "Member Area"
        ''' <summary>
        ''' Each field starts as a new CDefineItem, so the properties return an object on a fresh
        ''' instance.
        ''' </summary>
        Private myEnable As New CDefineItem
        Private myType As New CDefineItem
        Private myDirection As New CDefineItem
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
        ''' ステイプルタイプ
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
        ''' ステイプル方向
        ''' </summary>
        Public Property Direction() As CDefineItem
            Get
                Return Me.myDirection
            End Get
            Set(ByVal value As CDefineItem)
                Me.myDirection = value
            End Set
        End Property

#End Region

#Region "function area"

        ''' <summary>
        ''' クラスのコピーを行う
        ''' </summary>
        Public Function Copy() As CStaple
            ' No member is passed through Copy, so the result shares its items with this instance.
            Dim ret As New CStaple()
            With ret
                .Enable = Me.Enable
                .Type = Me.Type
                .Direction = Me.Direction
            End With
            Return ret
        End Function

        ''' <summary>
        ''' クラスの同一比較を行う
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CStaple) As Boolean
            ' A Nothing argument raises NullReferenceException when .Enable is read. For example,
            ' staples that differ only in Direction pass two checks and fail at the third.
            With objInfo
                If Not Me.Enable.Equals(.Enable) Then
                    Return False
                End If
                If Not Me.Type.Equals(.Type) Then
                    Return False
                End If
                If Not Me.Direction.Equals(.Direction) Then
                    Return False
                End If
            End With
            Return True
        End Function
#End Region

    End Class
End Namespace
