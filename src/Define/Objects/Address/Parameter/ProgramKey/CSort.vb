' Groups an enable item and a type item, with a copy that reuses both items and an equality check
' that compares them in that order. Both fields are created at construction, so a fresh instance
' has its own new items to compare against another.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    Public Class CSort
#Region "Member Area"
        ''' <summary>
        ''' Setters store the given item as is, and Equals reads Me.Enable directly, so an item
        ''' stored here is what gets compared.
        ''' </summary>
        Private myEnable As New CDefineItem
        Private myType As New CDefineItem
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

#End Region

#Region "function area"

        ''' <summary>
        ''' クラスのコピーを行う
        ''' </summary>
        Public Function Copy() As CSort
            ' Enable and Type are assigned without copying, unlike nested groups such as CStamp's
            ' PositionAdjust.
            Dim ret As New CSort()
            With ret
                .Enable = Me.Enable
                .Type = Me.Type
            End With
            Return ret
        End Function

        ''' <summary>
        ''' クラスの同一比較を行う
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CSort) As Boolean
            ' Returns True only when both items match. The argument must not be Nothing.
            With objInfo
                If Not Me.Enable.Equals(.Enable) Then
                    Return False
                End If
                If Not Me.Type.Equals(.Type) Then
                    Return False
                End If
            End With
            Return True
        End Function
#End Region

    End Class
End Namespace
