' Page contract for the super-restore wizard: shares a CSuperRestoreSetting, reports Next, Back
' and Cancel enablement and captions, and raises OnNextEvent.
Namespace GUI.Main.SuperRestore
Public Interface IWizardPanel

    Property SuperRestoreSetting() As CSuperRestoreSetting

    ReadOnly Property EnableNext() As Boolean

    ReadOnly Property EnableBack() As Boolean

    ReadOnly Property EnableCancel() As Boolean

    ReadOnly Property CaptionNext() As String

    ReadOnly Property CaptionCancel() As String

    Event OnNextEvent()

End Interface
End Namespace
