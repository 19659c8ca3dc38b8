' Wraps one CDefineItem, Model, created in the constructor. Copy returns a new instance holding
' that item assigned directly, and Equals reduces to comparing the two Model items.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter


Namespace Define.Objects.Address.Parameter.ProgramKey
    Public Class CNetworkFaxMode

        ''' <summary>
        ''' MODEL
        ''' </summary>
        Private myModel As CDefineItem

        Public Property Model() As CDefineItem
            Get
                Return myModel
            End Get
            Set(ByVal value As CDefineItem)
                myModel = value
            End Set
        End Property

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            Me.myModel = New CDefineItem
        End Sub

        ''' <summary>
        ''' 複製処理
        ''' </summary>
        Public Function Copy() As CNetworkFaxMode
            Dim cloneObj As New CNetworkFaxMode
            With cloneObj
                .Model = Me.Model
            End With
            Return cloneObj
        End Function

        ''' <summary>
        ''' 比較処理
        ''' </summary>
        Public Function [Equals](ByVal objInfo As CNetworkFaxMode) As Boolean
            With objInfo
                ' The result is exactly CDefineItem.Equals on Model. A Nothing objInfo throws
                ' NullReferenceException at .Model.
                If Me.Model.Equals(.Model) = False Then Return False
            End With
            Return True
        End Function

    End Class

End Namespace
