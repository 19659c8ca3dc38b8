' Holds one authorization setting as five parameter items: enabling authority, changing the
' authorize password, the permitted print level, the permitted change level and image extraction.
' The constructor gives every item a fresh CDefineItem, so a newly built object has no Nothing
' members. Callers read and replace items through the properties. Copy builds a new instance and
' fills it with per-item copies. Equals compares the five items in declaration order through
' CDefineItem.Equals and returns False at the first pair that differs, so the result depends
' entirely on how CDefineItem defines equality.
Imports ParameterDefinition = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''----------------------------------------------------------------------------
    ''Class Name        :   AuthorizeSetting設定情報オブジェクトクラス
    ''----------------------------------------------------------------------------
    Public Class CAuthorizeSetting

        ''' <summary>
        ''' All five authorization items are plain CDefineItem values, and Copy gives each its own
        ''' CDefineItem.Copy.
        ''' </summary>
        Private myEnableAuthority As ParameterDefinition.CDefineItem
        Private myChangeAuthorizePassword As ParameterDefinition.CDefineItem
        Private myPermitPrintLevel As ParameterDefinition.CDefineItem
        Private myPermitChangeLevel As ParameterDefinition.CDefineItem
        Private myExtractImage As ParameterDefinition.CDefineItem

#Region "Coronaプロパティ"

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ EnableAuthority
        ''--------------------------------------------------------------------------
        Public Property EnableAuthority() As ParameterDefinition.CDefineItem
            Get
                Return myEnableAuthority
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                ' The setter stores whatever it is given without checking it. Copy and Equals call
                ' members on all five items unconditionally, so each property must hold a
                ' non-Nothing item before either method runs.
                myEnableAuthority = value
            End Set
        End Property

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ ChangeAuthorizePassword
        ''--------------------------------------------------------------------------
        Public Property ChangeAuthorizePassword() As ParameterDefinition.CDefineItem
            Get
                Return myChangeAuthorizePassword
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                ' The setter has no validation. Any item placed here, including one shared with
                ' another setting object, is used as is by Copy and Equals.
                myChangeAuthorizePassword = value
            End Set
        End Property

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ PermitPrintLevel
        ''--------------------------------------------------------------------------
        Public Property PermitPrintLevel() As ParameterDefinition.CDefineItem
            Get
                Return myPermitPrintLevel
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                myPermitPrintLevel = value
            End Set
        End Property

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ PermitChangeLevel
        ''--------------------------------------------------------------------------
        Public Property PermitChangeLevel() As ParameterDefinition.CDefineItem
            Get
                Return myPermitChangeLevel
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                myPermitChangeLevel = value
            End Set
        End Property

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ ExtractImage
        ''--------------------------------------------------------------------------
        Public Property ExtractImage() As ParameterDefinition.CDefineItem
            Get
                Return myExtractImage
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                myExtractImage = value
            End Set
        End Property

#End Region

#Region "初期化処理"

        ''--------------------------------------------------------------------------
        '' 機能: 初期化処理
        ''--------------------------------------------------------------------------
        Public Sub New()
            ' The base type is Object, so this call does no more than the implicit one would. The
            ' setting's real initial state comes from the item creation that follows.
            MyBase.New()

            ' Every item is created here so that the getters, Copy and Equals can rely on a
            ' non-Nothing object right after construction. Copy also depends on this constructor,
            ' and then replaces these defaults.
            myEnableAuthority = New ParameterDefinition.CDefineItem
            myChangeAuthorizePassword = New ParameterDefinition.CDefineItem
            myPermitPrintLevel = New ParameterDefinition.CDefineItem
            myPermitChangeLevel = New ParameterDefinition.CDefineItem
            ' ExtractImage is created last. The five creations have no order dependency between
            ' them, because each CDefineItem is built independently with its parameterless
            ' constructor.
            myExtractImage = New ParameterDefinition.CDefineItem
        End Sub

#End Region

#Region "コピーメソッド"
        ''--------------------------------------------------------------------------
        '' 機能: このインスタンス情報をディープコピーします。
        ''--------------------------------------------------------------------------
        Public Function Copy() As CAuthorizeSetting
            ' The five defaults created by this constructor are overwritten below, so only copies
            ' of this instance's items reach the copy.
            Dim tmpObject As CAuthorizeSetting = New CAuthorizeSetting

            'インスタンスの各プロパティの値をコピーする
            With tmpObject
                ' Each of the five items gets a Copy of its own, so the copy shares no item
                ' instance with this one.
                .EnableAuthority = Me.EnableAuthority.Copy
                .ChangeAuthorizePassword = Me.ChangeAuthorizePassword.Copy
                .PermitPrintLevel = Me.PermitPrintLevel.Copy
                .PermitChangeLevel = Me.PermitChangeLevel.Copy
                .ExtractImage = Me.ExtractImage.Copy
            End With
            ' The result has the same five properties filled, each with an item obtained from
            ' CDefineItem.Copy. Replacing or altering an item on either object afterwards
            ' therefore does not reach the other.
            Return tmpObject
        End Function
#End Region

#Region "比較処理"
        ''--------------------------------------------------------------------------
        '' 機能: 自身と引数に渡された、指定のインスタンス情報が等しいか判断します。
        ''--------------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CAuthorizeSetting) As Boolean
            ' objInfo must not be Nothing. The With block reads its properties directly, so a
            ' Nothing argument raises a NullReferenceException instead of returning False. The
            ' comparison is one-directional: each of this object's items calls Equals with the
            ' matching item of objInfo.
            With objInfo
                'EnableAuthority
                If Not (Me.EnableAuthority.Equals(.EnableAuthority)) Then
                    ' For example, if EnableAuthority differs, this returns False at once, and the
                    ' remaining four items are never compared.
                    Return False
                End If
                'ChangeAuthorizePassword
                If Not (Me.ChangeAuthorizePassword.Equals(.ChangeAuthorizePassword)) Then
                    Return False
                End If
                'PermitPrintLevel
                If Not (Me.PermitPrintLevel.Equals(.PermitPrintLevel)) Then
                    ' For example, if only PermitPrintLevel differs, the first two checks pass,
                    ' and the method returns False here without looking at PermitChangeLevel or
                    ' ExtractImage.
                    Return False
                End If
                'PermitChangeLevel
                If Not (Me.PermitChangeLevel.Equals(.PermitChangeLevel)) Then
                    Return False
                End If
                'ExtractImage
                If Not (Me.ExtractImage.Equals(.ExtractImage)) Then
                    ' ExtractImage is checked last, so it only decides the result when the other
                    ' four items already compared equal.
                    Return False
                End If
            End With
            ' Reached only when all five item comparisons returned True.
            Return True
        End Function

#End Region

    End Class
End Namespace
