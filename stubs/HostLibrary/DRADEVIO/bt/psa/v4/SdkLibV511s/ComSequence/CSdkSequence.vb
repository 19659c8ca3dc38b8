' Stand-in for the host library DRADEVIO.bt.psa.v4.SdkLibV511s (device access; here a printer stand-in kept in files, no network): ComSequence.CSdkSequence.
Imports System.IO
Imports System.Threading
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV511s

Namespace DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence

   ''' <summary>
   ''' One access to a printer (load, write, administrator check). The printer is a
   ''' CStandInPrinter: the access opens its file, takes PRINTER_STANDIN_STEP_MS for each tenth of
   ''' the transfer, reports the progress, then does its work. Success and every error code come
   ''' from what happened; a caller that aborts the accessing thread gets the cancel code.
   ''' </summary>
   Public MustInherit Class CSdkSequence
      Implements IComExecutable

      Public Enum ESDKLIBERROR
         libEUnknownError = 1
         esdklibDeviceLoadCancel
         ESDKLIBERROR_USERCANCEL
         ''' <summary>The administrator password was not the printer's.</summary>
         esdklibAdminAuthError
         DLGLB_USER_CANCEL
         DLGLB_TRMLOCK
         DLGLB_NONE_INFO
         DLGLB_NONE_UPDATED_INFO
         ERROR_CANT_ACCESS_LOCALWORKDIR
         ERROR_CANT_CREATE_LOCALWORKDIR
         ERROR_CANT_DELETE_LOCALWORKDIR
         ERROR_INVALID_LOCALWORKDIR
         ERROR_INVALID_HSCONTROLID
         CertLibError_DuplicateEntry
         CertLibError_EcoAbsent
         CertLibError_NoData_NeedSystemError
         CertLibError_NoMFP
      End Enum

      Protected m_LogFolderPath As String
      Protected m_CryptoKey As String
      Protected m_LogFileName As String = "SdkLibV511s.log"
      Protected m_Parent As Form
      Protected m_Device As CDevice
      Private m_DeviceManagementInfo As CDeviceManagementInfo
      Private m_Result As Boolean
      Private m_LastError As ESDKLIBERROR
      Private m_LastSdkError As Integer
      Private m_LastOpenApiError As String = ""

      Public Event OnNextProgress(ByVal percent As Double) Implements IComExecutable.OnNextProgress
      Public Event OnTaskEnd() Implements IComExecutable.OnTaskEnd

      Protected Sub New(ByVal logFolderPath As String, ByVal dataFolderPath As String, ByVal cryptoKey As String)
         m_LogFolderPath = logFolderPath
         m_CryptoKey = cryptoKey
      End Sub

      Public MustOverride Sub Execute() Implements IComExecutable.Execute

      Public Property DeviceManagementInfo() As CDeviceManagementInfo Implements IComExecutable.DeviceManagementInfo
         Get
            Return m_DeviceManagementInfo
         End Get
         Set(ByVal value As CDeviceManagementInfo)
            m_DeviceManagementInfo = value
         End Set
      End Property

      Public ReadOnly Property Device() As CDevice Implements IComExecutable.Device
         Get
            Return m_Device
         End Get
      End Property

      Public ReadOnly Property LoadResult() As Boolean
         Get
            Return m_Result
         End Get
      End Property

      Public ReadOnly Property LastError() As ESDKLIBERROR
         Get
            Return m_LastError
         End Get
      End Property

      ''' <summary>The system error (HRESULT) behind LastError, 0 when none.</summary>
      Public ReadOnly Property LastSdkError() As Integer
         Get
            Return m_LastSdkError
         End Get
      End Property

      ''' <summary>Always empty: the stand-in printer has no OpenAPI.</summary>
      Public ReadOnly Property LastOpenApiError() As String
         Get
            Return m_LastOpenApiError
         End Get
      End Property

      Public ReadOnly Property ExecuteResult() As Boolean Implements IComExecutable.ExecuteResult
         Get
            Return m_Result
         End Get
      End Property

      Public ReadOnly Property LastErrorInfo() As ESDKLIBERROR Implements IComExecutable.LastErrorInfo
         Get
            Return m_LastError
         End Get
      End Property

      Public ReadOnly Property LastOpenAPIErrorDetail() As String Implements IComExecutable.LastOpenAPIErrorDetail
         Get
            Return m_LastOpenApiError
         End Get
      End Property

      ''' <summary>The log of this library's accesses in the log folder ("" without a log folder).</summary>
      Public ReadOnly Property LogFileName() As String Implements IComExecutable.LogFileName
         Get
            If String.IsNullOrEmpty(m_LogFolderPath) Then
               Return ""
            End If
            Return Path.Combine(m_LogFolderPath, m_LogFileName)
         End Get
      End Property

      ''' <summary>
      ''' Runs one access on the printer of DeviceManagementInfo: work gets the opened printer and
      ''' returns whether it succeeded (it sets its own error code when not). An abort of this
      ''' thread gives cancelCode.
      ''' </summary>
      Protected Sub Access(ByVal work As Func(Of CStandInPrinter, Boolean), ByVal cancelCode As ESDKLIBERROR)
         Run(Function()
                Dim printer As CStandInPrinter
                Try
                   Directory.CreateDirectory(CStandInPrinter.Folder)
                Catch ex As Exception
                   Fail(ESDKLIBERROR.ERROR_CANT_CREATE_LOCALWORKDIR, ex)
                   Return False
                End Try
                Try
                   printer = CStandInPrinter.Open(m_DeviceManagementInfo, m_CryptoKey)
                Catch ex As IOException
                   Fail(ESDKLIBERROR.ERROR_CANT_ACCESS_LOCALWORKDIR, ex)
                   Return False
                Catch ex As UnauthorizedAccessException
                   Fail(ESDKLIBERROR.ERROR_CANT_ACCESS_LOCALWORKDIR, ex)
                   Return False
                End Try
                For i As Integer = 1 To 10
                   Thread.Sleep(CStandInPrinter.StepTime)
                   ReportProgress(i * 10.0)
                Next
                Return work(printer)
             End Function, cancelCode)
      End Sub

      ''' <summary>Runs work that reaches no printer, with the results and the end report of an access.</summary>
      Protected Sub Local(ByVal work As Func(Of Boolean))
         Run(work, ESDKLIBERROR.DLGLB_USER_CANCEL)
      End Sub

      Private Sub Run(ByVal work As Func(Of Boolean), ByVal cancelCode As ESDKLIBERROR)
         m_Result = False
         m_LastError = 0
         m_LastSdkError = 0
         Try
            m_Result = work()
         Catch ex As ThreadAbortException
            m_LastError = cancelCode
            Throw
         Catch ex As Exception
            Fail(ESDKLIBERROR.libEUnknownError, ex)
         Finally
            WriteLog()
            RaiseEvent OnTaskEnd()
         End Try
      End Sub

      ''' <summary>Records an error of the access.</summary>
      Protected Sub Fail(ByVal code As ESDKLIBERROR, Optional ByVal ex As Exception = Nothing)
         m_Result = False
         m_LastError = code
         If ex IsNot Nothing Then
            m_LastSdkError = ex.HResult
         End If
      End Sub

      ''' <summary>The progress goes to the parent window when it takes it, else to OnNextProgress.</summary>
      Private Sub ReportProgress(ByVal percent As Double)
         If TypeOf m_Parent Is DRADEVIO.bt.psda.pluginAction.PluginImpl.pluginAction Then
            DirectCast(m_Parent, DRADEVIO.bt.psda.pluginAction.PluginImpl.pluginAction).OnNextProgress(percent)
         End If
         RaiseEvent OnNextProgress(percent)
      End Sub

      Private Sub WriteLog()
         If LogFileName = "" Then
            Return
         End If
         Try
            Directory.CreateDirectory(m_LogFolderPath)
            File.AppendAllText(LogFileName, String.Format("{0:yyyy/MM/dd HH:mm:ss} {1} {2}: {3}{4}",
               Now, Me.GetType().Name, If(m_DeviceManagementInfo Is Nothing, "", m_DeviceManagementInfo.HostAddress),
               If(m_Result, "OK", m_LastError.ToString() & " " & m_LastSdkError.ToString()), Environment.NewLine))
         Catch ex As Exception
         End Try
      End Sub

   End Class

End Namespace
