' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CSubjectSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   <Serializable()>
   Public Class CSubjectSetting
      Inherits CDataObject

      Public Property EditFlag As Device.Common.CEnumDefine.EEditFlag
      Public Property Entry As String = Boolean.FalseString
      Public Property SubjectNo As String = ""
      Public Property SubjectTitle As String = ""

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
         Return SubjectNo <> "" AndAlso SubjectNo = strDefaultNo
      End Function

      ''' <summary>True when the item is registered and is not marked for deletion.</summary>
      Public ReadOnly Property IsExist() As Boolean
         Get
            Return IsEntry AndAlso Not Device.Common.CEnumDefine.IsEmptyFlag(EditFlag)
         End Get
      End Property

      ''' <summary>Clears the title; IsEntry takes the given value, the number and the edit flag stay.</summary>
      Public Sub SetDefault(ByVal blnIsEntry As Boolean)
         SubjectTitle = New CSubjectSetting().SubjectTitle
         IsEntry = blnIsEntry
      End Sub

      ''' <summary>Clears the title and the registration; the number stays.</summary>
      Public Sub ClearData()
         SetDefault(False)
      End Sub
   End Class

End Namespace
