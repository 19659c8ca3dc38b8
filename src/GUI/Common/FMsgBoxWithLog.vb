Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports System.IO
Imports System.Diagnostics


Namespace GUI.Common
''' <summary>
''' FMsgBoxWithLog
''' </summary>
''' <remarks></remarks>
Public Class FMsgBoxWithLog

    ''' <summary>
    ''' FMsgBoxWithLog
    ''' </summary>
    ''' <param name="sTitle"></param>
    ''' <param name="sMessage"></param>
    ''' <param name="sFilePath"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal sTitle As String, ByVal sMessage As String, ByVal sFilePath As String)

        ' This call is required by the designer.
        InitializeComponent()

        Call Me.myInit()

        ' Add any initialization after the InitializeComponent() call.
        Me.Text = sTitle
        ' The label auto-sizes, so its text must be set before the size checks below read its
        ' width and height.
        Me.lblMsg.Text = sMessage
        Me.m_LogFilePath = sFilePath
        Me.lnkLog.Text = CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Common.FMsgBoxWithLog.LinkShowlog", "", "")
        '2015/10/13 add start CItemman V5.1.1 Single Thread
        If Me.Width < Me.lblMsg.Location.X + Me.lblMsg.Size.Width Then
            ' Widen so the label's right edge plus a 5-pixel margin fits, e.g. X 52 + width 852 +
            ' 5 = 909.
            Me.Width = Me.lblMsg.Location.X + Me.lblMsg.Size.Width + 5
            ' Re-centre OK on the new width; CInt rounds halves to even, so 909 and 151 give 454 -
            ' 76 = 378.
            Me.btnOK.Location = New System.Drawing.Point(CInt(Me.Width / 2) - CInt(Me.btnOK.Size.Width / 2), Me.btnOK.Location.Y)
        End If
        If Me.lblMsg.Location.Y + Me.lblMsg.Size.Height > Me.btnOK.Location.Y Then
            Dim iAdjustHeight As Integer
            ' The shift is the overlap plus a 5-pixel gap, and the form grows by the same amount.
            iAdjustHeight = (Me.lblMsg.Location.Y + Me.lblMsg.Size.Height + 5) - Me.btnOK.Location.Y
            Me.btnOK.Location = New System.Drawing.Point(Me.btnOK.Location.X, Me.lblMsg.Location.Y + Me.lblMsg.Size.Height + 5)
            Me.Height += iAdjustHeight
        End If
        'Message of 4 lines or more fixes, no exception also the display screen error message
        Me.Size = New System.Drawing.Size(Me.Size.Width, Me.Size.Height + lnkLog.Size.Height * 2)
        ' The link sits one link-height below the label; this and the next move use the two
        ' link-heights added to the form just above.
        Me.lnkLog.Location = New System.Drawing.Point(Me.lblMsg.Location.X, Me.lblMsg.Location.Y + Me.lblMsg.Size.Height + Me.lnkLog.Size.Height) 'message - log 
        Me.btnOK.Location = New System.Drawing.Point(Me.btnOK.Location.X, Me.btnOK.Location.Y + Me.lnkLog.Size.Height * 2) ' log - OK button
        '2015/10/13 add end CItemman V5.1.1 Single Thread
    End Sub

    ''' <summary>
    ''' Shows the warning icon and lets Enter press OK.
    ''' </summary>
    Private Sub myInit()
        Me.PictureBox1.Image = Me.ImageList1.Images(0)
        Me.AcceptButton = Me.btnOK
    End Sub

    Private m_LogFilePath As String

    ''' <summary>
    ''' on Click Event
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'CloseAction
        Me.Close()
    End Sub

    ''' <summary>
    ''' Log Display
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lnkLog_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLog.LinkClicked
        Dim FilePath As String
        If Me.m_LogFilePath Is Nothing Then
            ' File.Exists returns False for an empty path, so no path falls through to the
            ' warning.
            Me.m_LogFilePath = ""
        End If
        FilePath = Me.m_LogFilePath
        ''File is Exist
        If File.Exists(FilePath) Then
            Diagnostics.Process.Start(FilePath)
        Else
            Dim objMsg As CMessageBox
            objMsg = New CMessageBox("")
            objMsg.ShowConfirmMsg("Error_MissingLogFile", System.Windows.Forms.MessageBoxButtons.OK, "")
        End If
    End Sub

End Class
End Namespace
