' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CDataModelCopy, the helpers behind Copy(), Equals and the on/off settings.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s

   ''' <summary>
   ''' Deep copy and data comparison of the data objects, field by field, and the text form of
   ''' on/off settings.
   ''' </summary>
   Friend Module CDataModelCopy

      Private ReadOnly m_Fields As New Dictionary(Of Type, Reflection.FieldInfo())

      ''' <summary>The instance fields of a data class, its base classes' included.</summary>
      Private Function FieldsOf(ByVal objType As Type) As Reflection.FieldInfo()
         SyncLock m_Fields
            Dim fields As Reflection.FieldInfo() = Nothing
            If Not m_Fields.TryGetValue(objType, fields) Then
               Dim list As New List(Of Reflection.FieldInfo)
               Dim t As Type = objType
               While t IsNot Nothing AndAlso t IsNot GetType(CDataObject) AndAlso t IsNot GetType(Object)
                  list.AddRange(t.GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or _
                                            Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.DeclaredOnly))
                  t = t.BaseType
               End While
               fields = list.ToArray()
               m_Fields(objType) = fields
            End If
            Return fields
         End SyncLock
      End Function

      ''' <summary>Copies the whole object graph, so the copy shares nothing with the original.</summary>
      Public Function DeepCopy(Of T)(ByVal source As T) As T
         Return CType(CopyValue(source), T)
      End Function

      Private Function CopyValue(ByVal value As Object) As Object
         If value Is Nothing OrElse TypeOf value Is String OrElse value.GetType().IsValueType Then Return value
         If TypeOf value Is CDataObject Then
            Dim copy As Object = CType(value, CDataObject).ShallowCopy()
            For Each field As Reflection.FieldInfo In FieldsOf(value.GetType())
               If Not field.FieldType.IsValueType Then field.SetValue(copy, CopyValue(field.GetValue(value)))
            Next
            Return copy
         End If
         If IsDataList(value.GetType()) Then
            Dim copy As IList = CType(Activator.CreateInstance(value.GetType()), IList)
            For Each item As Object In CType(value, IList)
               copy.Add(CopyValue(item))
            Next
            Return copy
         End If
         ' Anything else goes through serialization.
         Using stream As New Global.System.IO.MemoryStream()
            Dim formatter As New Global.System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
            formatter.Serialize(stream, value)
            stream.Position = 0
            Return formatter.Deserialize(stream)
         End Using
      End Function

      ''' <summary>True for the lists of the data model (classes based on CDataList).</summary>
      Private Function IsDataList(ByVal objType As Type) As Boolean
         Dim t As Type = objType
         While t IsNot Nothing
            If t.IsGenericType AndAlso t.GetGenericTypeDefinition() Is GetType(CDataList(Of )) Then Return True
            t = t.BaseType
         End While
         Return False
      End Function

      ''' <summary>True when both objects are of one type and hold the same data (an edit flag is no data).</summary>
      Public Function SameData(ByVal a As Object, ByVal b As Object) As Boolean
         If a Is b Then Return True
         If a Is Nothing OrElse b Is Nothing OrElse a.GetType() IsNot b.GetType() Then Return False
         If TypeOf a Is String OrElse a.GetType().IsValueType Then Return a.Equals(b)
         If TypeOf a Is CDataObject Then
            For Each field As Reflection.FieldInfo In FieldsOf(a.GetType())
               If field.FieldType Is GetType(Device.Common.CEnumDefine.EEditFlag) Then Continue For
               If Not SameData(field.GetValue(a), field.GetValue(b)) Then Return False
            Next
            Return True
         End If
         If TypeOf a Is IList Then
            Dim x As IList = CType(a, IList)
            Dim y As IList = CType(b, IList)
            If x.Count <> y.Count Then Return False
            For i As Integer = 0 To x.Count - 1
               If Not SameData(x(i), y(i)) Then Return False
            Next
            Return True
         End If
         Return a.Equals(b)
      End Function

      ''' <summary>A hash of the data, consistent with SameData.</summary>
      Public Function DataHash(ByVal a As Object) As Integer
         If a Is Nothing Then Return 0
         If TypeOf a Is String OrElse a.GetType().IsValueType Then Return a.GetHashCode()
         Dim hash As Integer = a.GetType().FullName.GetHashCode()
         If TypeOf a Is CDataObject Then
            For Each field As Reflection.FieldInfo In FieldsOf(a.GetType())
               If field.FieldType Is GetType(Device.Common.CEnumDefine.EEditFlag) Then Continue For
               hash = (hash * 31) Xor DataHash(field.GetValue(a))
            Next
         ElseIf TypeOf a Is IList Then
            For Each item As Object In CType(a, IList)
               hash = (hash * 31) Xor DataHash(item)
            Next
         End If
         Return hash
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
