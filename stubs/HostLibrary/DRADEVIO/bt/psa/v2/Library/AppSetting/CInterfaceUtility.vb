' Stand-in for the host library DRADEVIO.bt.psa.v2.Library.AppSetting (application settings): CInterfaceUtility.
Namespace DRADEVIO.bt.psa.v2.Library.AppSetting

   ''' <summary>
   ''' Helpers the host shares with its plug-ins.
   ''' </summary>
   Public Class CInterfaceUtility

      ''' <summary>
      ''' A new log file name, made from the current time.
      ''' </summary>
      Public Shared Function GetLogFileName() As String
         Return DateTime.Now.ToString("yyyyMMddHHmmssfff") & ".log"
      End Function

   End Class

End Namespace
