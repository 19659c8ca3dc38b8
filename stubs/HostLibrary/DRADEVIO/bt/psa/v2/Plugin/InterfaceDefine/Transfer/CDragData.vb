' Stand-in for the host library DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine (plug-in contract): Transfer.CDragData.
Namespace DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Transfer

   ''' <summary>
   ''' Data copied through the host's clipboard between device windows. The same entries are held
   ''' in several data formats, each under the VersionKey of its collection.
   ''' </summary>
   Public Class CDragData

      Public Enum ETransferDataType
         Abbr = 0
         Abbreviations = Abbr
         Track = 1
         User = 2
      End Enum

      Public Enum ETransferDeviceType
         MFP = 0
         Jalnevo = 1
      End Enum

      Private m_Data As New Hashtable

      Public Property DataType As ETransferDataType
      Public Property DeviceType As ETransferDeviceType
      Public Property DeviceManagementInfo As DeviceManagement.CDeviceManagementInfo
      Public Property PluginNativeData As Object
      Public Property V2Data As Object

      ''' <summary>
      ''' Adds a collection under its own VersionKey, replacing one added under the same key.
      ''' </summary>
      Public Sub AddData(ByVal data As Object)
         m_Data(data.VersionKey) = data
      End Sub

      Public Function ContainsData(ByVal versionKey As Object) As Boolean
         Return m_Data.ContainsKey(versionKey)
      End Function

      Public Function GetData(ByVal versionKey As Object) As Object
         Return m_Data(versionKey)
      End Function

   End Class

End Namespace
