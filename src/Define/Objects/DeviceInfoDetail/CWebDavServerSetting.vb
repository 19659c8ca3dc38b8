' Holds the WebDav server settings together with a write flag that decides whether the counter
' password counts toward equality. The flag lives in a private field behind
' IsCounterPasswordWrite. XmlSerializer skips that property because of XmlIgnore, so a
' deserialized instance is back to False. Copy carries the flag across, and Equals compares the
' flag before deciding whether to look at CounterPassword.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports System.Xml.Serialization


Namespace Define.Objects.DeviceInfoDetail

    ''' <summary>
    ''' クラス:WebDav Server Settingのパラメータを管理する
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CWebDavServerSetting
        Public Property Enable As CDefineItem
        Public Property Ssl As CDefineItem
        Public Property CounterPassword As CDefineItem

        ''' <summary>
        ''' Backing store for IsCounterPasswordWrite. It starts as False on every new instance,
        ''' including instances made by Copy before the flag is assigned and instances created by
        ''' deserialization.
        ''' </summary>
        Private myCounterPasswordWrite As Boolean = False
        Public Property CurrentCounterPassword As CDefineItem
        Public Property InitialPasswordCheck As CDefineItem

        Public Sub New()
            MyBase.New()
            Me.Enable = New CDefineItem
            Me.Ssl = New CDefineItem
            Me.CounterPassword = New CDefineItem
            Me.CurrentCounterPassword = New CDefineItem
            Me.InitialPasswordCheck = New CDefineItem
        End Sub

        ''' <summary>
        ''' Unlike Equals, Copy also carries CurrentCounterPassword and InitialPasswordCheck, and it
        ''' transfers the write flag through the property.
        ''' </summary>
        Public Function Copy() As CWebDavServerSetting
            Dim result As New CWebDavServerSetting

            With result
                .Enable = Me.Enable
                .Ssl = Me.Ssl
                .CounterPassword = Me.CounterPassword
                .IsCounterPasswordWrite = Me.IsCounterPasswordWrite
                .CurrentCounterPassword = Me.CurrentCounterPassword
                .InitialPasswordCheck = Me.InitialPasswordCheck
            End With

            Return result
        End Function

        ''' <summary>
        ''' 値の比較
        ''' </summary>
        ''' <param name="objInfo">
        ''' 比較する値
        ''' </param>
        ''' <returns>
        ''' 判定結果
        ''' </returns>
        ''' <remarks></remarks>
        Public Overloads Function Equals(ByVal objInfo As CWebDavServerSetting) As Boolean
            ' Compares Enable, Ssl and the write flag, and compares CounterPassword only when the
            ' flag is set. CurrentCounterPassword and InitialPasswordCheck take no part in the
            ' comparison. For example, two objects whose flags are both False and whose
            ' CounterPassword values differ return True. Set the flag to True on both, and the
            ' same pair returns False.
            With objInfo
                If Me.Enable.Equals(.Enable) = False Then
                    Return False
                End If
                If Me.Ssl.Equals(.Ssl) = False Then
                    Return False
                End If
                If Me.IsCounterPasswordWrite <> .IsCounterPasswordWrite Then
                    Return False
                End If
                If Me.IsCounterPasswordWrite = True Then
                    If Me.CounterPassword.Equals(.CounterPassword) = False Then
                        Return False
                    End If
                End If
            End With
            Return True
        End Function

        ''' <summary>
        ''' Because this property is excluded from XML, it never round-trips through serialization.
        ''' Callers must set it again after loading if the counter password should take part in
        ''' Equals.
        ''' </summary>
        <XmlIgnore()> _
        Public Property IsCounterPasswordWrite As Boolean
            Get
                Return myCounterPasswordWrite
            End Get
            Set(value As Boolean)
                myCounterPasswordWrite = value
            End Set
        End Property
    End Class
End Namespace
