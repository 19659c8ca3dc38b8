' Exports per-track limit settings and usage counters as a tab-separated text file chosen by the
' user. A header row is built from localized resource strings, then one data row is added for each
' track flagged as an entry, all into a single in-memory buffer. The save dialog runs only after
' at least one data row exists, and the file is written only when the dialog returns a path. The
' leading columns of the header and of every row both depend on whether the track mode type is
' "Password", so both must be kept in step when the layout changes.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports System.Text
Imports DRADEVIO.bt.psa.v2.Library
Imports H10301Import

Namespace GUI.Main.Controls
    Partial Public Class CFileAccess

        ''' <summary>
        ''' Trackデータタブテキスト保存
        ''' </summary>
        Public Shared Sub SaveTabTextTrack(ByVal objTrackCollection As CTrackInfoCollection, ByVal objParameterInfo As CParameterInfo, ByVal objAuthSetting As CAuthSetting)
            ' Holds the whole export, header and rows, in memory. Nothing reaches disk until the
            ' user has picked a path, so an early exit leaves no file behind.
            Dim strSaveTextBuffer As StringBuilder = New StringBuilder()
            ' This one message box object is used for the no-data error, the completion notice and
            ' the error of a failed step, so all carry the same title.
            Dim objMsg As CMessageBox = New CMessageBox(objParameterInfo.MessageBoxTitle)
            ' Used only as the index of the loop over the track collection.
            Dim i As Integer
            ' Set only when at least one entry track has been appended as a row. It decides
            ' between the no-data error and the save dialog, so a collection with items but no
            ' entries counts as empty.
            Dim bDataSaving As Boolean = False

            ' Any exception in the steps below ends the method with an error message. The completion
            ' notice at the end is reached only if every earlier step returns normally.
            Try
                '--- title ---------------------------------------------------------
                If objAuthSetting.TrackMode.TrackType = "Password" Then
                    ' Password mode puts two leading columns in the header. Each data row fills
                    ' them with the track password and then the track info text, so the file-name
                    ' header column sits above the info value.
                    strSaveTextBuffer.Append(CResource.GetResource("ListColumn_TrackPassword") + Constants.vbTab + CResource.GetResource("ListColumn_File_Name") + Constants.vbTab)
                Else
                    ' Other modes put a single name column first, so each row has one field fewer
                    ' than in password mode.
                    strSaveTextBuffer.Append(CResource.GetResource("ListColumn_TrackName") + Constants.vbTab)
                End If

                ' The 40 header columns after the leading ones are gathered in this string and
                ' then appended in one call. Their order must match, one for one, the value
                ' appends in the data loop below.
                Dim strTemp As String = ""
                ' The first three columns are the total, color and black-and-white limits. In the
                ' data loop each becomes either the limit value or the localized no-limit text.
                strTemp += CResource.GetResource("ListColumn_File_Limit_Total") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Limit_Color") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Limit_Bw") + Constants.vbTab
                ' Counter headers join three resource strings with underscores: category, size and
                ' color. For example, TypeTotal + "_" + TotalSize + "_" + Bw heads the column
                ' filled by the total list's "Bw" counter, and the LargeSize variant heads
                ' "BwLarge".
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_Bw") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_Bw") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_FullColor") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_FullColor") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_Mono") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_Mono") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_BiColor") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_BiColor") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_Total") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_Total") + Constants.vbTab
                ' The total category alone ends with two-part Document and Paper columns. That
                ' gives 12 total columns, matching the 12 total-list counters read per row.
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_Document") + vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_Paper") + vbTab
                ' The copy category repeats the total pattern for black-and-white, full color,
                ' mono, bi-color and total, in both sizes, for 10 columns with no Document or
                ' Paper.
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypeCopy") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_Bw") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypeCopy") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_Bw") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypeCopy") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_FullColor") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypeCopy") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_FullColor") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypeCopy") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_Mono") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypeCopy") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_Mono") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypeCopy") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_BiColor") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypeCopy") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_BiColor") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypeCopy") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_Total") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypeCopy") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_Total") + Constants.vbTab
                ' The print category has no mono pair, leaving 8 columns. This matches the print
                ' list reads, which also skip "MonoColor".
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypePrint") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_Bw") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypePrint") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_Bw") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypePrint") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_FullColor") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypePrint") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_FullColor") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypePrint") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_BiColor") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypePrint") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_BiColor") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypePrint") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_Total") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypePrint") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_Total") + Constants.vbTab
                ' The scan/fax category uses its own color set: black-and-white, color and read,
                ' each in both sizes, and finally fax send, for 7 columns.
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypeScanFax") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_Bw") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypeScanFax") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_Bw") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypeScanFax") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_Color") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypeScanFax") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_Color") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypeScanFax") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_Read") + Constants.vbTab
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypeScanFax") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_Read") + Constants.vbTab
                ' The last header column ends with a line break instead of a tab, so the row has
                ' no trailing tab. The last value of each data row does the same.
                strTemp += CResource.GetResource("ListColumn_File_Counter_Tab_TypeScanFax") + "_" + CResource.GetResource("ListColumn_File_Counter_Tab_FaxSend") + vbCrLf
                ' After this append the header row is complete. In password mode it has 42 fields,
                ' 2 leading plus 3 limits plus 12 + 10 + 8 + 7 counters, separated by 41 tabs.
                strSaveTextBuffer.Append(strTemp)

                '--- data ----------------------------------------------------------
                With (objTrackCollection)
                    ' For an empty collection no row is built and the flag stays False, so control
                    ' goes straight to the no-data error.
                    If .Count > 0 Then
                        ' Items are read by index from 0 to Count - 1, so rows appear in
                        ' collection order.
                        For i = 0 To .Count - 1
                            Dim objTrackInfo As CTrackInfo = .Item(i)
                            ' Tracks not flagged as entries produce no row and leave the flag
                            ' unchanged. For example, five items with two entries give the header
                            ' plus two rows.
                            If objTrackInfo.IsEntry Then
                                ' This repeats the header's mode test per row, so the leading
                                ' fields line up with the header columns chosen above.
                                If objAuthSetting.TrackMode.TrackType = "Password" Then
                                    strSaveTextBuffer.Append(objTrackInfo.TrackSetting.TrackPassword + Constants.vbTab)
                                    strSaveTextBuffer.Append(objTrackInfo.TrackSetting.TrackInfo + Constants.vbTab)                        '情報
                                Else
                                    strSaveTextBuffer.Append(objTrackInfo.TrackSetting.TrackName + Constants.vbTab)
                                End If
                                ' When a limit is off, the localized no-limit text fills the
                                ' column in place of a number. The column count stays fixed either
                                ' way.
                                If objTrackInfo.TrackSetting.TotalPrint.IsLimitOn Then
                                    strSaveTextBuffer.Append(objTrackInfo.TrackSetting.TotalPrint.Limit + Constants.vbTab) '制限値
                                Else
                                    strSaveTextBuffer.Append(CResource.GetResource("No_Limit_Setting") + Constants.vbTab)
                                End If
                                If objTrackInfo.TrackSetting.ColorPrint.IsLimitOn Then
                                    strSaveTextBuffer.Append(objTrackInfo.TrackSetting.ColorPrint.Limit + Constants.vbTab)   '制限値
                                Else
                                    strSaveTextBuffer.Append(CResource.GetResource("No_Limit_Setting") + Constants.vbTab)
                                End If
                                If objTrackInfo.TrackSetting.BwPrint.IsLimitOn Then
                                    strSaveTextBuffer.Append(objTrackInfo.TrackSetting.BwPrint.Limit + Constants.vbTab)        '制限値
                                Else
                                    strSaveTextBuffer.Append(CResource.GetResource("No_Limit_Setting") + Constants.vbTab)
                                End If
                                ' The twelve total-list reads follow the header order exactly:
                                ' each color in normal then large size, then Document and Paper.
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.TotalCounterList.GetCounterValue("Bw") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.TotalCounterList.GetCounterValue("BwLarge") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.TotalCounterList.GetCounterValue("FullColor") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.TotalCounterList.GetCounterValue("FullColorLarge") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.TotalCounterList.GetCounterValue("MonoColor") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.TotalCounterList.GetCounterValue("MonoColorLarge") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.TotalCounterList.GetCounterValue("BiColor") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.TotalCounterList.GetCounterValue("BiColorLarge") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.TotalCounterList.GetCounterValue("Total") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.TotalCounterList.GetCounterValue("TotalLarge") + Constants.vbTab)
                                ' Document and Paper exist only in the total list. The copy, print
                                ' and scan/fax lists below have no such columns.
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.TotalCounterList.GetCounterValue("Document") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.TotalCounterList.GetCounterValue("Paper") + Constants.vbTab)
                                ' Copy counters use the same ten keys as the total list, without
                                ' Document and Paper.
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.CopyCounterList.GetCounterValue("Bw") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.CopyCounterList.GetCounterValue("BwLarge") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.CopyCounterList.GetCounterValue("FullColor") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.CopyCounterList.GetCounterValue("FullColorLarge") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.CopyCounterList.GetCounterValue("MonoColor") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.CopyCounterList.GetCounterValue("MonoColorLarge") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.CopyCounterList.GetCounterValue("BiColor") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.CopyCounterList.GetCounterValue("BiColorLarge") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.CopyCounterList.GetCounterValue("Total") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.CopyCounterList.GetCounterValue("TotalLarge") + Constants.vbTab)
                                ' Print counters use eight keys and skip the MonoColor pair,
                                ' matching the eight print header columns.
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.PrintCounterList.GetCounterValue("Bw") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.PrintCounterList.GetCounterValue("BwLarge") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.PrintCounterList.GetCounterValue("FullColor") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.PrintCounterList.GetCounterValue("FullColorLarge") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.PrintCounterList.GetCounterValue("BiColor") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.PrintCounterList.GetCounterValue("BiColorLarge") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.PrintCounterList.GetCounterValue("Total") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.PrintCounterList.GetCounterValue("TotalLarge") + Constants.vbTab)
                                ' Scan/fax counters use their own keys. The PrintTotal/PrintLarge
                                ' pairs fill the black-and-white and color headers, and the
                                ' DocumentRead pair fills the read headers.
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.ScanFaxCounterList.GetCounterValue("PrintTotalBw") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.ScanFaxCounterList.GetCounterValue("PrintLargeBw") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.ScanFaxCounterList.GetCounterValue("PrintTotalColor") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.ScanFaxCounterList.GetCounterValue("PrintLargeColor") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.ScanFaxCounterList.GetCounterValue("DocumentReadTotal") + Constants.vbTab)
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.ScanFaxCounterList.GetCounterValue("DocumentReadLarge") + Constants.vbTab)
                                ' The line break ends the row. The next entry track, if any,
                                ' starts a new line in the buffer.
                                strSaveTextBuffer.Append(objTrackInfo.TrackCounter.ScanFaxCounterList.GetCounterValue("FaxSend") + vbCrLf)
                                ' Set after the row is fully appended. An exception partway
                                ' through a row skips this line and goes to the error message
                                ' instead.
                                bDataSaving = True
                            End If
                            ' Cleared at the end of each pass. The next pass assigns the next item
                            ' at the top of the loop.
                            objTrackInfo = Nothing
                        Next
                    End If
                End With
                ' Reached with the flag False when the collection is empty or has no entry tracks.
                ' The header alone is never saved.
                If bDataSaving = False Then
                    ' Exit Sub inside the Try still runs the Finally block, so the locals are
                    ' cleared on this path too.
                    objMsg.ShowMsgWithProduct("Error_NoDataSaving", Windows.Forms.MessageBoxButtons.OK)
                    Exit Sub
                End If

                ' The suggested file name is the localized track item text, an underscore, the
                ' value from GetTimeStamp and ".txt". The filter string pairs a localized
                ' description with the *.txt pattern, separated by a pipe. The shared message box
                ' is passed into the dialog helper.
                Dim filePath As String = OpenSaveFileDialog(CResource.GetResource("FileItem_Track") + "_" + GetTimeStamp() + ".txt", CResource.GetResource("FileType_TrackData") + "|*.txt", objMsg)

                ' An empty path ends the method without writing anything and without showing
                ' either message.
                If filePath = "" Then Exit Sub

                '--------------------------------------------------------------------------

                FileUtility.CTextUtility.WriteStringBuilderFile(filePath, strSaveTextBuffer, Encoding.Default)

                ' Shown only after the whole buffer has been handed to the writer with
                ' Encoding.Default. Its code page depends on the runtime and the system, so the
                ' same export may differ in bytes between machines.
                objMsg.ShowMsgWithProduct("Message_CompleteCreateTabTextFile", MessageBoxButtons.OK)

            Catch ex As Exception
                ' Failures from building the text, from the dialog helper or from the write all
                ' end here. Only the exception message is shown, with the same title as the other
                ' messages.
                objMsg.ShowSystemErrorMsg(ex.Message)
            Finally
                ' Runs on every exit path, including both early Exit Sub returns and the error
                ' path.
                strSaveTextBuffer = Nothing
                objMsg = Nothing
            End Try
        End Sub
    End Class
End Namespace
