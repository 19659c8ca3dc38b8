' Wraps a single CUsbList so the USB list part of the permanent settings can be created,
' duplicated and compared as one object; Copy and Equals simply forward to CUsbList.
Namespace Define.Objects.DevicePermanentSetting
    ''' <summary>
    ''' uscコマンドの個別受信値（PermanentSetting）を格納する情報クラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CBox

        '/*****************************************************************************/

        Private myUsbList As CUsbList

        '/*****************************************************************************/

        Public Property UsbList() As CUsbList
            Set(value As CUsbList)
                myUsbList = value
            End Set
            Get
                Return myUsbList
            End Get
        End Property

        '/*****************************************************************************/

        Public Sub New()
            myUsbList = New CUsbList
        End Sub

        '/*****************************************************************************/

        Public Function Copy() As CBox

            Dim wkNewInfo As CBox

            wkNewInfo = New CBox

            With wkNewInfo

                ' The list is taken from CUsbList.Copy rather than assigned directly, so
                ' duplication follows CUsbList's own rules.
                .UsbList = Me.UsbList.Copy()

            End With

            Return wkNewInfo

        End Function

        '/*****************************************************************************/

        Public Overloads Function Equals(ByVal objInfo As CBox) As Boolean

            With objInfo

                ' objInfo and both lists must be non-Nothing; the result is whatever
                ' CUsbList.Equals reports.
                If Not (Me.UsbList.Equals(.UsbList)) Then Return False

            End With

            Return True

        End Function

    End Class
End Namespace
