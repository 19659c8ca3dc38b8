' Holds a position adjustment as a horizontal part and a vertical part, each its own object. Copy
' asks both parts to copy themselves. Equals requires both parts to report equality, and it checks
' the horizontal part first.
Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' 位置調整に関する情報を保持します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CPositionAdjust
        ''' <summary>
        ''' Both parts are created with As New so Copy and Equals can call straight into them.
        ''' Replacing either one with Nothing makes both methods throw NullReferenceException.
        ''' </summary>
        Private myHorizontal As New CHorizontal         '横方向
        Private myVertical As New CVertical             '縦方向

#Region "プロパティ"
        ''' <summary>
        ''' 横方向
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Horizontal() As CHorizontal
            Get
                Return Me.myHorizontal
            End Get
            Set(ByVal Value As CHorizontal)
                Me.myHorizontal = Value
            End Set
        End Property

        ''' <summary>
        ''' 縦方向
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Vertical() As CVertical
            Get
                Return Me.myVertical
            End Get
            Set(ByVal Value As CVertical)
                Me.myVertical = Value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns>コピーしたインスタンス</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CPositionAdjust
            Dim cloneObj As New CPositionAdjust

            With cloneObj
                ' CPageStamp.Copy relies on this method for its PositionAdjust member. How deeply
                ' a stamp clone's position data is copied is therefore decided here and in the
                ' Copy methods of CHorizontal and CVertical.
                .Horizontal = Me.Horizontal.Copy()
                .Vertical = Me.Vertical.Copy()
            End With
            Return cloneObj
        End Function

        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <param name="objInfo">比較元</param>
        ''' <returns>結果</returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CPositionAdjust) As Boolean
            ' A Nothing objInfo fails at the .Horizontal access with NullReferenceException.
            With objInfo
                If Not Me.Horizontal.Equals(.Horizontal) Then Return False
                If Not Me.Vertical.Equals(.Vertical) Then Return False
            End With
            Return True
        End Function
    End Class

End Namespace
