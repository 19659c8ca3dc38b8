' A user control with only designer-built content and no setup of its own.
Namespace GUI.Setting.Address.UserControl
Public Class UCtlNoSetting

    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        Me.InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

End Class
End Namespace
