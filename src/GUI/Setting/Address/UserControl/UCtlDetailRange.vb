' Wraps an inner size control, ctlSize, with a title and a help label so that one numeric range
' value can be edited. The host calls InitControl to configure ctlSize, then SetData to load a
' value, and GetValue, GetData or GetText to read it; each of these forwards to ctlSize. Changes
' reported by ctlSize are raised again as this control's DataChanged.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter


Namespace GUI.Setting.Address.UserControl
    '==================================================================================
    '   機能：範囲指定
    '==================================================================================
    Public Class UCtlDetailRange
        Inherits System.Windows.Forms.UserControl

        ''' <summary>
        ''' The sender is this control rather than ctlSize, so subscribers see the range control.
        ''' </summary>
        Public Event DataChanged(ByVal sender As Object)

#Region "プロパティ関連"
        Public Property TitleText() As String
            Get
                Return lblTitle_Acs.Text
            End Get
            Set(ByVal Value As String)
                lblTitle_Acs.Text = Value
            End Set
        End Property

        Public Property HelpText() As String
            Get
                Return lblDetail.Text
            End Get
            Set(ByVal Value As String)
                lblDetail.Text = Value
            End Set
        End Property
#End Region


        '==================================================================================
        '変　数：
        '==================================================================================
        '単位タイプ
        Private myUnitType As DataObjectV511s.Device.Common.CEnumDefine.UnitType
        Private myItemName As String

        'ミリ単位用
        Private myMaxMilli As Double
        Private myMinMilli As Double
        'インチ単位用
        Private myMaxInch As Double
        Private myMinInch As Double
        Private myMaxInchFractionUp As Integer
        Private myMaxInchFractionDown As Integer
        Private myMinInchFractionUp As Integer
        Private myMinInchFractionDown As Integer
        '単位
        Private myUnit As String

        Private Sub myInit()

        End Sub

        'サイズの取得
        Public Function GetValue() As String
            Return ctlSize.GetValue
        End Function
        'データの設定
        Public Sub SetData(ByVal strValue As String)
            ' Non-numeric input is replaced by "0" before it reaches ctlSize, so "abc" loads as 0
            ' while "12.5" passes through unchanged.
            If Not IsNumeric(strValue) Then
                strValue = "0"
            End If
            ctlSize.SetData(strValue)
        End Sub
        'データの取得
        Public Sub GetData(ByRef strValue As String)
            ' ctlSize fills strValue through the ByRef parameter.
            ctlSize.GetData(strValue)
        End Sub
        'テキストの取得
        Public Function GetText() As String
            ' CDbl throws InvalidCastException when ctlSize's value cannot be read as a number, so
            ' ctlSize must hold numeric text here.
            If CDbl(ctlSize.GetValue) = 0 Then
            End If
            Return ctlSize.GetText
        End Function
        '初期化
        Public Sub InitControl(ByVal objDefineItem As CDefineItem, ByVal strResource As String, _
                               ByVal enmUnitType As DataObjectV511s.Device.Common.CEnumDefine.UnitType, _
                               ByVal enmNumericType As DataObjectV511s.Device.Common.CEnumDefine.NumericType)
            'サイズの初期化
            ctlSize.InitControl(objDefineItem, strResource, enmUnitType, lblTitle_Acs.Text, enmNumericType, _
                                CType(0, DataObjectV511s.Device.Common.CEnumDefine.SendGroupType))

            ' ctlSize has already received the title, without any colon appended here; an empty
            ' title makes Substring throw ArgumentOutOfRangeException, and "Width" becomes
            ' "Width:".
            If lblTitle_Acs.Text.Substring(lblTitle_Acs.Text.Length - 1, 1) <> ":" Then
                'コロン追加
                lblTitle_Acs.Text = lblTitle_Acs.Text & ":"
            End If
        End Sub


        'サイズコントロールデータ更新通知
        Private Sub ctlSize_DataChanged(ByVal sender As Object) Handles ctlSize.DataChanged
            'データが更新されたことを通知
            RaiseEvent DataChanged(Me)
        End Sub

    End Class

End Namespace
