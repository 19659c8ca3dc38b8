' Groups seven S/MIME-related settings, held as CDefineItem objects, with a nested
' CVerificationStrength, and provides cloning and value comparison for the group. The constructor
' gives every member its own new object, which Copy and Equals rely on because neither checks for
' Nothing. Copy carries the seven CDefineItem members over by reference and takes
' VerificationStrength through its own Copy method. Equals compares the eight members in
' declaration order and returns False at the first one whose Equals fails.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter


Namespace Define.Objects.DeviceInfoDetail

    Public Class CSMime

        '----------------------------------------------------------------------------
        '   メンバー変数
        '----------------------------------------------------------------------------
        Private myCondition As CDefineItem
        Private myEnable As CDefineItem
        Private mySignature As CDefineItem
        Private myEncryption As CDefineItem
        Private myUntrustedMail As CDefineItem
        Private myAutomaticObtain As CDefineItem
        Private myPrintInfomation As CDefineItem
        ''' <summary>
        ''' This is the only member that is not a CDefineItem, and the only one whose reference Copy
        ''' does not pass straight to the clone.
        ''' </summary>
        Private myVerificationStrength As CVerificationStrength

        '----------------------------------------------------------------------------
        '   プロパティー
        '----------------------------------------------------------------------------
        Public Property Condition As CDefineItem
            Get
                Return myCondition
            End Get

            Set(ByVal value As CDefineItem)
                myCondition = value
            End Set
        End Property


        Public Property Enable As CDefineItem
            Get
                Return myEnable
            End Get

            Set(ByVal value As CDefineItem)
                myEnable = value
            End Set
        End Property


        Public Property Signature As CDefineItem
            Get
                Return mySignature
            End Get

            Set(ByVal value As CDefineItem)
                mySignature = value
            End Set
        End Property


        Public Property Encryption As CDefineItem
            Get
                Return myEncryption
            End Get

            Set(ByVal value As CDefineItem)
                myEncryption = value
            End Set
        End Property


        Public Property UntrustedMail As CDefineItem
            Get
                Return myUntrustedMail
            End Get

            Set(ByVal value As CDefineItem)
                myUntrustedMail = value
            End Set
        End Property


        Public Property AutomaticObtain As CDefineItem
            Get
                Return myAutomaticObtain
            End Get

            Set(ByVal value As CDefineItem)
                myAutomaticObtain = value
            End Set
        End Property


        Public Property PrintInfomation As CDefineItem
            Get
                Return myPrintInfomation
            End Get

            Set(ByVal value As CDefineItem)
                myPrintInfomation = value
            End Set
        End Property


        Public Property VerificationStrength As CVerificationStrength
            Get
                Return myVerificationStrength
            End Get

            Set(ByVal value As CVerificationStrength)
                ' The setter accepts Nothing, but Copy and Equals both call methods on this value
                ' and would then throw a NullReferenceException.
                myVerificationStrength = value
            End Set
        End Property


        '----------------------------------------------------------------------------
        '   コンストラクタ
        '----------------------------------------------------------------------------
        Public Sub New()
            myCondition = New CDefineItem()
            myEnable = New CDefineItem()
            mySignature = New CDefineItem()
            myEncryption = New CDefineItem()
            myUntrustedMail = New CDefineItem()
            myAutomaticObtain = New CDefineItem()
            myPrintInfomation = New CDefineItem()
            myVerificationStrength = New CVerificationStrength()
        End Sub


        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　引数：
        '　戻値：CSMime
        '　備考：
        '------------------------------------------------------------------------------
        Public Function Copy() As CSMime

            ' The eight objects this constructor call creates are all replaced below.
            Dim itmRet As New CSMime
            Dim wk As CSMime = itmRet

            ' This is a reference assignment. After c = s.Copy(), c.Condition Is s.Condition, so
            ' editing the contents of that item through either object is visible in both.
            wk.Condition = Me.Condition
            wk.Enable = Me.Enable
            wk.Signature = Me.Signature
            wk.Encryption = Me.Encryption
            wk.UntrustedMail = Me.UntrustedMail
            wk.AutomaticObtain = Me.AutomaticObtain
            wk.PrintInfomation = Me.PrintInfomation
            ' Copy is called on the source's object, so the source's VerificationStrength must not
            ' be Nothing. The clone receives what CVerificationStrength.Copy returns, not the
            ' source's reference.
            wk.VerificationStrength = Me.VerificationStrength.Copy()

            ' Only clears the local alias; itmRet keeps the populated object.
            wk = Nothing
            Return itmRet

        End Function


        '------------------------------------------------------------------------------
        '　機能：値比較
        '　引数：objInfo As CSMime	：比較対象
        '　戻値：True：一致、False：不一致
        '　備考：
        '------------------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CSMime) As Boolean

            ' This overload takes a CSMime and does not override Object.Equals(Object). objInfo
            ' must not be Nothing, because its properties are read in every check.
            Dim itmPara As CSMime = objInfo

            If (Not Me.Condition.Equals(itmPara.Condition)) Then
                Return (False)
            End If

            If (Not Me.Enable.Equals(itmPara.Enable)) Then
                Return (False)
            End If

            ' Example of the early exit: if Condition and Enable match but Signature differs, the
            ' method returns False after three comparisons. It never reaches Encryption or any
            ' later member.
            If (Not Me.Signature.Equals(itmPara.Signature)) Then
                Return (False)
            End If

            If (Not Me.Encryption.Equals(itmPara.Encryption)) Then
                Return (False)
            End If

            If (Not Me.UntrustedMail.Equals(itmPara.UntrustedMail)) Then
                Return (False)
            End If

            If (Not Me.AutomaticObtain.Equals(itmPara.AutomaticObtain)) Then
                Return (False)
            End If

            If (Not Me.PrintInfomation.Equals(itmPara.PrintInfomation)) Then
                Return (False)
            End If

            ' The nested object supplies its own comparison, so CVerificationStrength.Equals
            ' decides how deep this check goes.
            If (Not Me.VerificationStrength.Equals(itmPara.VerificationStrength)) Then
                Return (False)
            End If

            itmPara = Nothing
            Return (True)

        End Function

    End Class

End Namespace
