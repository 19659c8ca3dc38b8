' Exports user authentication records as a tab-separated text file, with one header row and then
' one row per user whose entry flag is set. The header is built first from localized resource
' text, and then each user's name, optional server name, address, three print limits and
' per-category usage counters are appended in the same column order. Only after at least one row
' exists does it ask the user for a file path and write the buffer. Every outcome, whether no
' data, cancel, success or failure, ends in a message box or a silent return; nothing is returned
' to the caller.
Imports DRADEVIO.bt.psa.v2.Library
Imports DRADEVIO.bt.psa.v2.Library.FileUtility
Imports DRADEVIO.bt.psa.v4.FileImportLib


Imports DRADEVIO.bt.psa.v4.DataObjectV40.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV40.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV40
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library


Imports System.IO
Imports System.Text
Namespace GUI.Main.Controls

    Partial Public Class CFileAccess

#Region " Constructor & Destructor "

#Region " Methods "

#Region " Export Methods "

#Region " SaveTabTextUser "

        ''' <summary>
        ''' Writes the collection to a tab-delimited file chosen by the user. blnAuthTypeServer adds
        ''' a ServerName column in both the header and every row, so the file has 43 columns when it
        ''' is True and 42 when it is False: name, optional server, address, 3 limits, 12 total
        ''' counters, 10 copy counters, 8 print counters and 7 scan/fax counters. The header and the
        ''' data rows must keep the same order, so a column added to one must be added at the same
        ''' position in the other.
        ''' </summary>
        Public Shared Sub SaveTabTextUser(ByVal objUserCollection As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CUserInfoCollection, ByVal objParameterInfo As CParameterInfo, ByVal blnAuthTypeServer As Boolean)
            ' Set only when at least one row is appended. It gates both the "no data" message and
            ' the save dialog, so a header-only file is never written.
            Dim blnHasData As Boolean = False
            ' Declared outside the loop and reused as the For counter. Starting at zero matches
            ' the zero-based Item(intIdx) access below.
            Dim intIdx As Integer = 0
            ' Holds the whole file, header plus rows, in memory until the single write call.
            ' Nothing reaches disk before the save dialog returns a path.
            Dim csvData As New System.Text.StringBuilder
            ' Assigned only from the save dialog. An empty string there means no path was chosen.
            Dim strFileName As String
            ' Created before the Try with the caller's title, so it is available to every message
            ' path inside, including the Catch. Because this line sits outside the Try, an
            ' exception raised here goes to the caller instead of being shown as a system error.
            Dim objMsgBox As New CMessageBox(objParameterInfo.MessageBoxTitle)

            ' Everything from building the header to writing the file is covered by one handler. A
            ' failure at any step, such as a resource lookup, a counter read, the dialog or the
            ' write, skips the completion message and shows the exception text instead.
            Try
                ' Accumulates the header row as plain string concatenation. Each column label is
                ' followed by a tab, and the last label ends with vbCrLf instead, so the header is
                ' one complete line before it is appended to csvData. Counter labels join two or
                ' three resource strings with underscores: category, size (Total or Large) and
                ' color mode, for example TypeCopy_LargeSize_Mono.
                Dim datas As String

                'Insert the data into csv file
                datas = ""
                'column "UserName"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_UserName", "", ""), vbTab)
                'column "ServerName"
                If blnAuthTypeServer Then
                    ' This optional header column must stay in step with the optional ServerName
                    ' value in each row. Both are controlled by the same blnAuthTypeServer flag,
                    ' so header and data shift together.
                    datas = String.Concat(datas, CResource.GetResource("ListColumn_ServerName", "", ""), vbTab)
                End If
                'column "UserAddress"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_UserAddress", "", ""), vbTab)
                'column "File Limit Total" 
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Limit_Total", "", ""), vbTab)
                'column "File Limit Color" 
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Limit_Color", "", ""), vbTab)
                'column "File Limit Bw" 
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Limit_Bw", "", ""), vbTab)

                'column "File Counter Tab TypeTotal_TotalSize_Bw"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_Bw", "", ""), vbTab)
                'column "File Counter Tab TypeTotal_LargeSize_Bw"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_Bw", "", ""), vbTab)
                'column "File Counter Tab TypeTotal_TotalSize_FullColor"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_FullColor", "", ""), vbTab)
                'column "File Counter Tab TypeTotal_LargeSize_FullColor"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_FullColor", "", ""), vbTab)
                'column "File Counter Tab TypeTotal_TotalSize_Mono"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_Mono", "", ""), vbTab)
                'column "File Counter Tab TypeTotal_LargeSize_Mono"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_Mono", "", ""), vbTab)
                'column "File Counter Tab TypeTotal_TotalSize_DoubleColor"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_BiColor", "", ""), vbTab)
                'column "File Counter Tab TypeTotal_LargeSize_DoubleColor"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_BiColor", "", ""), vbTab)
                'column "File Counter Tab TypeTotal_TotalSize_Total"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_Total", "", ""), vbTab)
                'column "File Counter Tab TypeTotal_LargeSize_Total"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_Total", "", ""), vbTab)
                'column "File Counter Tab TypeTotal_Document"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_Document", "", ""), vbTab)
                'column "File Counter Tab TypeTotal_Paper"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_Paper", "", ""), vbTab)
                'column "File Counter Tab TypeCopy_TotalSize_Bw"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypeCopy", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_Bw", "", ""), vbTab)
                'column "File Counter Tab TypeCopy_LargeSize_Bw"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypeCopy", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_Bw", "", ""), vbTab)
                'column "File Counter Tab TypeCopy_TotalSize_FullColor"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypeCopy", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_FullColor", "", ""), vbTab)
                'column "File Counter Tab TypeCopy_LargeSize_FullColor"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypeCopy", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_FullColor", "", ""), vbTab)
                'column "File Counter Tab TypeCopy_TotalSize_Mono"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypeCopy", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_Mono", "", ""), vbTab)
                'column "File Counter Tab TypeCopy_LargeSize_Mono"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypeCopy", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_Mono", "", ""), vbTab)
                'column "File Counter Tab TypeCopy_TotalSize_DoubleColor"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypeCopy", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_BiColor", "", ""), vbTab)
                'column "File Counter Tab TypeCopy_LargeSize_DoubleColor"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypeCopy", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_BiColor", "", ""), vbTab)
                'column "File Counter Tab TypeCopy_TotalSize_Total"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypeCopy", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_Total", "", ""), vbTab)
                'column "File Counter Tab TypeCopy_LargeSize_Total"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypeCopy", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_Total", "", ""), vbTab)
                'column "File Counter Tab TypePrint_TotalSize_Bw"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypePrint", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_Bw", "", ""), vbTab)
                'column "File Counter Tab TypePrint_LargeSize_Bw"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypePrint", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_Bw", "", ""), vbTab)
                'column "File Counter Tab TypePrint_TotalSize_FullColor"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypePrint", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_FullColor", "", ""), vbTab)
                'column "File Counter Tab TypePrint_LargeSize_FullColor"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypePrint", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_FullColor", "", ""), vbTab)
                'column "File Counter Tab TypePrint_TotalSize_DoubleColor"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypePrint", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_BiColor", "", ""), vbTab)
                'column "File Counter Tab TypePrint_LargeSize_DoubleColor"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypePrint", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_BiColor", "", ""), vbTab)
                'column "File Counter Tab TypePrint_TotalSize_Total"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypePrint", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_Total", "", ""), vbTab)
                'column "File Counter Tab TypePrint_LargeSize_Total"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypePrint", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_Total", "", ""), vbTab)
                'column "File Counter Tab TypeScanFax_TotalSize_Bw"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypeScanFax", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_Bw", "", ""), vbTab)
                'column "File Counter Tab TypeScanFax_LargeSize_Bw"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypeScanFax", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_Bw", "", ""), vbTab)
                'column "File Counter Tab TypeScanFax_TotalSize_Color"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypeScanFax", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_Color", "", ""), vbTab)
                'column "File Counter Tab TypeScanFax_LargeSize_Color"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypeScanFax", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_Color", "", ""), vbTab)
                'column "File Counter Tab TypeScanFax_TotalSize_Read"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypeScanFax", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_Read", "", ""), vbTab)
                'column "File Counter Tab TypeScanFax_LargeSize_Read"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypeScanFax", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_Read", "", ""), vbTab)
                'column "File Counter Tab TypeScanFax_FaxSend"
                datas = String.Concat(datas, CResource.GetResource("ListColumn_File_Counter_Tab_TypeScanFax", "", ""), "_", _
                                           CResource.GetResource("ListColumn_File_Counter_Tab_FaxSend", "", ""), vbCrLf)

                ' The header goes into the buffer unconditionally. When no user qualifies, it is
                ' simply discarded along with the buffer because the method returns before saving.
                csvData.Append(datas)

                ' An empty collection skips the loop entirely and leaves blnHasData False, which
                ' leads to the "no data" message rather than an empty file.
                With objUserCollection
                    If .Count > 0 Then
                        ' Users are written in collection order. No sorting or de-duplication is
                        ' done, so two entries with the same user name produce two rows.
                        For intIdx = 0 To .Count - 1
                            ' Each element is read by index from the collection. The counters and
                            ' settings used below are reached through its AuthUserSetting and
                            ' AuthCounter members.
                            Dim objTmpUserInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CUserInfo = .Item(intIdx)
                            ' Only entries whose IsEntry is True produce a row. Entries with
                            ' IsEntry False are skipped without any placeholder line, so the row
                            ' count can be lower than .Count.
                            If objTmpUserInfo.IsEntry Then
                                'Insert user data into csv file
                                csvData.Append(String.Concat(objTmpUserInfo.AuthUserSetting.UserName, vbTab))
                                ' Uses the same flag as the header so that the ServerName value
                                ' lands under the ServerName label. For example, with the flag
                                ' False, the second field of each row is the address.
                                If blnAuthTypeServer Then
                                    ' Values are written as they come from the user settings, with
                                    ' no quoting or escaping. The tab character is the only
                                    ' delimiter between fields.
                                    csvData.Append(String.Concat(objTmpUserInfo.AuthUserSetting.ServerName, vbTab))
                                End If
                                ' Address is always written and sits third when ServerName is
                                ' present, or second when it is absent.
                                csvData.Append(String.Concat(objTmpUserInfo.AuthUserSetting.Address, vbTab))
                                ' Each of the three limit columns shows the numeric limit only
                                ' when its IsLimitOn is True. Otherwise it shows the localized
                                ' No_Limit_Setting text, so the column can mix numbers and words.
                                ' Example: TotalPrint on with Limit 500 and ColorPrint off gives
                                ' "500<tab><No_Limit_Setting text><tab>".
                                If objTmpUserInfo.AuthUserSetting.TotalPrint.IsLimitOn Then
                                    ' String.Concat converts Limit to its text form before adding
                                    ' the tab separator.
                                    csvData.Append(String.Concat(objTmpUserInfo.AuthUserSetting.TotalPrint.Limit, vbTab))
                                Else
                                    ' The fallback text is fetched from resources on every row and
                                    ' every column, so its wording follows the current resource
                                    ' language.
                                    csvData.Append(String.Concat(CResource.GetResource("No_Limit_Setting", "", ""), vbTab))
                                End If
                                ' The header order for the limits is Total, Color, Bw, so
                                ' ColorPrint must stay second among the three.
                                If objTmpUserInfo.AuthUserSetting.ColorPrint.IsLimitOn Then
                                    csvData.Append(String.Concat(objTmpUserInfo.AuthUserSetting.ColorPrint.Limit, vbTab))
                                Else
                                    csvData.Append(String.Concat(CResource.GetResource("No_Limit_Setting", "", ""), vbTab))
                                End If
                                ' BwPrint fills the third limit column, under the File_Limit_Bw
                                ' label.
                                If objTmpUserInfo.AuthUserSetting.BwPrint.IsLimitOn Then
                                    csvData.Append(String.Concat(objTmpUserInfo.AuthUserSetting.BwPrint.Limit, vbTab))
                                Else
                                    csvData.Append(String.Concat(CResource.GetResource("No_Limit_Setting", "", ""), vbTab))
                                End If
                                ' These twelve values match the twelve TypeTotal header columns in
                                ' order: Bw, Large Bw, FullColor, Large FullColor, Mono, Large
                                ' Mono, BiColor, Large BiColor, Total, Large Total, Document,
                                ' Paper. Each value is read from TotalCounterList by a string key,
                                ' and whatever GetCounterValue returns is written as text.
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.TotalCounterList.GetCounterValue("Bw"), vbTab))
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.TotalCounterList.GetCounterValue("BwLarge"), vbTab))
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.TotalCounterList.GetCounterValue("FullColor"), vbTab))
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.TotalCounterList.GetCounterValue("FullColorLarge"), vbTab))
                                ' The key here is "MonoColor", while the header label uses the
                                ' Mono resource. The lookup depends on this exact key string, not
                                ' on the label.
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.TotalCounterList.GetCounterValue("MonoColor"), vbTab))
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.TotalCounterList.GetCounterValue("MonoColorLarge"), vbTab))
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.TotalCounterList.GetCounterValue("BiColor"), vbTab))
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.TotalCounterList.GetCounterValue("BiColorLarge"), vbTab))
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.TotalCounterList.GetCounterValue("Total"), vbTab))
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.TotalCounterList.GetCounterValue("TotalLarge"), vbTab))
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.TotalCounterList.GetCounterValue("Document"), vbTab))
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.TotalCounterList.GetCounterValue("Paper"), vbTab))
                                ' These ten CopyCounterList values line up with the ten TypeCopy
                                ' header columns. There are no Document or Paper columns in this
                                ' category.
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.CopyCounterList.GetCounterValue("Bw"), vbTab))
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.CopyCounterList.GetCounterValue("BwLarge"), vbTab))
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.CopyCounterList.GetCounterValue("FullColor"), vbTab))
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.CopyCounterList.GetCounterValue("FullColorLarge"), vbTab))
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.CopyCounterList.GetCounterValue("MonoColor"), vbTab))
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.CopyCounterList.GetCounterValue("MonoColorLarge"), vbTab))
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.CopyCounterList.GetCounterValue("BiColor"), vbTab))
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.CopyCounterList.GetCounterValue("BiColorLarge"), vbTab))
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.CopyCounterList.GetCounterValue("Total"), vbTab))
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.CopyCounterList.GetCounterValue("TotalLarge"), vbTab))
                                ' PrintCounterList has eight columns. Mono is absent from both the
                                ' header and these keys, so Bw/FullColor is followed directly by
                                ' BiColor.
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.PrintCounterList.GetCounterValue("Bw"), vbTab))
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.PrintCounterList.GetCounterValue("BwLarge"), vbTab))
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.PrintCounterList.GetCounterValue("FullColor"), vbTab))
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.PrintCounterList.GetCounterValue("FullColorLarge"), vbTab))
                                ' This BiColor pair follows the FullColor pair in both the header
                                ' and the row for the print category.
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.PrintCounterList.GetCounterValue("BiColor"), vbTab))
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.PrintCounterList.GetCounterValue("BiColorLarge"), vbTab))
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.PrintCounterList.GetCounterValue("Total"), vbTab))
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.PrintCounterList.GetCounterValue("TotalLarge"), vbTab))
                                ' The seven ScanFax values use keys that differ from the other
                                ' categories, for example PrintTotalBw and DocumentReadTotal. They
                                ' map in order to the TypeScanFax header labels Bw, Color, Read
                                ' (each with Total and Large) and FaxSend.
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.ScanFaxCounterList.GetCounterValue("PrintTotalBw"), vbTab))
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.ScanFaxCounterList.GetCounterValue("PrintLargeBw"), vbTab))
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.ScanFaxCounterList.GetCounterValue("PrintTotalColor"), vbTab))
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.ScanFaxCounterList.GetCounterValue("PrintLargeColor"), vbTab))
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.ScanFaxCounterList.GetCounterValue("DocumentReadTotal"), vbTab))
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.ScanFaxCounterList.GetCounterValue("DocumentReadLarge"), vbTab))
                                ' The last field ends with vbCrLf instead of a tab. This closes
                                ' the row the same way the header's FaxSend label closes the
                                ' header line.
                                csvData.Append(String.Concat(objTmpUserInfo.AuthCounter.ScanFaxCounterList.GetCounterValue("FaxSend"), vbCrLf))
                                ' Set inside the IsEntry branch, so it reflects rows actually
                                ' written, not just a non-empty collection.
                                blnHasData = True
                            End If
                            ' Clears only the local reference at the end of each iteration. The
                            ' element itself stays in the caller's collection.
                            objTmpUserInfo = Nothing
                        Next
                    End If
                End With

                'If not data save ,skip
                If Not blnHasData Then
                    ' Shown when the collection is empty or no element has IsEntry set. The return
                    ' that follows leaves before the save dialog, so no file is created.
                    objMsgBox.ShowMsgWithProduct("Error_NoDataSaving", MessageBoxButtons.OK)
                    ' Returning inside the Try still runs the Finally block below.
                    Return
                End If

                'Select file location for saving 
                strFileName = OpenSaveFileDialog(String.Concat(CResource.GetResource("FileItem_User", "", ""), "_", _
                                                               GetTimeStamp(), ".txt"), _
                                                 String.Concat(CResource.GetResource("FileType_UserData", "", ""), "|*.txt"), objMsgBox)
                'If not selected any folder ,exit
                If strFileName = "" Then Return

                ' Encoding.Default is the system ANSI code page on .NET Framework, so user names
                ' or resource text outside that code page may not be stored as typed. If this
                ' write throws, the catch below skips the completion message and shows the error
                ' text instead.
                CTextUtility.WriteStringBuilderFile(strFileName, csvData, System.Text.Encoding.Default)

                ' Reached only after the write call returns without an exception, so this message
                ' confirms that the file was written.
                objMsgBox.ShowMsgWithProduct("Message_CompleteCreateTabTextFile", MessageBoxButtons.OK)
            Catch ex As Exception
                ' Shows only the exception's Message text. Any exception from the Try body ends
                ' here, and the method then returns normally to the caller.
                objMsgBox.ShowSystemErrorMsg(ex.Message)
            Finally
                ' Runs on every path out of the Try, including the early returns. It only drops
                ' the local references; nothing here closes a file, because the write helper
                ' receives the path rather than an open stream.
                csvData = Nothing
                objMsgBox = Nothing
            End Try
        End Sub
#End Region

#End Region

#End Region

#End Region

    End Class
End Namespace
