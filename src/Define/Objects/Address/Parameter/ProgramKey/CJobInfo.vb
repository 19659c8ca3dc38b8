' Collects job data, all created in the constructor: type, name, box ID, password and proof-print
' items, a box attribute, a box job ID list, tracking information and lock information. Copy mixes
' two strategies. The five CDefineItem members are assigned to the clone directly, while the four
' composite members are duplicated through their own Copy methods. Equals checks all nine members
' in declaration order and returns False on the first mismatch. CJobCommonConfiguration uses both
' methods when copying or comparing its JobInfo.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter


Namespace Define.Objects.Address.Parameter.ProgramKey
    Public Class CJobInfo

        ''' <summary>
        ''' ジョブ種別
        ''' </summary>
        Private myJobType As CDefineItem

        Public Property JobType() As CDefineItem
            Get
                Return myJobType
            End Get
            Set(ByVal value As CDefineItem)
                myJobType = value
            End Set
        End Property

        ''' <summary>
        ''' ジョブ名
        ''' </summary>
        Private myJobName As CDefineItem

        Public Property JobName() As CDefineItem
            Get
                Return myJobName
            End Get
            Set(ByVal value As CDefineItem)
                myJobName = value
            End Set
        End Property

        ''' <summary>
        ''' ボックスID
        ''' </summary>
        Private myBoxID As CDefineItem

        Public Property BoxID() As CDefineItem
            Get
                Return myBoxID
            End Get
            Set(ByVal value As CDefineItem)
                myBoxID = value
            End Set
        End Property

        ''' <summary>
        ''' ボックス属性
        ''' </summary>
        Private myBoxAttribute As CBoxAttribute

        Public Property BoxAttribute() As CBoxAttribute
            Get
                Return myBoxAttribute
            End Get
            Set(ByVal value As CBoxAttribute)
                myBoxAttribute = value
            End Set
        End Property

        ''' <summary>
        ''' パスワード
        ''' </summary>
        Private myPassword As CDefineItem

        Public Property Password() As CDefineItem
            Get
                Return myPassword
            End Get
            Set(ByVal value As CDefineItem)
                myPassword = value
            End Set
        End Property

        ''' <summary>
        ''' ボックスジョブリスト
        ''' </summary>
        Private myBoxJobIDList As CBoxJobIDList

        Public Property BoxJobIDList() As CBoxJobIDList
            Get
                Return myBoxJobIDList
            End Get
            Set(ByVal value As CBoxJobIDList)
                myBoxJobIDList = value
            End Set
        End Property

        ''' <summary>
        ''' ProofPrint
        ''' </summary>
        Private myProofPrint As CDefineItem

        Public Property ProofPrint() As CDefineItem
            Get
                Return myProofPrint
            End Get
            Set(ByVal value As CDefineItem)
                myProofPrint = value
            End Set
        End Property

        ''' <summary>
        ''' 追跡情報
        ''' </summary>
        Private myTrackInfo As CJobTrackInfo

        Public Property TrackInfo() As CJobTrackInfo
            Get
                Return myTrackInfo
            End Get
            Set(ByVal value As CJobTrackInfo)
                myTrackInfo = value
            End Set
        End Property

        ''' <summary>
        ''' ジョブのロック情報
        ''' </summary>
        Private myLockJobInfo As CLockJobInfo

        Public Property LockJobInfo() As CLockJobInfo
            Get
                Return myLockJobInfo
            End Get
            Set(ByVal value As CLockJobInfo)
                myLockJobInfo = value
            End Set
        End Property

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            ' Every one of the nine members is set here, so later Copy and Equals calls can
            ' dereference each of them without a null check.
            Me.myJobType = New CDefineItem
            Me.myJobName = New CDefineItem
            Me.myBoxID = New CDefineItem
            Me.myBoxAttribute = New CBoxAttribute
            Me.myPassword = New CDefineItem
            Me.myBoxJobIDList = New CBoxJobIDList
            Me.myProofPrint = New CDefineItem
            Me.myTrackInfo = New CJobTrackInfo
            Me.myLockJobInfo = New CLockJobInfo
        End Sub

        ''' <summary>
        ''' 複製処理
        ''' </summary>
        Public Function Copy() As CJobInfo
            Dim cloneObj As New CJobInfo
            With cloneObj
                ' JobType, JobName, BoxID, Password and ProofPrint are CDefineItem values passed
                ' to the clone with no Copy call.
                .JobType = Me.JobType
                .JobName = Me.JobName
                .BoxID = Me.BoxID
                ' BoxAttribute, BoxJobIDList, TrackInfo and LockJobInfo are composite members, so
                ' the clone receives the results of their own Copy methods. For TrackInfo and
                ' LockJobInfo that result is a new holder, so replacing their inner items on the
                ' clone leaves this instance unchanged.
                .BoxAttribute = Me.BoxAttribute.Copy()
                .Password = Me.Password
                .BoxJobIDList = Me.BoxJobIDList.Copy()
                .ProofPrint = Me.ProofPrint
                .TrackInfo = Me.TrackInfo.Copy()
                .LockJobInfo = Me.LockJobInfo.Copy()
            End With
            Return cloneObj
        End Function

        ''' <summary>
        ''' 比較処理
        ''' </summary>
        Public Function [Equals](ByVal objInfo As CJobInfo) As Boolean
            With objInfo
                ' The order of checks only decides how early a mismatch is found. A Nothing
                ' objInfo throws NullReferenceException at .JobType.
                If Me.JobType.Equals(.JobType) = False Then Return False
                If Me.JobName.Equals(.JobName) = False Then Return False
                If Me.BoxID.Equals(.BoxID) = False Then Return False
                If Me.BoxAttribute.Equals(.BoxAttribute) = False Then Return False
                ' Password is compared through CDefineItem.Equals like every other item, with no
                ' separate handling.
                If Me.Password.Equals(.Password) = False Then Return False
                If Me.BoxJobIDList.Equals(.BoxJobIDList) = False Then Return False
                If Me.ProofPrint.Equals(.ProofPrint) = False Then Return False
                ' TrackInfo compares its name and then its password, and LockJobInfo compares its
                ' ID and then its password.
                If Me.TrackInfo.Equals(.TrackInfo) = False Then Return False
                If Me.LockJobInfo.Equals(.LockJobInfo) = False Then Return False
            End With
            Return True
        End Function

    End Class

End Namespace
