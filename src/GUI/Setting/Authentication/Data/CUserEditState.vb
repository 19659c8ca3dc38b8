Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.Parameter

Namespace GUI.Setting.Authentication.Data
    ''' <summary>
    ''' Holds one tracker per editable field of the user settings, as CTrackEditState does for
    ''' departments. Each starts as a new instance, so a fresh CUserEditState is needed for each
    ''' multi-entry edit.
    ''' </summary>
    Public Class CUserEditState
        ''' <summary>
        ''' Every tracker field starts with its own new instance, so each getter returns a usable
        ''' tracker unless a setter has replaced it with Nothing.
        ''' </summary>
        Private myPasswordText As CTextBox = New CTextBox()
        Private myMailAddressText As CTextBox = New CTextBox()
        ''' <summary>
        ''' The check trackers for copy, scan, fax, box, print, print-send, scan to USB and manual
        ''' address input are separate instances, so each keeps its own state.
        ''' </summary>
        Private myCopyEnabledCheck As CCheckBox = New CCheckBox()
        Private myScanEnabledCheck As CCheckBox = New CCheckBox()
        Private myFaxEnabledCheck As CCheckBox = New CCheckBox()
        Private myBoxEnabledCheck As CCheckBox = New CCheckBox()
        Private myPrintEnabledCheck As CCheckBox = New CCheckBox()
        Private myPrintSendEnabledCheck As CCheckBox = New CCheckBox()
        Private myScanToUSBEnabledCheck As CCheckBox = New CCheckBox()
        Private myAddressManualInputEnabledCheck As CCheckBox = New CCheckBox()
        ''' <summary>
        ''' EnableColorPrint, EnableBwPrint and EnableColorSend, along with myTrackCombo, each have
        ''' their own CComboBox.
        ''' </summary>
        Private myEnableColorPrint As CComboBox = New CComboBox()
        Private myEnableBwPrint As CComboBox = New CComboBox()
        Private myEnableColorSend As CComboBox = New CComboBox()
        Private myTrackCombo As CComboBox = New CComboBox()
        ''' <summary>
        ''' The limit, box limit and refer settings each use their own tracker type instead of the
        ''' text, check and combo trackers.
        ''' </summary>
        Private myLimitSetting As CLimitSetting = New CLimitSetting()
        Private myBoxLimitSetting As CBoxLimitSetting = New CBoxLimitSetting()
        Private myReferSetting As CReferSetting = New CReferSetting()

        ''' <summary>
        ''' Each property reads and writes its backing field directly, with no checks. The setter
        ''' accepts any value, Nothing included, and later reads return it.
        ''' </summary>
        Public Property PasswordText() As CTextBox
            Get
                Return myPasswordText
            End Get
            Set(ByVal Value As CTextBox)
                myPasswordText = Value
            End Set
        End Property

        Public Property MailAddressText() As CTextBox
            Get
                Return myMailAddressText
            End Get
            Set(ByVal Value As CTextBox)
                myMailAddressText = Value
            End Set
        End Property

        ''' <summary>
        ''' The setter replaces only this one tracker. The other fields keep their instances.
        ''' </summary>
        Public Property CopyEnabledCheck() As CCheckBox
            Get
                Return myCopyEnabledCheck
            End Get
            Set(ByVal Value As CCheckBox)
                myCopyEnabledCheck = Value
            End Set
        End Property

        Public Property ScanEnabledCheck() As CCheckBox
            Get
                Return myScanEnabledCheck
            End Get
            Set(ByVal Value As CCheckBox)
                myScanEnabledCheck = Value
            End Set
        End Property

        Public Property FaxEnabledCheck() As CCheckBox
            Get
                Return myFaxEnabledCheck
            End Get
            Set(ByVal Value As CCheckBox)
                myFaxEnabledCheck = Value
            End Set
        End Property

        Public Property BoxEnabledCheck() As CCheckBox
            Get
                Return myBoxEnabledCheck
            End Get
            Set(ByVal Value As CCheckBox)
                myBoxEnabledCheck = Value
            End Set
        End Property

        Public Property PrintEnabledCheck() As CCheckBox
            Get
                Return myPrintEnabledCheck
            End Get
            Set(ByVal Value As CCheckBox)
                myPrintEnabledCheck = Value
            End Set
        End Property

        Public Property PrintSendEnabledCheck() As CCheckBox
            Get
                Return myPrintSendEnabledCheck
            End Get
            Set(ByVal Value As CCheckBox)
                myPrintSendEnabledCheck = Value
            End Set
        End Property

        Public Property ScanToUSBEnabledCheck() As CCheckBox
            Get
                Return myScanToUSBEnabledCheck
            End Get
            Set(ByVal Value As CCheckBox)
                myScanToUSBEnabledCheck = Value
            End Set
        End Property

        ''' <summary>
        ''' Manual address input has its own check tracker, kept apart from the scan and fax checks.
        ''' </summary>
        Public Property AddressManualInputEnabledCheck() As CCheckBox
            Get
                Return myAddressManualInputEnabledCheck
            End Get
            Set(ByVal Value As CCheckBox)
                myAddressManualInputEnabledCheck = Value
            End Set
        End Property

        Public Property EnableColorPrint() As CComboBox
            Get
                Return myEnableColorPrint
            End Get
            Set(ByVal Value As CComboBox)
                myEnableColorPrint = Value
            End Set
        End Property

        Public Property EnableBwPrint() As CComboBox
            Get
                Return myEnableBwPrint
            End Get
            Set(ByVal Value As CComboBox)
                myEnableBwPrint = Value
            End Set
        End Property

        Public Property EnableColorSend() As CComboBox
            Get
                Return myEnableColorSend
            End Get
            Set(ByVal Value As CComboBox)
                myEnableColorSend = Value
            End Set
        End Property

        ''' <summary>
        ''' TrackCombo is separate from the three print and send combos, so its state is tracked
        ''' alone.
        ''' </summary>
        Public Property TrackCombo() As CComboBox
            Get
                Return myTrackCombo
            End Get
            Set(ByVal Value As CComboBox)
                myTrackCombo = Value
            End Set
        End Property

        ''' <summary>
        ''' LimitSetting, BoxLimitSetting and ReferSetting follow the same read-and-replace pattern
        ''' as the other properties.
        ''' </summary>
        Public Property LimitSetting() As CLimitSetting
            Get
                Return myLimitSetting
            End Get
            Set(ByVal Value As CLimitSetting)
                myLimitSetting = Value
            End Set
        End Property

        Public Property BoxLimitSetting() As CBoxLimitSetting
            Get
                Return myBoxLimitSetting
            End Get
            Set(ByVal Value As CBoxLimitSetting)
                myBoxLimitSetting = Value
            End Set
        End Property

        ''' <summary>
        ''' ReferSetting is the last tracker. Replacing it leaves the limit trackers unchanged.
        ''' </summary>
        Public Property ReferSetting() As CReferSetting
            Get
                Return myReferSetting
            End Get
            Set(ByVal Value As CReferSetting)
                myReferSetting = Value
            End Set
        End Property
    End Class
End Namespace
