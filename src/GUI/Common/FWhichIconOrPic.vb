Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI
Imports System
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Resources

Namespace GUI.Common

    Partial Public Class FWhichIconOrPic

#Region "Variables"

        ''' <summary>
        ''' Supplies the icon list, help folder, message box title and data folder used across the
        ''' form.
        ''' </summary>
        Private myParameterInfo As CParameterInfo

        Private myAddressInfo As CAddressInfo

        Private myMessageBox As CMessageBox

        Private myFilePath As String

        ''' <summary>
        ''' Image type the entry had when assigned through AddressInfo; btnOK_Click puts it back
        ''' when neither radio button is checked.
        ''' </summary>
        Private myDefaultImageType As String

        ''' <summary>
        ''' True once an icon is shown in pctImage, either restored on Load or chosen through
        ''' FIconSelect; btnOK_Click requires it when rdbIcon is checked.
        ''' </summary>
        Private mySelectIcon As Boolean

        ''' <summary>
        ''' True once a photo is shown, either restored on Load or accepted by btnPic_AcsD_Click;
        ''' btnOK_Click requires it when rdbPic is checked.
        ''' </summary>
        Private mySelectPic As Boolean

#End Region

#Region "Constructor"
        ''' <summary>
        ''' 宛先のアイコン／写真を選ぶ画面
        ''' </summary>
        ''' <param name="_AddressInfo">編集する宛先情報(OK 時に AddressInfo で返す)</param>
        ''' <param name="_ParameterInfo">パラメータ情報</param>
        ''' <param name="helpKeyWord">ヘルプキーワード</param>
        Public Sub New(ByVal _AddressInfo As CAddressInfo, ByVal _ParameterInfo As CParameterInfo, ByVal helpKeyWord As String)

            ' この呼び出しは Windows フォーム デザイナで必要です。
            InitializeComponent()

            '画面タイトルのヘルプキーワードの設定
            Me.HelpProvider1.SetHelpKeyword(Me, helpKeyWord)

            myParameterInfo = _ParameterInfo
            ' Assigned through the property rather than the field so that myDefaultImageType is
            ' captured from the incoming entry.
            Me.AddressInfo = _AddressInfo

            ' The icons are those the parameter info loaded from the data folder, in the order
            ' FIconSelect shows them, so an icon number picks the same image in both.
            For Each objImage As Image In myParameterInfo.IconImageLst.Images
                Me.imglstIcon.Images.Add(objImage)
            Next

            ' Must come after myParameterInfo is set, because myInit reads its help folder path
            ' and message box title.
            myInit()
        End Sub
#End Region

#Region "Method"
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' FormのInit処理
        ''' </summary>
        ''' <remarks></remarks>
        ''' <history>
        ''' 	2005/05/23	Created
        ''' </history>
        ''' -----------------------------------------------------------------------------
        Private Sub myInit()
            CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_480_360, btnOK, btnCancel, Nothing, ToolTip1, HelpProvider1, Me.myParameterInfo.HelpFolderPath, True, False, True)
            ' Every error message on this form goes through this instance, so it has to exist
            ' before any button can be clicked.
            myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)
        End Sub

#End Region

#Region "Property"

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' Plugin起動時、UIHandlerから渡されるAddress Info
        ''' </summary>
        ''' <remarks></remarks>
        ''' <history>
        ''' 	2005/06/30	Created
        ''' </history>
        ''' -----------------------------------------------------------------------------
        Public Property AddressInfo() As CAddressInfo
            Set(ByVal Value As CAddressInfo)
                myAddressInfo = Value
                ' Reads ImageType from the new value, so an entry must be assigned before the form
                ' is used.
                myDefaultImageType = myAddressInfo.ImageType
            End Set
            Get
                Return myAddressInfo
            End Get
        End Property

#End Region

#Region "Control Event"
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' Icon選択 ボタンClickイベント
        ''' </summary>
        ''' <remarks></remarks>
        ''' <history>
        ''' 	2005/07/07	Created
        ''' </history>
        ''' -----------------------------------------------------------------------------
        Private Sub btnIconSet_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnIconSet_AcsD.Click
            Dim myFIconSelect As New FIconSelect(myParameterInfo, "data/PSDA_IconOp.html")
            Try
                ' The current icon is preselected only when the entry already uses an icon;
                ' otherwise FIconSelect opens with its own default.
                If myAddressInfo.ImageType = "Icon" Then
                    myFIconSelect.IconIdx = myAddressInfo.IconID
                End If
                If myFIconSelect.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                    myAddressInfo.ImageType = "Icon"
                    myAddressInfo.IconID = myFIconSelect.IconIdx
                    myAddressInfo.PhotoEditFlag = CEnumDefine.EEditFlag.IconImage
                    ' IconID counts from 1 while the image list counts from 0, so IconID 3 shows
                    ' imglstIcon.Images(2).
                    pctImage.Image = imglstIcon.Images(CInt(myAddressInfo.IconID) - 1)
                    mySelectIcon = True
                    mySelectPic = False
                    pctImage.Visible = True
                End If
            Finally
                ' Runs whether or not the dialog returned OK, and also if an exception escapes the
                ' Try block.
                myFIconSelect.Dispose()
                myFIconSelect = Nothing
            End Try

        End Sub
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' 写真選択 ボタンClickイベント
        ''' </summary>
        ''' <remarks></remarks>
        ''' <history>
        ''' 	2005/07/07	Created
        ''' </history>
        ''' -----------------------------------------------------------------------------
        Private Sub btnPic_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPic_AcsD.Click
            'OpenFileDialogによってファイル載置
            Dim myOpenFileDialog As New OpenFileDialog()
            Dim myFilePictureName As String = ""

            Try
                myOpenFileDialog.DefaultExt = ".bmp"
                myOpenFileDialog.Filter = "(*.bmp)|*.bmp"
                myOpenFileDialog.InitialDirectory = Application.StartupPath
                ' Exit Sub inside Try still runs the Finally block, so the dialog is disposed on
                ' Cancel too.
                If myOpenFileDialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.Cancel Then
                    Exit Sub
                Else
                    myFilePictureName = myOpenFileDialog.FileName
                End If
            Catch exp As Exception
            Finally
                myOpenFileDialog.Dispose()
                myOpenFileDialog = Nothing
            End Try

            ' Also covers an exception from the dialog, which the empty Catch swallows and which
            ' leaves the name empty.
            If myFilePictureName.Equals("") Then Exit Sub

            ' Both flags are cleared and the preview hidden before the file is checked, so a
            ' rejected file leaves nothing chosen and OK refuses until a valid icon or photo is
            ' picked again.
            mySelectIcon = False
            mySelectPic = False

            pctImage.Visible = False

            'ファイルの内容によってダイアログを変更する
            Try
                ' The Using block disposes the image before the same file is reopened below.
                Using mySelectedImage As System.Drawing.Image = System.Drawing.Image.FromFile(myFilePictureName)
                    ' Only an image exactly 48 pixels wide and 48 high is accepted; a 48x32 file,
                    ' for example, is rejected here.
                    If mySelectedImage.Height <> 48 Or mySelectedImage.Width <> 48 Then
                        myMessageBox.ShowErrorMsg("Message_FailedFileFormat", "")
                        Exit Sub
                    End If
                End Using
            Catch exp As Exception
                ' A file that cannot be read as an image gets the same format message as a wrong
                ' size.
                myMessageBox.ShowErrorMsg("Message_FailedFileFormat", "")
                Exit Sub
            End Try

            myFilePath = myFilePictureName

            '2005/07/26 リソースファイルを分離する
            Dim filePath As String = myFilePictureName

            Dim myFileStream As New FileStream(filePath, FileMode.Open, FileAccess.Read)
            Dim myBinaryReader As New BinaryReader(myFileStream)
            Dim bytesData(myFileStream.Length - 1) As Byte

            ' Besides the pixel size, the file must be exactly 6966 bytes long, so a 48x48 file
            ' saved in a different format fails here.
            If myFileStream.Length <> 6966 Then
                '<Message>ファイル形式が不正です。
                myBinaryReader.Close()
                myMessageBox.ShowErrorMsg("Message_FailedFileFormat", "")
                Exit Sub
            End If

            bytesData = myBinaryReader.ReadBytes(myFileStream.Length)
            myBinaryReader.Close()

            'Photoを選択していないパラメータ
            myAddressInfo.ImageType = "Photo"
            ' Each byte becomes two uppercase hex digits, so bytes 0x0A and 0xFF become "0AFF",
            ' and a 6966-byte file becomes 13932 characters.
            myAddressInfo.PhotoData = byteArrayToHexString(bytesData)

            pctImage.Visible = True

            mySelectPic = True
            ' The preview is loaded from the chosen file, while the entry keeps only the hex copy.
            pctImage.Load(myFilePictureName)
        End Sub

        ''' <summary>
        ''' OK ボタンClickイベント
        ''' </summary>
        ''' <remarks>
        ''' The chosen button decides the image type of the entry. A choice without an icon or a
        ''' photo picked shows the not-selected message and keeps the dialog open; with neither
        ''' button chosen the entry keeps the type it came with.
        ''' </remarks>
        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
            If rdbIcon.Checked Then
                If Not mySelectIcon Then
                    myMessageBox.ShowErrorMsg("Message_IconNotSelect", "")
                    Exit Sub
                End If
                myAddressInfo.ImageType = "Icon"
            ElseIf rdbPic.Checked Then
                If Not mySelectPic Then
                    myMessageBox.ShowErrorMsg("Message_IconNotSelect", "")
                    Exit Sub
                End If
                myAddressInfo.ImageType = "Photo"
            Else
                myAddressInfo.ImageType = myDefaultImageType
            End If
            ' Setting DialogResult closes the modal form; each validation failure above exits
            ' before reaching this line, which keeps the form open.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End Sub

        Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
            ' Only sets the result; any image already written to the entry by the icon or photo
            ' buttons stays on it.
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        End Sub

#End Region

#Region "Util"
        ''' <summary>
        ''' Converts an array of bytes to a string of hex characters. 
        ''' </summary>
        ''' <param name="arr">source array of bytes</param>
        ''' <returns>string of hex characters</returns>
        Private Function byteArrayToHexString(ByVal arr() As Byte) As String
            Dim sb As New System.Text.StringBuilder

            ' A Nothing or empty array yields an empty string rather than throwing.
            If arr Is Nothing OrElse arr.Length = 0 Then Return ""

            For i As Integer = 0 To arr.Length - 1
                ' The "X2" format pads to two digits, so byte 5 becomes "05" and the output length
                ' is always twice the input length.
                sb.Append(arr(i).ToString("X2"))
            Next
            Return sb.ToString
        End Function

        ''' <summary>
        ''' Converts hex character string to byte array. 
        ''' </summary>
        ''' <param name="hexString">the hex string</param>
        ''' <returns>array of bytes, or nothing if error</returns>
        Private Function hexStringToByteArray(ByVal hexString As String) As Byte()
            ' An odd-length string cannot be split into byte pairs, so it returns Nothing instead
            ' of an array.
            If hexString.Length Mod 2 <> 0 Then Return Nothing

            ' The length is even at this point, so the division is exact: "0AFF" gives blen 2.
            Dim blen As Integer = Convert.ToInt32(hexString.Length / 2)
            Dim b(blen - 1) As Byte

            For i As Integer = 0 To blen - 1
                ' Parses each two-character pair, so "0A" becomes 10; any non-hex character makes
                ' Byte.Parse throw a FormatException.
                b(i) = Byte.Parse(hexString.Substring(i * 2, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
            Next

            Return b
        End Function

        ''' <summary>
        ''' 選択されたほうのボタンだけを有効にする
        ''' </summary>
        Private Sub enableControls()
            ' Only the panel for the checked radio button is usable, and with neither checked both
            ' panels stay disabled.
            pnlIcon.Enabled = rdbIcon.Checked
            pnlPic.Enabled = rdbPic.Checked
        End Sub

        ''' <summary>
        ''' Handles both radio buttons, because checking one unchecks the other and both changes
        ''' call for the same update.
        ''' </summary>
        Private Sub rdb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbIcon.CheckedChanged, rdbPic.CheckedChanged

            enableControls()

        End Sub

#End Region

        ''' <summary>
        ''' Runs after the constructor, so imglstIcon and myAddressInfo are already filled. Checking
        ''' a radio button here fires rdb_CheckedChanged, which enables the matching panel.
        ''' </summary>
        Private Sub FWhichIconOrPic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

            If myAddressInfo.ImageType = "Photo" Then
                rdbPic.Checked = True

                '2005/07/19 Photoの復元ロジック
                Dim tmpFilePath As String = myParameterInfo.DataFolderPath & "TmpPhoto.bmp"

                ' Turns the stored hex text back into the original .bmp bytes so they can be
                ' written to disk and shown.
                Dim bytesData() As Byte = hexStringToByteArray(myAddressInfo.PhotoData)

                Try
                    ' Clears any leftover temporary file; a failed delete is ignored because
                    ' FileMode.Create below overwrites the file anyway.
                    If System.IO.File.Exists(tmpFilePath) Then
                        System.IO.File.Delete(tmpFilePath)
                    End If
                Catch exp2 As Exception
                End Try

                Dim myFileStream As FileStream = Nothing
                myFileStream = New FileStream(tmpFilePath, FileMode.Create)
                Try
                    myFileStream.Write(bytesData, 0, bytesData.Length)
                    myFileStream.Close()
                Finally
                    myFileStream = Nothing
                End Try

                Try
                    Me.pctImage.Load(tmpFilePath)
                    ' Set only after a successful load; if the load fails, Photo stays checked but
                    ' OK refuses until a new photo is chosen.
                    mySelectPic = True
                    If System.IO.File.Exists(tmpFilePath) Then
                        System.IO.File.Delete(tmpFilePath)
                    End If
                Catch exp As Exception
                End Try

            ElseIf myAddressInfo.ImageType = "Icon" Then
                rdbIcon.Checked = True

                ' Uses the same one-based mapping as the icon button, so IconID 1 shows the first
                ' image in the list.
                pctImage.Image = imglstIcon.Images(CInt(myAddressInfo.IconID) - 1)
                mySelectIcon = True
            End If


        End Sub

        Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
            ' Opens help through the form's HelpProvider, whose keyword the constructor set.
            CFormUtility.DoShowHelp(Me, Me.HelpProvider1)
        End Sub

    End Class
End Namespace
