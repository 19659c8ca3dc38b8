Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace GUI.UserComponent
''' <summary>
''' The numeric box fills the space left of a caption label docked right.
''' </summary>
Public Class PsaInputNumeric

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

#Region "Public Property"
    Public Property SupplementText() As String
        Get
            Return Me.lblSupplement.Text
        End Get
        Set(ByVal Value As String)
            Me.lblSupplement.Text = Value
        End Set
    End Property
    Public Property TextAlign() As HorizontalAlignment
        Get
            Return Me.numData1.TextAlign
        End Get
        Set(ByVal Value As HorizontalAlignment)
            Me.numData1.TextAlign = Value
        End Set
    End Property
    Public Property LabelControl() As Label
        Get
            Return Me.lblSupplement
        End Get
        Set(ByVal Value As Label)
            ' The previous label is taken out of Controls and the new one is shown in its
            ' place, so SupplementText reads and writes the label that is displayed.
            If Value IsNot Me.lblSupplement Then
                Me.Controls.Remove(Me.lblSupplement)
                Me.lblSupplement = Value
                Me.Controls.Add(Value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Exposes the inner PsaNumeric through its NumericUpDown type.
    ''' </summary>
    Public ReadOnly Property NumericControl() As NumericUpDown
        Get
            Return Me.numData1
        End Get
    End Property

#End Region


#Region "Public Function"

    Public Sub InitControl(ByVal objDefineItem As CDefineItem)
        ' Delegates setup to the inner numeric control, passing Nothing as its second argument.
        Call Me.numData1.InitControl(objDefineItem, Nothing)

    End Sub

#End Region
End Class
End Namespace
