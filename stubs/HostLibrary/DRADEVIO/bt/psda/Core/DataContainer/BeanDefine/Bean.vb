' Stand-in for the host library DRADEVIO.bt.psda.Core (host application core): DataContainer.BeanDefine.Bean.
Namespace DRADEVIO.bt.psda.Core.DataContainer.BeanDefine

   ''' <summary>
   ''' A bag of named values the host and its plug-ins pass to each other (a device, an access
   ''' record, the application context). A value may itself be a Bean.
   ''' </summary>
   Public Class Bean

      Private m_Values As New Dictionary(Of String, Object)

      Public Sub SetValue(ByVal key As String, ByVal value As Object)
         m_Values(key) = value
      End Sub

      ''' <summary>
      ''' The value as text, or Nothing when the bag holds no value under the key.
      ''' </summary>
      Public Function GetValueAsString(ByVal key As String) As String
         Dim value As Object = Nothing
         If m_Values.TryGetValue(key, value) AndAlso value IsNot Nothing Then
            Return value.ToString()
         End If
         Return Nothing
      End Function

      ''' <summary>
      ''' The Bean held under the key, or Nothing when there is none.
      ''' </summary>
      Public Function GetValueAsBean(ByVal key As String) As Bean
         Dim value As Object = Nothing
         m_Values.TryGetValue(key, value)
         Return TryCast(value, Bean)
      End Function

   End Class

End Namespace
