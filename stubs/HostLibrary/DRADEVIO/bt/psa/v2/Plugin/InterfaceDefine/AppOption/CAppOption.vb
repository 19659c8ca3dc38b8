' Stand-in for the host library DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine (plug-in contract): AppOption.CAppOption.
Namespace DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption

   ''' <summary>
   ''' The host application's options that a plug-in follows when it writes a device.
   ''' </summary>
   Public Class CAppOption

      ''' <summary>Whether a box is created for each user written to a device</summary>
      Public Enum EBoxCreateOption
         NoCreate = 0
         AutoCreate = 1
      End Enum

      ''' <summary>What an automatically created box is named after</summary>
      Public Enum EBoxName
         UserNo = 0
         UserName = 1
      End Enum

      Public Property BoxCreateOption As EBoxCreateOption
      Public Property BoxName As EBoxName

   End Class

End Namespace
