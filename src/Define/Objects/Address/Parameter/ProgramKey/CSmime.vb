' Holds two definition items, encryption and signature, as one group with a copy and a
' field-by-field comparison. Copy gives a new object the same two CDefineItem values without
' calling Copy on them. Equals compares them in that order and stops at the first one that
' differs.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    Public Class CSmime
#Region "Member Area"
        ''' <summary>
        ''' Both fields start as new instances, so the getters return an object until a setter is
        ''' given Nothing.
        ''' </summary>
        Private myEncryption As New CDefineItem
        Private mySignature As New CDefineItem
#End Region

#Region "property"

        ''' <summary>
        ''' 暗号化
        ''' </summary>
        Public Property Encryption() As CDefineItem
            Get
                Return Me.myEncryption
            End Get
            Set(ByVal value As CDefineItem)
                Me.myEncryption = value
            End Set
        End Property

        ''' <summary>
        ''' 署名
        ''' </summary>
        Public Property Signature() As CDefineItem
            Get
                Return Me.mySignature
            End Get
            Set(ByVal value As CDefineItem)
                Me.mySignature = value
            End Set
        End Property

#End Region

#Region "function area"

        ''' <summary>
        ''' クラスのコピーを行う
        ''' </summary>
        Public Function Copy() As CSmime
            ' Fields are assigned directly, not through a Copy call, so the new object refers to
            ' the same items as this one.
            Dim ret As New CSmime()
            With ret
                .Encryption = Me.Encryption
                .Signature = Me.Signature
            End With
            Return ret
        End Function

        ''' <summary>
        ''' クラスの同一比較を行う
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CSmime) As Boolean
            ' Passing Nothing raises NullReferenceException when .Encryption is read. A False from
            ' the encryption check skips the signature check.
            With objInfo
                If Not Me.Encryption.Equals(.Encryption) Then
                    Return False
                End If
                If Not Me.Signature.Equals(.Signature) Then
                    Return False
                End If
            End With
            Return True
        End Function
#End Region

    End Class
End Namespace
