' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CDataModelCopy, the helpers behind Copy() and the Boolean views of text settings.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s

   ''' <summary>Deep copy of a data object and the text form of on/off settings.</summary>
   Friend Module CDataModelCopy

      ''' <summary>Copies the whole object graph, so the copy shares nothing with the original.</summary>
      Public Function DeepCopy(Of T)(ByVal source As T) As T
         Using stream As New Global.System.IO.MemoryStream()
            Dim formatter As New Global.System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
            formatter.Serialize(stream, source)
            stream.Position = 0
            Return CType(formatter.Deserialize(stream), T)
         End Using
      End Function

      ''' <summary>True when a text setting holds "True" or "ON" (any case).</summary>
      Public Function IsOn(ByVal value As String) As Boolean
         If value Is Nothing Then Return False
         Return String.Equals(value, Boolean.TrueString, StringComparison.OrdinalIgnoreCase) _
             OrElse String.Equals(value, "ON", StringComparison.OrdinalIgnoreCase)
      End Function

      ''' <summary>The text form of an on/off setting: Boolean.TrueString or Boolean.FalseString.</summary>
      Public Function OnText(ByVal value As Boolean) As String
         Return If(value, Boolean.TrueString, Boolean.FalseString)
      End Function

   End Module

End Namespace
