' Stand-in for the host library DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity (conversion between data format versions): CConvertCommon.
Namespace DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity

   ''' <summary>
   ''' Maps the edit flag between the v5.1s format and the older formats by its name (an older
   ''' format knows None, Add, Update and Delete; other v5.1s flags become None). A v5.1s value has
   ''' several names, of which ToString gives any one, so each of its names is tried.
   ''' </summary>
   Friend Class CConvertCommon

      Friend Shared Function ToOldEditFlag(ByVal flag As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag) As DRADEVIO.bt.psa.v2.DataObject.Device.Common.CEnumDefine.EEditFlag
         Dim ret As DRADEVIO.bt.psa.v2.DataObject.Device.Common.CEnumDefine.EEditFlag
         For Each strName As String In [Enum].GetNames(flag.GetType())
            If [Enum].Parse(flag.GetType(), strName).Equals(flag) AndAlso [Enum].TryParse(strName, True, ret) Then Return ret
         Next
         Return DRADEVIO.bt.psa.v2.DataObject.Device.Common.CEnumDefine.EEditFlag.None
      End Function

      Friend Shared Function ToV511sEditFlag(ByVal flag As DRADEVIO.bt.psa.v2.DataObject.Device.Common.CEnumDefine.EEditFlag) As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
         Dim ret As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
         If Not [Enum].TryParse(flag.ToString(), True, ret) Then
            ret = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.None
         End If
         Return ret
      End Function

   End Class

End Namespace
