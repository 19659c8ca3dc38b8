' Declares the auth icon-list class, which has no fields, properties or methods.
Namespace GUI.Setting.Auth.UserControl
Public Class UCtlIconListAuth

#Region "フィールド"

#End Region

#Region "プロパティ"
#End Region

#Region "メソッド"

#End Region

End Class
End Namespace
