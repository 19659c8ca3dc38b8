' Page contract for the auth-restore wizard: shares an AuthRestoreSetting, reports Next, Back and
' Cancel enablement and captions, and raises OnNextEvent.
Namespace GUI.Main.AuthRestore
Public Interface IWizardPanel

    Property AuthRestoreSetting() As AuthRestoreSetting

    ReadOnly Property EnableNext() As Boolean

    ReadOnly Property EnableBack() As Boolean

    ReadOnly Property EnableCancel() As Boolean

    ReadOnly Property CaptionNext() As String

    ReadOnly Property CaptionCancel() As String

    Event OnNextEvent()

End Interface
End Namespace
