' Page contract for the counter-area wizard: it reuses ChangeAuthMode's CWizardSetting and has
' OnButtonEnableChanged beside OnNextEvent, but no DoNext.
Namespace GUI.Main.ChangeCounterArea
Public Interface IWizardPanel

    Property WizardSetting() As ChangeAuthMode.CWizardSetting

    ReadOnly Property EnableNext() As Boolean

    ReadOnly Property EnableBack() As Boolean

    ReadOnly Property EnableCancel() As Boolean

    ReadOnly Property CaptionNext() As String

    ReadOnly Property CaptionCancel() As String

    Event OnNextEvent()

    Event OnButtonEnableChanged()

End Interface
End Namespace
