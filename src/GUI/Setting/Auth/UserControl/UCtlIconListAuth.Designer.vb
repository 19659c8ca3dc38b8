Namespace GUI.Setting.Auth.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlIconListAuth
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents imgAuthSetting As System.Windows.Forms.ImageList

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCtlIconListAuth))
        Me.imgAuthSetting = New System.Windows.Forms.ImageList(Me.components)
        '
        'imgAuthSetting
        '
        Me.imgAuthSetting.ColorDepth = System.Windows.Forms.ColorDepth.Depth16Bit
        Me.imgAuthSetting.ImageSize = New System.Drawing.Size(16, 16)
        Me.imgAuthSetting.ImageStream = CType(resources.GetObject("imgAuthSetting.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgAuthSetting.TransparentColor = System.Drawing.Color.Transparent
        '
        'UCtlIconListAuth
        '
        Me.Name = "UCtlIconListAuth"
        Me.Size = New System.Drawing.Size(44, 44)

    End Sub
End Class
End Namespace
