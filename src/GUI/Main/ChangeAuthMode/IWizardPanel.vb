Namespace GUI.Main.ChangeAuthMode
''' <summary>
''' Page contract for the ChangeAuthMode wizard. Unlike the restore wizards, it adds DoNext and
''' OnButtonEnableChanged.
''' </summary>
Public Interface IWizardPanel

    Property WizardSetting() As CWizardSetting

    ReadOnly Property EnableNext() As Boolean

    ReadOnly Property EnableBack() As Boolean

    ReadOnly Property EnableCancel() As Boolean

    ReadOnly Property CaptionNext() As String

    ReadOnly Property CaptionCancel() As String

    Function DoNext(ByVal strMessageBoxTitle As String) As Boolean

    Event OnNextEvent()

    Event OnButtonEnableChanged()

End Interface
End Namespace
