' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CContentSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   <Serializable()>
   Public Class CContentSetting
      Inherits CDataObject

      Public Property Content As String = ""
      Public Property ContentNo As String = ""
      Public Property EditFlag As Device.Common.CEnumDefine.EEditFlag
      Public Property Entry As String = Boolean.FalseString

      Public Property IsEntry() As Boolean
         Get
            Return CDataModelCopy.IsOn(Entry)
         End Get
         Set(ByVal value As Boolean)
            Entry = CDataModelCopy.OnText(value)
         End Set
      End Property

      ''' <summary>True when this is the item the given default number names.</summary>
      Public Function IsDefault(ByVal strDefaultNo As String) As Boolean
         Return ContentNo <> "" AndAlso ContentNo = strDefaultNo
      End Function

      ''' <summary>True when the item is registered and is not marked for deletion.</summary>
      Public ReadOnly Property IsExist() As Boolean
         Get
            Return IsEntry AndAlso Not Device.Common.CEnumDefine.IsEmptyFlag(EditFlag)
         End Get
      End Property

      ''' <summary>Clears the text; IsEntry takes the given value, the number and the edit flag stay.</summary>
      Public Sub SetDefault(ByVal blnIsEntry As Boolean)
         Content = New CContentSetting().Content
         IsEntry = blnIsEntry
      End Sub

      ''' <summary>Clears the text and the registration; the number stays.</summary>
      Public Sub ClearData()
         SetDefault(False)
      End Sub
   End Class

End Namespace
