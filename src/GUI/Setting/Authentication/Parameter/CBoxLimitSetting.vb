' Merges the box-number limit of several entries into one shared edit state, then writes the
' edited value back to each entry. Compare takes an edit object and an entry, and across repeated
' calls the edit object accumulates a merged view. The first differing on-flag or limit text marks
' that part as mixed and replaces the edit text with "0", so Equals tells whether all compared
' entries agreed. Move later copies the edited on-flag and limit into each entry, skipping the
' copy while the on-flag is mixed, and CBoxLimitSetting moves only when ExecuteBoxLimitSetting is
' set. CCheckBox and CComboBox follow the same compare-then-move pattern for a single flag or
' text.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

Namespace GUI.Setting.Authentication.Parameter
    Public Class CBoxLimitSetting
        ''' <summary>
        ''' One CLimitBox holds the merged state for all compared entries, so it must span a whole
        ''' selection and not be recreated per entry.
        ''' </summary>
        Private myBoxLimit As New CLimitBox
        Private myExecuteBoxLimitSetting As Boolean = False

        Public ReadOnly Property Equals() As Boolean
            Get
                Return myBoxLimit.Equals
            End Get
        End Property
        Public Property BoxLimit() As CLimitBox
            Get
                Return myBoxLimit
            End Get
            Set(ByVal value As CLimitBox)
                myBoxLimit = value
            End Set
        End Property
        Public Property ExecuteBoxLimitSetting() As Boolean
            Get
                Return myExecuteBoxLimitSetting
            End Get
            Set(ByVal value As Boolean)
                myExecuteBoxLimitSetting = value
            End Set
        End Property
        Public Overloads Sub Compare(ByRef objEdit As CTrackSetting, ByVal objList As CTrackSetting)
            With objEdit.BoxNumberLimit
                myBoxLimit.Compare(.IsLimitOn, .Limit, objList.BoxNumberLimit.IsLimitOn, objList.BoxNumberLimit.Limit)
            End With
        End Sub
        Public Overloads Sub Compare(ByRef objEdit As CAuthUserSetting, ByVal objList As CAuthUserSetting)
            With objEdit.BoxNumberLimit
                myBoxLimit.Compare(.IsLimitOn, .Limit, objList.BoxNumberLimit.IsLimitOn, objList.BoxNumberLimit.Limit)
            End With
        End Sub
        Public Overloads Sub Move(ByRef objEdit As CTrackSetting, ByVal objList As CTrackSetting)
            ' Without this flag set, Move leaves every entry unchanged, whatever was edited.
            If myExecuteBoxLimitSetting Then
                With objEdit.BoxNumberLimit()
                    myBoxLimit.Move(.IsLimitOn, .Limit, objList.BoxNumberLimit.IsLimitOn, objList.BoxNumberLimit.Limit)
                End With
            End If
        End Sub
        Public Overloads Sub Move(ByRef objEdit As CAuthUserSetting, ByVal objList As CAuthUserSetting)
            If myExecuteBoxLimitSetting Then
                With objEdit.BoxNumberLimit
                    myBoxLimit.Move(.IsLimitOn, .Limit, objList.BoxNumberLimit.IsLimitOn, objList.BoxNumberLimit.Limit)
                End With
            End If
        End Sub
    End Class

    Public Class CCheckBox
        Private myCheckState As CheckState = CheckState.Unchecked
        Private myEquals As Boolean = True

        Public Property Equals() As Boolean
            Get
                Return myEquals
            End Get
            Set(ByVal value As Boolean)
                myEquals = value
            End Set
        End Property
        Public Property CheckState() As CheckState
            Get
                Return myCheckState
            End Get
            Set(ByVal Value As CheckState)
                myCheckState = Value
            End Set
        End Property
        ''' <summary>
        ''' Compares only while Unchecked, and the first difference switches the state to
        ''' Indeterminate. After that, later calls skip the test, so Equals stays False.
        ''' </summary>
        Public Sub Compare(ByRef blnEdit As Boolean, ByVal blnList As Boolean)
            If myCheckState = CheckState.Unchecked Then
                If blnList <> blnEdit Then
                    myCheckState = CheckState.Indeterminate
                    myEquals = False
                End If
            End If
        End Sub
        ''' <summary>
        ''' Copies the edited flag into the entry unless the state is Indeterminate, that is, unless
        ''' the flag is still mixed.
        ''' </summary>
        Public Sub Move(ByRef blnEdit As Boolean, ByRef blnList As Boolean)
            If myCheckState <> CheckState.Indeterminate Then
                blnList = blnEdit
            End If
        End Sub

    End Class
    Public Class CComboBox
        Private myCheckState As CheckState = CheckState.Unchecked
        Private myEquals As Boolean = True

        Public Property CheckState() As CheckState
            Get
                Return myCheckState
            End Get
            Set(ByVal Value As CheckState)
                myCheckState = Value
            End Set
        End Property
        Public Property Equals() As Boolean
            Get
                Return myEquals
            End Get
            Set(ByVal value As Boolean)
                myEquals = value
            End Set
        End Property
        ''' <summary>
        ''' After the first difference the edit text is cleared and comparing stops, so the text
        ''' stays empty for later entries.
        ''' </summary>
        Public Sub Compare(ByRef strEdit As String, ByRef strList As String)
            If myEquals AndAlso strList <> strEdit Then
                strEdit = ""
                myEquals = False
            End If
        End Sub
        ''' <summary>
        ''' Unlike CCheckBox.Move, this copies only when the state is Checked, not merely when it is
        ''' not Indeterminate.
        ''' </summary>
        Public Sub Move(ByRef strEdit As String, ByRef strList As String)
            If myCheckState = CheckState.Checked Then
                strList = strEdit
            End If
        End Sub
    End Class
    Public Class CLimitBox
        Private myCheckBox As New CCheckBox
        Private myTextBox As New CTextBox
        Public ReadOnly Property Equals() As Boolean
            Get
                ' True only when both the on-flag and the limit text matched across every compared
                ' entry.
                Return myCheckBox.Equals And myTextBox.Equals
            End Get
        End Property
        Public Property CheckState() As CheckState
            Get
                Return myCheckBox.CheckState
            End Get
            Set(ByVal value As CheckState)
                myCheckBox.CheckState = value
            End Set
        End Property
        ''' <summary>
        ''' Compares only while the check box is Unchecked. A differing on-flag makes the whole
        ''' limit mixed. Otherwise the limit text is compared, and only up to its first difference.
        ''' Either kind of difference sets the edit text to "0".
        ''' </summary>
        Public Overloads Sub Compare(ByRef blnEdit As Boolean, ByRef strEdit As String, ByRef blnList As Boolean, ByRef strList As String)
            If myCheckBox.CheckState = CheckState.Unchecked Then
                If blnList <> blnEdit Then
                    myCheckBox.CheckState = CheckState.Indeterminate
                    strEdit = "0"
                    myCheckBox.Equals = False
                Else
                    If myTextBox.Equals Then
                        If strList <> strEdit Then
                            strEdit = "0"
                            myTextBox.Equals = False
                        End If
                    End If
                End If
            End If
        End Sub
        ''' <summary>
        ''' Copies both the flag and the text unless the on-flag is mixed. A difference found only
        ''' in the text does not block the copy.
        ''' </summary>
        Public Sub Move(ByRef blnEdit As Boolean, ByRef strEdit As String, ByRef blnList As Boolean, ByRef strList As String)
            If myCheckBox.CheckState <> CheckState.Indeterminate Then
                blnList = blnEdit
                strList = strEdit
            End If
        End Sub
    End Class
End Namespace
