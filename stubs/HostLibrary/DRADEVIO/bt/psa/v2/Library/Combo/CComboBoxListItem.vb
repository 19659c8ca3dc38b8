' Stand-in for the host library DRADEVIO.bt.psa.v2.Library.Combo (combo box helpers): CComboBoxListItem.
Namespace DRADEVIO.bt.psa.v2.Library.Combo

   ''' <summary>
   ''' One choice of a combo box bound with ValueMember = "ValueMember" and
   ''' DisplayMember = "DisplayMember".
   ''' </summary>
   Public Class CComboBoxListItem

      Private m_ValueMember As Object
      Private m_DisplayMember As String

      Public Sub New(ByVal valueMember As Object, ByVal displayMember As String)
         m_ValueMember = valueMember
         m_DisplayMember = displayMember
      End Sub

      ''' <summary>The value the choice stands for (SelectedValue).</summary>
      Public ReadOnly Property ValueMember() As Object
         Get
            Return m_ValueMember
         End Get
      End Property

      ''' <summary>The text shown for the choice.</summary>
      Public ReadOnly Property DisplayMember() As String
         Get
            Return m_DisplayMember
         End Get
      End Property

   End Class

End Namespace
