' Stand-in for the host library DRADEVIO.bt.Library.UserAuth (card readers): CLegicPidCardPlugin.
Namespace DRADEVIO.bt.Library.UserAuth

   ''' <summary>The LEGIC PID reader; the settings are kept as the caller sets them.</summary>
   Public Class CLegicPidCardPlugin
      Inherits CPidCardSuper

      Public Property ComPort As String = ""
      Public Property IdStamp As String = ""
      Public Property PidLength As String = ""

      Protected Overrides ReadOnly Property Caption() As String
         Get
            Return "LEGIC PID card"
         End Get
      End Property
   End Class

End Namespace
