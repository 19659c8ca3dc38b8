' Holds system-level settings as five CDefineItem members plus five nested objects. The nested
' objects cover the controller list, supported functions, two contact groups and time. The
' constructor creates all ten members, so Copy and Equals can call into each one without a Nothing
' check. Copy shares the five item references with the source and takes each nested object through
' its own Copy method. Equals compares the ten members in a fixed order and stops at the first
' mismatch.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DeviceInfoDetail.Parameter.System


Namespace Define.Objects.DeviceInfoDetail

    Public Class CSystem

        '----------------------------------------------------------------------------
        '   メンバー変数
        '----------------------------------------------------------------------------
        Private myProductName As CDefineItem
        Private myProductID As CDefineItem
        Private myOem As CDefineItem
        Private mySerialNumber As CDefineItem
        Private myExternalIfMode As CDefineItem
        ''' <summary>
        ''' This and the four members below it are container objects. Copy calls their Copy methods
        ''' rather than reusing the source's references.
        ''' </summary>
        Private myControllerInfoList As CControllerInfoList
        Private mySupportFunction As CSupportFunction
        Private myGeneralContact As CGeneralContact
        Private myUserContact As CUserContact
        Private myTime As CTime


        '----------------------------------------------------------------------------
        '   プロパティー
        '----------------------------------------------------------------------------
        Public Property ProductName As CDefineItem
            Get
                Return myProductName
            End Get

            Set(ByVal value As CDefineItem)
                myProductName = value
            End Set
        End Property


        Public Property ProductID As CDefineItem
            Get
                Return myProductID
            End Get

            Set(ByVal value As CDefineItem)
                myProductID = value
            End Set
        End Property


        Public Property Oem As CDefineItem
            Get
                Return myOem
            End Get

            Set(ByVal value As CDefineItem)
                myOem = value
            End Set
        End Property


        Public Property SerialNumber As CDefineItem
            Get
                Return mySerialNumber
            End Get

            Set(ByVal value As CDefineItem)
                mySerialNumber = value
            End Set
        End Property


        Public Property ExternalIfMode As CDefineItem
            Get
                Return myExternalIfMode
            End Get

            Set(ByVal value As CDefineItem)
                myExternalIfMode = value
            End Set
        End Property


        Public Property ControllerInfoList As CControllerInfoList
            Get
                Return myControllerInfoList
            End Get

            Set(ByVal value As CControllerInfoList)
                myControllerInfoList = value
            End Set
        End Property


        Public Property SupportFunction As CSupportFunction
            Get
                Return mySupportFunction
            End Get

            Set(ByVal value As CSupportFunction)
                mySupportFunction = value
            End Set
        End Property


        Public Property GeneralContact As CGeneralContact
            Get
                Return myGeneralContact
            End Get

            Set(ByVal value As CGeneralContact)
                myGeneralContact = value
            End Set
        End Property


        Public Property UserContact As CUserContact
            Get
                Return myUserContact
            End Get

            Set(ByVal value As CUserContact)
                myUserContact = value
            End Set
        End Property


        Public Property Time As CTime
            Get
                Return myTime
            End Get

            Set(ByVal value As CTime)
                ' Like every setter here, this stores any value, including Nothing. Copy and
                ' Equals then fail with a NullReferenceException on that member.
                myTime = value
            End Set
        End Property


        '----------------------------------------------------------------------------
        '   コンストラクタ
        '----------------------------------------------------------------------------
        Public Sub New()
            myProductName = New CDefineItem()
            myProductID = New CDefineItem()
            myOem = New CDefineItem()
            mySerialNumber = New CDefineItem()
            myExternalIfMode = New CDefineItem()
            myControllerInfoList = New CControllerInfoList()
            mySupportFunction = New CSupportFunction()
            myGeneralContact = New CGeneralContact()
            myUserContact = New CUserContact()
            myTime = New CTime()
        End Sub


        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　引数：
        '　戻値：CSystem
        '　備考：
        '------------------------------------------------------------------------------
        Public Function Copy() As CSystem

            ' The ten members created by this constructor call are replaced by the assignments
            ' below.
            Dim itmRet As New CSystem
            Dim wk As CSystem = itmRet

            ' This is the same item object as the source's. After c = s.Copy(), c.ProductName Is
            ' s.ProductName is True, so editing its contents through c also changes s.
            wk.ProductName = Me.ProductName
            wk.ProductID = Me.ProductID
            wk.Oem = Me.Oem
            wk.SerialNumber = Me.SerialNumber
            wk.ExternalIfMode = Me.ExternalIfMode
            ' The clone receives whatever CControllerInfoList.Copy returns instead of the source's
            ' list reference.
            wk.ControllerInfoList = Me.ControllerInfoList.Copy()
            wk.SupportFunction = Me.SupportFunction.Copy()
            wk.GeneralContact = Me.GeneralContact.Copy()
            wk.UserContact = Me.UserContact.Copy()
            ' If the source's Time, or any nested member above, is Nothing, its Copy call throws
            ' and no clone is returned.
            wk.Time = Me.Time.Copy()

            ' Only clears the local alias; itmRet is returned with all ten members assigned.
            wk = Nothing
            Return itmRet

        End Function


        '------------------------------------------------------------------------------
        '　機能：値比較
        '　引数：objInfo As CSystem	：比較対象
        '　戻値：True：一致、False：不一致
        '　備考：
        '------------------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CSystem) As Boolean

            ' This overload takes a CSystem and does not override Object.Equals(Object). objInfo
            ' must not be Nothing, because each check reads its properties.
            Dim itmPara As CSystem = objInfo

            ' Early exit example: if ProductName matches but ProductID differs, False returns
            ' after two comparisons. None of the nested objects are compared in that case.
            If (Not Me.ProductName.Equals(itmPara.ProductName)) Then
                Return (False)
            End If
            If (Not Me.ProductID.Equals(itmPara.ProductID)) Then
                Return (False)
            End If
            If (Not Me.Oem.Equals(itmPara.Oem)) Then
                Return (False)
            End If
            If (Not Me.SerialNumber.Equals(itmPara.SerialNumber)) Then
                Return (False)
            End If
            If (Not Me.ExternalIfMode.Equals(itmPara.ExternalIfMode)) Then
                Return (False)
            End If

            ' From here on, the comparison is delegated to the nested objects' own Equals methods,
            ' so those methods decide how thorough the result is.
            If (Not Me.ControllerInfoList.Equals(itmPara.ControllerInfoList)) Then
                Return (False)
            End If
            If (Not Me.SupportFunction.Equals(itmPara.SupportFunction)) Then
                Return (False)
            End If
            If (Not Me.GeneralContact.Equals(itmPara.GeneralContact)) Then
                Return (False)
            End If
            If (Not Me.UserContact.Equals(itmPara.UserContact)) Then
                Return (False)
            End If
            If (Not Me.Time.Equals(itmPara.Time)) Then
                Return (False)
            End If

            ' This point is reached only when all ten members compared equal.
            itmPara = Nothing
            Return (True)

        End Function

    End Class

End Namespace
