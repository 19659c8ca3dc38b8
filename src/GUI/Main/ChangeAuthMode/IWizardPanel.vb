Namespace GUI
''' <summary>
''' Page contract for the ChangeAuthMode wizard (GUI.IWizardPanel). Unlike the restore wizards, it
''' adds DoNext and OnButtonEnableChanged.
''' </summary>
Public Interface IWizardPanel

    Property WizardSetting() As Main.ChangeAuthMode.CWizardSetting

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
