' Holds a tracking name and a tracking password, both CDefineItem values created in the
' constructor. CJobInfo owns one of these as TrackInfo and calls its Copy and Equals. Copy returns
' a new holder whose two items are assigned without a Copy call of their own. Equals compares the
' name before the password and stops at the first difference.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter


Namespace Define.Objects.Address.Parameter.ProgramKey
    Public Class CJobTrackInfo

        ''' <summary>
        ''' 追跡名
        ''' </summary>
        Private myTrackName As CDefineItem

        Public Property TrackName() As CDefineItem
            Get
                Return myTrackName
            End Get
            Set(ByVal value As CDefineItem)
                myTrackName = value
            End Set
        End Property

        ''' <summary>
        ''' パスワード
        ''' </summary>
        Private myTrackPassword As CDefineItem

        Public Property TrackPassword() As CDefineItem
            Get
                Return myTrackPassword
            End Get
            Set(ByVal value As CDefineItem)
                myTrackPassword = value
            End Set
        End Property

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            Me.myTrackName = New CDefineItem
            Me.myTrackPassword = New CDefineItem
        End Sub

        ''' <summary>
        ''' 複製処理
        ''' </summary>
        Public Function Copy() As CJobTrackInfo
            ' Because the holder itself is new, setting TrackName or TrackPassword on the copy
            ' does not change this instance.
            Dim cloneObj As New CJobTrackInfo
            With cloneObj
                .TrackName = Me.TrackName
                .TrackPassword = Me.TrackPassword
            End With
            Return cloneObj
        End Function

        ''' <summary>
        ''' 比較処理
        ''' </summary>
        Public Function [Equals](ByVal objInfo As CJobTrackInfo) As Boolean
            With objInfo
                ' A Nothing objInfo throws NullReferenceException at .TrackName. Both items must
                ' match for True.
                If Me.TrackName.Equals(.TrackName) = False Then Return False
                If Me.TrackPassword.Equals(.TrackPassword) = False Then Return False
            End With
            Return True
        End Function

    End Class

End Namespace
