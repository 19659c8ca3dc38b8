' Holds front and back shift values plus an interval item and a centering item, all created in the
' constructor. Copy treats the two kinds of member differently. Front and Back are duplicated via
' their own Copy methods, while the CDefineItem members Interval and Centering are assigned to the
' clone as they are. Equals walks Front, Back, Interval and Centering in turn. It returns False on
' the first mismatch and True only when all four match.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter


Namespace Define.Objects.Address.Parameter.ProgramKey
    Public Class CImageShift

        ''' <summary>
        ''' 表面
        ''' </summary>
        Private myFront As CFrontShiftValue

        Public Property Front() As CFrontShiftValue
            Get
                Return myFront
            End Get
            Set(ByVal value As CFrontShiftValue)
                myFront = value
            End Set
        End Property

        ''' <summary>
        ''' 裏面
        ''' </summary>
        Private myBack As CBackShiftValue

        Public Property Back() As CBackShiftValue
            Get
                Return myBack
            End Get
            Set(ByVal value As CBackShiftValue)
                myBack = value
            End Set
        End Property

        ''' <summary>
        ''' 裏表のシフト間隔
        ''' </summary>
        Private myInterval As CDefineItem

        Public Property Interval() As CDefineItem
            Get
                Return myInterval
            End Get
            Set(ByVal value As CDefineItem)
                myInterval = value
            End Set
        End Property

        ''' <summary>
        ''' センタリング
        ''' </summary>
        Private myCentering As CDefineItem

        Public Property Centering() As CDefineItem
            Get
                Return myCentering
            End Get
            Set(ByVal value As CDefineItem)
                myCentering = value
            End Set
        End Property

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            Me.myFront = New CFrontShiftValue
            Me.myBack = New CBackShiftValue
            Me.myInterval = New CDefineItem
            Me.myCentering = New CDefineItem
        End Sub

        ''' <summary>
        ''' 複製処理
        ''' </summary>
        Public Function Copy() As CImageShift
            Dim cloneObj As New CImageShift
            With cloneObj
                ' The clone receives whatever CFrontShiftValue.Copy and CBackShiftValue.Copy
                ' return, not the Front and Back members themselves.
                .Front = Me.Front.Copy()
                .Back = Me.Back.Copy()
                ' Interval and Centering are handed to the clone directly, with no Copy call on
                ' them.
                .Interval = Me.Interval
                .Centering = Me.Centering
            End With
            Return cloneObj
        End Function

        ''' <summary>
        ''' 比較処理
        ''' </summary>
        Public Function [Equals](ByVal objInfo As CImageShift) As Boolean
            ' A Nothing objInfo makes the first .Front access throw NullReferenceException. If a
            ' member of this instance was set to Nothing through its property, calling Equals on
            ' that member throws as well.
            With objInfo
                If Me.Front.Equals(.Front) = False Then Return False
                If Me.Back.Equals(.Back) = False Then Return False
                If Me.Interval.Equals(.Interval) = False Then Return False
                If Me.Centering.Equals(.Centering) = False Then Return False
            End With
            Return True
        End Function

    End Class

End Namespace
