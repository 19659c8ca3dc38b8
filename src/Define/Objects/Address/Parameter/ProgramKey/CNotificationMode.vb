' Pairs a notification item with a CEmailMode member, both created in the constructor. Copy passes
' the notification item to the clone as it is and duplicates the e-mail settings through
' CEmailMode.Copy. Equals compares Notification and then EmailMode, returning False on the first
' mismatch and True only when both match.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter


Namespace Define.Objects.Address.Parameter.ProgramKey
    Public Class CNotificationMode

        ''' <summary>
        ''' 通知モード
        ''' </summary>
        Private myNotification As CDefineItem

        Public Property Notification() As CDefineItem
            Get
                Return myNotification
            End Get
            Set(ByVal value As CDefineItem)
                myNotification = value
            End Set
        End Property

        ''' <summary>
        ''' Eメール
        ''' </summary>
        Private myEmailMode As CEmailMode

        Public Property EmailMode() As CEmailMode
            Get
                Return myEmailMode
            End Get
            Set(ByVal value As CEmailMode)
                myEmailMode = value
            End Set
        End Property

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            Me.myNotification = New CDefineItem
            Me.myEmailMode = New CEmailMode
        End Sub

        ''' <summary>
        ''' 複製処理
        ''' </summary>
        Public Function Copy() As CNotificationMode
            Dim cloneObj As New CNotificationMode
            With cloneObj
                .Notification = Me.Notification
                ' EmailMode is the composite member, so the clone receives whatever
                ' CEmailMode.Copy returns.
                .EmailMode = Me.EmailMode.Copy()
            End With
            Return cloneObj
        End Function

        ''' <summary>
        ''' 比較処理
        ''' </summary>
        Public Function [Equals](ByVal objInfo As CNotificationMode) As Boolean
            With objInfo
                ' A Nothing objInfo throws NullReferenceException at .Notification before
                ' EmailMode is examined.
                If Me.Notification.Equals(.Notification) = False Then Return False
                If Me.EmailMode.Equals(.EmailMode) = False Then Return False
            End With
            Return True
        End Function

    End Class

End Namespace
