' Holds the tint block settings as four definition items: effect, priority, pattern and contrast.
' Copy gives a new instance the same four items without copying them. Equals compares them in that
' order and stops at the first mismatch. CTintBlockWatermark keeps one instance and duplicates it
' through this Copy.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    Public Class CTintBlock
#Region "Member Area"
        ''' <summary>
        ''' All four fields start as new items, so the getters return an object on a fresh instance.
        ''' </summary>
        Private myEffect As New CDefineItem
        Private myTintBlckPriority As New CDefineItem
        Private myPattern As New CDefineItem
        Private myContrast As New CDefineItem
#End Region

#Region "property"

        ''' <summary>
        ''' 効果
        ''' </summary>
        Public Property Effect() As CDefineItem
            Get
                Return Me.myEffect
            End Get
            Set(ByVal value As CDefineItem)
                Me.myEffect = value
            End Set
        End Property

        ''' <summary>
        ''' 優先
        ''' </summary>
        Public Property TintBlckPriority() As CDefineItem
            Get
                Return Me.myTintBlckPriority
            End Get
            Set(ByVal value As CDefineItem)
                Me.myTintBlckPriority = value
            End Set
        End Property

        ''' <summary>
        ''' パターン
        ''' </summary>
        Public Property Pattern() As CDefineItem
            Get
                Return Me.myPattern
            End Get
            Set(ByVal value As CDefineItem)
                Me.myPattern = value
            End Set
        End Property

        ''' <summary>
        ''' コントラスト
        ''' </summary>
        Public Property Contrast() As CDefineItem
            Get
                Return Me.myContrast
            End Get
            Set(ByVal value As CDefineItem)
                Me.myContrast = value
            End Set
        End Property

#End Region

#Region "function area"

        ''' <summary>
        ''' クラスのコピーを行う
        ''' </summary>
        Public Function Copy() As CTintBlock
            ' Each line sets one field on its own, so the order of these assignments does not
            ' affect the result.
            Dim ret As New CTintBlock()
            With ret
                .Effect = Me.Effect
                .TintBlckPriority = Me.TintBlckPriority
                .Pattern = Me.Pattern
                .Contrast = Me.Contrast
            End With
            Return ret
        End Function

        ''' <summary>
        ''' クラスの同一比較を行う
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CTintBlock) As Boolean
            ' For example, two tint blocks that differ only in Contrast pass the Effect, priority
            ' and Pattern checks and return False at the last one. A Nothing argument raises
            ' NullReferenceException.
            With objInfo
                If Not Me.Effect.Equals(.Effect) Then
                    Return False
                End If
                If Not Me.TintBlckPriority.Equals(.TintBlckPriority) Then
                    Return False
                End If
                If Not Me.Pattern.Equals(.Pattern) Then
                    Return False
                End If
                If Not Me.Contrast.Equals(.Contrast) Then
                    Return False
                End If
            End With
            Return True
        End Function
#End Region

    End Class
End Namespace
