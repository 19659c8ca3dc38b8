' Bundles job information, colour information and image-adjustment settings, each a composite
' object created in the constructor. Copy fills a new instance with the result of each member's
' own Copy, so CJobInfo.Copy in turn duplicates its box attribute, box job list, tracking and lock
' members. Equals compares JobInfo, ColorInfo and ImageAdjust in order and returns False at the
' first that differs.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter


Namespace Define.Objects.Address.Parameter.ProgramKey
    Public Class CJobCommonConfiguration

        ''' <summary>
        ''' ジョブ情報
        ''' </summary>
        Private myJobInfo As CJobInfo

        Public Property JobInfo() As CJobInfo
            Get
                Return myJobInfo
            End Get
            Set(ByVal value As CJobInfo)
                myJobInfo = value
            End Set
        End Property

        ''' <summary>
        ''' カラー情報
        ''' </summary>
        Private myColorInfo As CColorInfo

        Public Property ColorInfo() As CColorInfo
            Get
                Return myColorInfo
            End Get
            Set(ByVal value As CColorInfo)
                myColorInfo = value
            End Set
        End Property

        ''' <summary>
        ''' 画像調整
        ''' </summary>
        Private myImageAdjust As CImageAdjust

        Public Property ImageAdjust() As CImageAdjust
            Get
                Return myImageAdjust
            End Get
            Set(ByVal value As CImageAdjust)
                myImageAdjust = value
            End Set
        End Property

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            Me.myJobInfo = New CJobInfo
            Me.myColorInfo = New CColorInfo
            Me.myImageAdjust = New CImageAdjust
        End Sub

        ''' <summary>
        ''' 複製処理
        ''' </summary>
        Public Function Copy() As CJobCommonConfiguration
            Dim cloneObj As New CJobCommonConfiguration
            With cloneObj
                .JobInfo = Me.JobInfo.Copy()
                ' ColorInfo.Copy has no parentheses, which VB treats the same as calling
                ' ColorInfo.Copy().
                .ColorInfo = Me.ColorInfo.Copy
                .ImageAdjust = Me.ImageAdjust.Copy()
            End With
            Return cloneObj
        End Function

        ''' <summary>
        ''' 比較処理
        ''' </summary>
        Public Function [Equals](ByVal objInfo As CJobCommonConfiguration) As Boolean
            With objInfo
                ' JobInfo is compared first and its Equals walks nine members. A mismatch in any
                ' of them ends the check before colour or image adjustment are looked at.
                If Me.JobInfo.Equals(.JobInfo) = False Then Return False
                If Me.ColorInfo.Equals(.ColorInfo) = False Then Return False
                If Me.ImageAdjust.Equals(.ImageAdjust) = False Then Return False
            End With
            Return True
        End Function

    End Class

End Namespace
