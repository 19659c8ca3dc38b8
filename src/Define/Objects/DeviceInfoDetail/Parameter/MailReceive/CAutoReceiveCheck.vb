' Holds the automatic mail-receive check settings as two parameter items, an enable item and a
' polling-interval item. Copy and Equals cover both items.
Option Explicit On
Option Strict On
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailReceive
    ''' <summary>
    ''' MFP設定情報 Device Information - parameter - Mail Receive - Auto Receive Checkを格納するCAutoReceiveCheckクラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CAutoReceiveCheck
        ''' <summary>
        ''' 機能設定	Enable/Disable
        ''' </summary>
        ''' <remarks></remarks>
        Private myEnable As New Defines.Parameter.CDefineItem()

        Public Property Enable() As Defines.Parameter.CDefineItem
            Get
                Return myEnable
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myEnable = value
            End Set
        End Property

        ''' <summary>
        ''' Polling Interval	1～60 分
        ''' </summary>
        ''' <remarks></remarks>
        Private myPollingInterval As New Defines.Parameter.CDefineItem()

        ''' <summary>
        ''' The setter stores the interval item as given, and no range is applied in this class.
        ''' Copy and Equals treat it exactly like the enable item.
        ''' </summary>
        Public Property PollingInterval() As Defines.Parameter.CDefineItem
            Get
                Return myPollingInterval
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myPollingInterval = value
            End Set
        End Property


        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Copy() As CAutoReceiveCheck
            ' Both items are assigned to the new object without a Copy call, because this class
            ' has no nested objects.
            Dim objNewInfo As CAutoReceiveCheck = New CAutoReceiveCheck
            With objNewInfo
                .Enable = Enable
                .PollingInterval = PollingInterval
            End With
            Return objNewInfo
        End Function
        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CAutoReceiveCheck) As Boolean
            ' objInfo must not be Nothing. The enable item is compared first, and a mismatch there
            ' returns False before the interval item is examined.
            With objInfo
                If Not Enable.Equals(.Enable) Then
                    Return False
                End If
                If Not PollingInterval.Equals(.PollingInterval) Then
                    Return False
                End If
            End With
            Return True
        End Function
    End Class
End Namespace
