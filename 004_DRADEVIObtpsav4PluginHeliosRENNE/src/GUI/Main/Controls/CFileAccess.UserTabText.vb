' Exports the entered users of a user collection as a UTF-8 tab-separated text file: one header
' row of localized column titles, then one row per entered user holding name, optional server
' name, address, three print limits and a fixed sequence of counter values. SaveTabTextUser builds
' the whole text in memory first and stops with a message if no user qualified. Only then does it
' ask for a target path through OpenSaveFileDialog, which handles its own overwrite confirmation,
' and write the file. GetTimeStamp supplies the digit suffix of the suggested file name. Header
' and data rows are built by two separate hand-written sequences, so their column order must be
' kept identical by hand.
Imports System.IO
Imports DRADEVIO.bt.psa.v4.DataObjectInterface
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
Imports DRADEVIO.bt.psa.v2.Library.FileUtility
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Common

Namespace GUI.Main.Controls
    Partial Public Class CFileAccess
        ''' <summary>
        ''' Writes 43 columns per line, or 44 when blnAuthTypeServer adds the server column. These
        ''' are user name, address, three limits and 38 counters: 9 total, 3 copy, 3 print, 6
        ''' scan/fax and 17 other. Adding, removing or reordering a column means changing both the
        ''' header block and the per-user block in the same position.
        ''' </summary>
        Public Shared Sub SaveTabTextUser(ByVal objUserCollection As CUserInfoCollection, _
                                            ByVal objParameterInfo As CParameterInfo, _
                                            ByVal blnAuthTypeServer As Boolean)

            ' The builder holds the complete file text until the path is known, so nothing touches
            ' disk if the user cancels. The message box object carries the title for the no-data,
            ' overwrite and completion messages and is passed on to OpenSaveFileDialog.
            Dim sbFileData As New System.Text.StringBuilder
            Dim objMessageBox As New CMessageBox(objParameterInfo.MessageBoxTitle)

            ' Index into objUserCollection for the row loop below.
            Dim i As Integer

            ' Whether any user data was added
            Dim blnSaveData As Boolean = False

            ' Any exception from resource lookup, reading the collection, the dialog or the file
            ' write ends up in the Catch below. It is shown as an error box, and the method still
            ' returns normally to its caller.
            Try
                ' Header line of user list
                Dim strUserData As String = ""

                ' Each header title is a localized resource text followed by a tab, except the
                ' very last one, which ends the line with a newline instead.
                strUserData &= CResource.GetResource("ListColumn_UserName", "", "") & vbTab
                ' The server column is optional and gated by the same flag as the server value in
                ' each data row. A header and row built with different settings would shift every
                ' later column by one.
                If blnAuthTypeServer Then
                    strUserData &= CResource.GetResource("ListColumn_ServerName", "", "") & vbTab
                End If
                strUserData &= CResource.GetResource("ListColumn_UserAddress", "", "") & vbTab
                strUserData &= CResource.GetResource("ListColumn_File_Limit_Total", "", "") & vbTab
                strUserData &= CResource.GetResource("ListColumn_File_Limit_Color", "", "") & vbTab
                strUserData &= CResource.GetResource("ListColumn_File_Limit_Bw", "", "") & vbTab

                ' Counter titles are composed as category, measure and unit joined by "_". For
                ' example, TypeTotal, TotalSize and Bw give one title, which is filled by the
                ' TotalCounterList value keyed "Bw" in the data rows.
                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_Bw", "", "") & vbTab

                ' LargeSize with Bw under a category is filled by the counter keyed "BwLarge" for
                ' the total, copy and print groups.
                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_Bw", "", "") & vbTab

                ' Document through BlackPrintPaper complete the nine total-group titles. They
                ' match, one for one and in order, the nine TotalCounterList keys read per user.
                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_Document", "", "") & vbTab


                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_Paper", "", "") & vbTab


                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_DuplexTotal", "", "") & vbTab

                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_PrintPageTotal", "", "") & vbTab

                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_SingleDoublePrintColorPaper", "", "") & vbTab

                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_FullColorPrintPaper", "", "") & vbTab

                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_BlackPrintPaper", "", "") & vbTab


                ' The copy group has three columns, matching the three CopyCounterList reads: Bw,
                ' BwLarge and BlackPrintPaper.
                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeCopy", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_Bw", "", "") & vbTab

                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeCopy", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_Bw", "", "") & vbTab

                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeCopy", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_BlackPrintPaper", "", "") & vbTab

                ' The print group has the same three-column layout as the copy group and is filled
                ' from PrintCounterList with the same three keys.
                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypePrint", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_Bw", "", "") & vbTab

                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypePrint", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_Bw", "", "") & vbTab

                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypePrint", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_BlackPrintPaper", "", "") & vbTab


                ' Scan/fax titles do not reuse the Bw and BwLarge keys. TotalSize_Bw maps to
                ' "PrintTotalBw" and LargeSize_Bw maps to "PrintLargeBw".
                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeScanFax", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_Bw", "", "") & vbTab

                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeScanFax", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_Bw", "", "") & vbTab

                ' Titles using the Read unit map to the document-read counters. TotalSize_Read is
                ' filled by "DocumentReadTotal" and LargeSize_Read by "DocumentReadLarge".
                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeScanFax", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_Read", "", "") & vbTab

                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeScanFax", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_Read", "", "") & vbTab

                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeScanFax", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_FaxSend", "", "") & vbTab

                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeScanFax", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_BlackPrintPaper", "", "") & vbTab

                ' The other group lists fourteen paper-size titles and then three N-in-1 titles.
                ' Each title's suffix matches the OtherCounterList key used in the data rows, for
                ' example PaperSizeA3 to "PaperSizeA3".
                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_PaperSizeA3", "", "") & vbTab

                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_PaperSizeA4", "", "") & vbTab

                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_PaperSizeB4", "", "") & vbTab

                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_PaperSizeB5", "", "") & vbTab

                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_PaperSizeStatement", "", "") & vbTab

                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_PaperSizeLetter", "", "") & vbTab
                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_PaperSizeLegal", "", "") & vbTab

                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_PaperSizeLedger", "", "") & vbTab

                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_PaperSizeJapaneseDoublePostCard", "", "") & vbTab

                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_PaperSizeIn8x10", "", "") & vbTab

                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_PaperSizeIn8_1_2x12_11_16", "", "") & vbTab

                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_PaperSizeIn8x10_1_2", "", "") & vbTab

                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_PaperSizeLong", "", "") & vbTab

                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" & _
                                CResource.GetResource("ListColumn_File_Counter_Tab_PaperSizeOther", "", "") & vbTab

                ' The three N-in-1 titles close the header. They are filled by the keys Nin12in1,
                ' Nin14in1 and Nin1Other.
                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" & _
                CResource.GetResource("ListColumn_File_Counter_Tab_Nin12in1", "", "") & vbTab
                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" & _
                CResource.GetResource("ListColumn_File_Counter_Tab_Nin14in1", "", "") & vbTab
                ' Ends the header line with Environment.NewLine rather than a tab, so no line
                ' carries a trailing tab.
                strUserData &= CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" & _
                CResource.GetResource("ListColumn_File_Counter_Tab_Nin1Other", "", "") & Environment.NewLine

                ' The header is always built and appended, even when no user qualifies. In that
                ' case it is simply discarded when the method exits at the no-data check.
                sbFileData.Append(strUserData)

                ' Get tab text data of user list grid
                ' Add the row item to string builder
                If objUserCollection.Count > 0 Then
                    ' Runs from 0 to Count - 1. It is guarded by the Count check above, so an
                    ' empty collection produces only the header and falls through to the no-data
                    ' message.
                    For i = 0 To objUserCollection.Count - 1
                        ' Only users flagged IsEntry produce a row. Skipped users leave no blank
                        ' line, so row positions in the file need not match collection indices.
                        If objUserCollection(i).IsEntry Then
                            ' Name, optional server name and address are written as stored. The
                            ' server value is appended under the same flag as its header column.
                            sbFileData.Append(objUserCollection(i).AuthUserSetting.UserName & vbTab)
                            If blnAuthTypeServer Then
                                sbFileData.Append(objUserCollection(i).AuthUserSetting.ServerName & vbTab)
                            End If
                            sbFileData.Append(objUserCollection(i).AuthUserSetting.Address & vbTab)

                            ' Add Limit file line over here

                            If objUserCollection(i).AuthUserSetting.TotalPrint.IsLimitOn Then
                                ' A limit value is written only when IsLimitOn is set. Otherwise
                                ' the localized No_Limit_Setting text fills the cell, so a limit
                                ' column can mix numbers and text.
                                sbFileData.Append(objUserCollection(i).AuthUserSetting.TotalPrint.Limit.ToString & vbTab)
                            Else
                                sbFileData.Append(CResource.GetResource("No_Limit_Setting", "", "") & vbTab)
                            End If

                            ' The colour limit follows the same rule as the total limit: the
                            ' numeric Limit when IsLimitOn, otherwise the localized no-limit text.
                            If objUserCollection(i).AuthUserSetting.ColorPrint.IsLimitOn Then
                                sbFileData.Append(objUserCollection(i).AuthUserSetting.ColorPrint.Limit.ToString & vbTab)
                            Else
                                sbFileData.Append(CResource.GetResource("No_Limit_Setting", "", "") & vbTab)
                            End If

                            ' The black-and-white limit is the third of the three limit columns,
                            ' in the same order as the header's Total, Color and Bw limit titles.
                            If objUserCollection(i).AuthUserSetting.BwPrint.IsLimitOn Then
                                sbFileData.Append(objUserCollection(i).AuthUserSetting.BwPrint.Limit.ToString & vbTab)
                            Else
                                sbFileData.Append(CResource.GetResource("No_Limit_Setting", "", "") & vbTab)
                            End If

                            ' Add Counter file line over here

                            sbFileData.Append(objUserCollection(i).AuthCounter.TotalCounterList.GetCounterValue("Bw") & vbTab)
                            ' Together with the "Bw" value appended just above, these reads fill
                            ' the nine TypeTotal columns in header order. Each value is
                            ' concatenated as whatever GetCounterValue returns, followed by a tab.
                            sbFileData.Append(objUserCollection(i).AuthCounter.TotalCounterList.GetCounterValue("BwLarge") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.TotalCounterList.GetCounterValue("Document") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.TotalCounterList.GetCounterValue("Paper") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.TotalCounterList.GetCounterValue("DuplexTotal") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.TotalCounterList.GetCounterValue("PrintPageTotal") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.TotalCounterList.GetCounterValue("SingleDoublePrintColorPaper") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.TotalCounterList.GetCounterValue("FullColorPrintPaper") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.TotalCounterList.GetCounterValue("BlackPrintPaper") & vbTab)

                            ' The three copy values use the keys Bw, BwLarge and BlackPrintPaper,
                            ' in the same order as the three TypeCopy titles.
                            sbFileData.Append(objUserCollection(i).AuthCounter.CopyCounterList.GetCounterValue("Bw") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.CopyCounterList.GetCounterValue("BwLarge") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.CopyCounterList.GetCounterValue("BlackPrintPaper") & vbTab)

                            ' The three print values use the same keys and order as the copy
                            ' values, matching the three TypePrint titles.
                            sbFileData.Append(objUserCollection(i).AuthCounter.PrintCounterList.GetCounterValue("Bw") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.PrintCounterList.GetCounterValue("BwLarge") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.PrintCounterList.GetCounterValue("BlackPrintPaper") & vbTab)

                            ' The scan/fax keys differ from the copy and print groups. The order
                            ' is total print, large print, document-read total, document-read
                            ' large, fax send and black print paper, as in the six TypeScanFax
                            ' titles.
                            sbFileData.Append(objUserCollection(i).AuthCounter.ScanFaxCounterList.GetCounterValue("PrintTotalBw") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.ScanFaxCounterList.GetCounterValue("PrintLargeBw") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.ScanFaxCounterList.GetCounterValue("DocumentReadTotal") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.ScanFaxCounterList.GetCounterValue("DocumentReadLarge") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.ScanFaxCounterList.GetCounterValue("FaxSend") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.ScanFaxCounterList.GetCounterValue("BlackPrintPaper") & vbTab)

                            ' The seventeen other-group values run through fourteen paper sizes
                            ' and then three N-in-1 keys. Each key equals the suffix of the
                            ' matching header resource name.
                            sbFileData.Append(objUserCollection(i).AuthCounter.OtherCounterList.GetCounterValue("PaperSizeA3") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.OtherCounterList.GetCounterValue("PaperSizeA4") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.OtherCounterList.GetCounterValue("PaperSizeB4") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.OtherCounterList.GetCounterValue("PaperSizeB5") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.OtherCounterList.GetCounterValue("PaperSizeStatement") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.OtherCounterList.GetCounterValue("PaperSizeLetter") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.OtherCounterList.GetCounterValue("PaperSizeLegal") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.OtherCounterList.GetCounterValue("PaperSizeLedger") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.OtherCounterList.GetCounterValue("PaperSizeJapaneseDoublePostCard") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.OtherCounterList.GetCounterValue("PaperSizeIn8x10") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.OtherCounterList.GetCounterValue("PaperSizeIn8_1_2x12_11_16") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.OtherCounterList.GetCounterValue("PaperSizeIn8x10_1_2") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.OtherCounterList.GetCounterValue("PaperSizeLong") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.OtherCounterList.GetCounterValue("PaperSizeOther") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.OtherCounterList.GetCounterValue("Nin12in1") & vbTab)
                            sbFileData.Append(objUserCollection(i).AuthCounter.OtherCounterList.GetCounterValue("Nin14in1") & vbTab)
                            ' The final counter ends the row with a newline, mirroring the header,
                            ' so every written user occupies exactly one line.
                            sbFileData.Append(objUserCollection(i).AuthCounter.OtherCounterList.GetCounterValue("Nin1Other") & Environment.NewLine)

                            ' Set only after a complete row has been appended. Once any entered
                            ' user is written, the file will be saved even if later users are
                            ' skipped.
                            blnSaveData = True
                        End If
                    Next
                End If

                ' With no entered user there is nothing but the header. The method shows the
                ' product message and returns before any dialog opens or any file is written.
                If blnSaveData = False Then

                    ' Display the user data not found.
                    objMessageBox.ShowMsgWithProduct("Error_NoDataSaving", MessageBoxButtons.OK)
                    Exit Sub
                End If

                ' Declare a local variable
                Dim strFileName As String

                ' Opens the save file dialog box and display fullpath file name
                strFileName = OpenSaveFileDialog(CResource.GetResource("FileItem_User", "", "") & "_" & GetTimeStamp() & ".txt", CResource.GetResource("FileType_UserData", "", "") & "|*.txt", objMessageBox)
                ' An empty path covers both a cancelled dialog and a declined overwrite. In either
                ' case the built text is dropped and no completion message appears.
                If strFileName = "" Then
                    ' No file was chosen. So, exit sub.
                    Exit Sub
                End If

                ' Write data to text file
                CTextUtility.WriteStringBuilderFile(strFileName, sbFileData, System.Text.Encoding.UTF8)

                ' Display the export user file data complete successfuly message
                objMessageBox.ShowMsgWithProduct("Message_CompleteCreateTabTextFile", MessageBoxButtons.OK)

            Catch ex As Exception
                ' Uses MessageBox directly with the parameter title and an error icon, showing the
                ' raw exception message rather than a product resource text.
                MessageBox.Show(ex.Message, objParameterInfo.MessageBoxTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                ' The Finally block also runs on the Exit Sub paths above, so the references are
                ' cleared however the method leaves.
                sbFileData = Nothing
                objMessageBox = Nothing

            End Try
        End Sub

        ''' <summary>
        ''' Return current timestamp of system
        ''' </summary>
        ''' <returns>Current time stamp</returns>
        ''' <remarks></remarks>
        Private Shared Function GetTimeStamp() As String
            ' DateTime.Now is read once so that every component comes from the same instant.
            ' Separate reads could straddle a second or minute boundary.
            Dim dtmCurDate As DateTime = DateTime.Now
            Dim strTimeStamp As String

            ' Concatenates year, month, day, hour, minute and second. Every part except the year
            ' is left-padded to two digits, for example month 3 becomes "03" and hour 9 becomes
            ' "09". A four-digit year therefore yields 14 digits that sort chronologically.
            strTimeStamp = dtmCurDate.Year.ToString & dtmCurDate.Month.ToString.PadLeft(2, "0"c) & _
                        dtmCurDate.Day.ToString.PadLeft(2, "0"c) & dtmCurDate.Hour.ToString.PadLeft(2, "0"c) & _
                        dtmCurDate.Minute.ToString.PadLeft(2, "0"c) & dtmCurDate.Second.ToString.PadLeft(2, "0"c)

            Return strTimeStamp
        End Function

        ''' <summary>
        ''' Open save file dialog.
        ''' </summary>
        ''' <param name="strFileName">The file name to be saved.</param>
        ''' <param name="strFilter">File type filter.</param>
        ''' <returns>Return fullpath file name</returns>
        ''' <remarks></remarks>
        Public Overloads Shared Function OpenSaveFileDialog(ByVal strFileName As String, ByVal strFilter As String, ByVal objMessageBox As CMessageBox) As String
            ' Stays empty unless a path is accepted. The dialog's built-in overwrite prompt is
            ' turned off below, so an existing file is confirmed through the product's own yes/no
            ' message instead.
            Dim strFullPathName As String = ""

            ' Create save file dialog
            Dim objSaveFileDialog As New SaveFileDialog()

            ' Initial file name
            objSaveFileDialog.FileName = strFileName

            ' Initial file filter on dialog box
            objSaveFileDialog.Filter = strFilter

            ' Does not auto check to overwrite existing file
            objSaveFileDialog.OverwritePrompt = False

            ' Display save file dialog
            If objSaveFileDialog.ShowDialog() = DialogResult.OK Then
                ' Checking whether file exist.
                If System.IO.File.Exists(objSaveFileDialog.FileName) Then
                    ' Show message to check user whether overwrite the existing file
                    If objMessageBox.ShowYesNoMsg("Message_FileExists") = DialogResult.Yes Then
                        ' If user select yes, set file name for returning value
                        strFullPathName = objSaveFileDialog.FileName
                    End If
                Else
                    ' Set file name for returning value
                    strFullPathName = objSaveFileDialog.FileName
                End If
            End If

            ' Dispose save file dialog
            objSaveFileDialog.Dispose()

            ' Returns the chosen full path, or an empty string if the dialog was not confirmed
            ' with OK or the user did not answer Yes to overwriting. The dialog is disposed before
            ' returning on every path.
            Return strFullPathName
        End Function

    End Class
End Namespace
