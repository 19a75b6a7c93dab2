' Exports track settings and usage counters as a tab-separated text file. A header row is built
' from localized resource strings, then one row is added for each track whose IsEntry flag is set,
' holding its limits and counter values in the same column order as the headers. Both the header
' and the rows begin with either password and info columns or a single name column, chosen by the
' same TrackType test, so the two must be changed together. If no track produces a row, an error
' message is shown before any file dialog opens. Otherwise the user picks a path, the buffer is
' written as UTF-8, and any exception is reported in a message box.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports System.Windows.Forms
Imports System.Text
Imports System.Xml.XPath
Imports DRADEVIO.bt.psa.v4.SdkLibV719.Web
Imports System.IO
Imports DRADEVIO.bt.psa.v2.Library.FileUtility
Imports DRADEVIO.bt.psa.v4.UtilityLib.Imports
Imports CardReaderLib
Imports CardReaderLibV40
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Setting
Imports pluginAction
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.MultiLanguages

Namespace GUI.Main.Controls

    Partial Public Class CFileAccess

        ''' <summary>
        ''' save Track TabText information
        ''' </summary>
        ''' <param name="objTrackCollection"></param>
        ''' <param name="objParameterInfo"></param>
        ''' <param name="objAuthSetting"></param>
        ''' <remarks></remarks>
        Public Shared Sub SaveTabTextTrack(ByVal objTrackCollection As CTrackInfoCollection,
                                           ByVal objParameterInfo As CParameterInfo, ByVal objAuthSetting As CAuthSetting)

            ' Holds the whole export, header plus every row, in memory; nothing touches the disk
            ' until a path has been chosen and all rows are built.
            Dim csvDeviceList As StringBuilder = New StringBuilder()
            ' The same message box object, with the caller's title, is used for the no-data error,
            ' the save dialog and the completion notice.
            Dim objMsgBox As CMessageBox = New CMessageBox(objParameterInfo.MessageBoxTitle)
            Dim i As Integer
            ' Set only when a row is actually appended, so a collection whose tracks all have
            ' IsEntry false counts as empty even though Count is above zero.
            Dim bTrackUsefg As Boolean = False
            Try

                ' This test must match the one in the row loop; if only one side changed, every
                ' data column would shift one place against its header.
                If objAuthSetting.TrackMode.TrackType = "Password" Then
                    ' In password mode the header has two leading columns, labeled from
                    ' ListColumn_TrackPassword and ListColumn_File_Name; each row fills them with
                    ' TrackPassword and then TrackInfo.
                    csvDeviceList.Append(CResource.GetResource("ListColumn_TrackPassword", "", "") & vbTab & CResource.GetResource("ListColumn_File_Name", "", "") & vbTab)
                Else
                    ' In any other track mode there is a single leading column, filled with
                    ' TrackName in each row.
                    csvDeviceList.Append(CResource.GetResource("ListColumn_TrackName", "", "") & vbTab)
                End If

                ' Collects every header cell after the leading columns: 3 limit columns, 7
                ' copy+print, 3 copy, 3 print, 6 fax/scan and 17 other, which is 39 in all. Each
                ' data row appends exactly 39 matching values.
                Dim strResource As String = ""
                ' Limit
                strResource = strResource & CResource.GetResource("ListColumn_File_Limit_Total", "", "") & vbTab
                ' The three limit headers are in the order total, color, black-and-white, which is
                ' the order of the TotalPrint, ColorPrint and BwPrint checks in the row loop.
                strResource = strResource & CResource.GetResource("ListColumn_File_Limit_Color", "", "") & vbTab
                strResource = strResource & CResource.GetResource("ListColumn_File_Limit_Bw", "", "") & vbTab
                ' Copy+Print
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_Bw", "", "") & vbTab
                ' Compound headers join the resource texts with an underscore. For example, with
                ' resources reading "Total", "Large" and "BW", this cell reads "Total_Large_BW"
                ' and lines up with the BwLarge counter of TotalCounterList.
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_Bw", "", "") & vbTab
                ' Two-part headers have no size or color segment. This one lines up with the
                ' Document counter, and the next four line up with Paper, DuplexTotal,
                ' PrintPageTotal and BlackPrintPaper.
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_Document", "", "") & vbTab
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_Paper", "", "") & vbTab
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_DuplexTotal", "", "") & vbTab
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_PrintPageTotal", "", "") & vbTab
                ' Closes the seven copy+print columns; the row loop reads the same seven keys from
                ' TotalCounterList in this order.
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeTotal", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_BlackPrintPaper", "", "") & vbTab
                ' Copy
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeCopy", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_Bw", "", "") & vbTab
                ' The copy group has only three columns (size/BW, large/BW, black print paper),
                ' and CopyCounterList is read with the keys Bw, BwLarge and BlackPrintPaper to
                ' match.
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeCopy", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_Bw", "", "") & vbTab
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeCopy", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_BlackPrintPaper", "", "") & vbTab

                ' Print
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypePrint", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_Bw", "", "") & vbTab
                ' The print group repeats the three-column shape of the copy group and is filled
                ' from PrintCounterList with the same three keys.
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypePrint", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_Bw", "", "") & vbTab
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypePrint", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_BlackPrintPaper", "", "") & vbTab

                '' Fax / Scan
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeScanFax", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_Bw", "", "") & vbTab
                ' Fax/scan headers are filled from ScanFaxCounterList, whose keys differ from the
                ' header wording: size/BW maps to PrintTotalBw and large/BW maps to PrintLargeBw.
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeScanFax", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_Bw", "", "") & vbTab
                ' The two Read columns map to DocumentReadTotal and DocumentReadLarge in the row
                ' loop.
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeScanFax", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_TotalSize", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_Read", "", "") & vbTab
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeScanFax", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_LargeSize", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_Read", "", "") & vbTab


                ' FaxSend and then BlackPrintPaper finish the six fax/scan columns.
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeScanFax", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_FaxSend", "", "") & vbTab
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeScanFax", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_BlackPrintPaper", "", "") & vbTab

                ' Other
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_PaperSizeA3", "", "") & vbTab
                ' Each paper-size header in this group pairs with an OtherTrackCounterList key of
                ' the same suffix, such as PaperSizeA4, and the order here is the order of the
                ' reads below.
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_PaperSizeA4", "", "") & vbTab
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_PaperSizeB4", "", "") & vbTab
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_PaperSizeB5", "", "") & vbTab
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_PaperSizeStatement", "", "") & vbTab
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_PaperSizeLetter", "", "") & vbTab
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_PaperSizeLegal", "", "") & vbTab
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_PaperSizeLedger", "", "") & vbTab
                ' The header order continues with the Japanese double postcard and the three
                ' inch-based sizes, matching the second block of OtherTrackCounterList reads.
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_PaperSizeJapaneseDoublePostCard", "", "") & vbTab
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_PaperSizeIn8x10", "", "") & vbTab
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_PaperSizeIn8_1_2x12_11_16", "", "") & vbTab
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_PaperSizeIn8x10_1_2", "", "") & vbTab
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_PaperSizeLong", "", "") & vbTab
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_PaperSizeOther", "", "") & vbTab
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_Nin12in1", "", "") & vbTab
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_Nin14in1", "", "") & vbTab
                ' The last header cell ends with a line break instead of a tab, so no line in the
                ' output ends with a trailing tab.
                strResource = strResource & CResource.GetResource("ListColumn_File_Counter_Tab_TypeOther", "", "") & "_" _
                            & CResource.GetResource("ListColumn_File_Counter_Tab_Nin1Other", "", "") & Environment.NewLine

                ' The counter headers are appended only after the leading columns, which keeps the
                ' track identity columns first on every line.
                csvDeviceList.Append(strResource)

                ' With an empty collection nothing is appended, and the flag check below shows the
                ' no-data message.
                If objTrackCollection.Count > 0 Then
                    ' Rows are written in collection order, so the file lists tracks in the order
                    ' the collection holds them.
                    For i = 0 To (objTrackCollection.Count - 1)
                        ' Tracks without IsEntry add no row at all, not even an empty one, and
                        ' they do not set the flag.
                        If objTrackCollection.Item(i).IsEntry Then

                            ' Same mode test as the header, so the leading cells here always line
                            ' up with the leading header cells.
                            If objAuthSetting.TrackMode.TrackType = "Password" Then
                                csvDeviceList.Append(objTrackCollection.Item(i).TrackSetting.TrackPassword & vbTab)
                                ' TrackInfo goes under the column labeled from
                                ' ListColumn_File_Name.
                                csvDeviceList.Append(objTrackCollection.Item(i).TrackSetting.TrackInfo & vbTab)
                            Else
                                ' Name mode writes one identity cell, keeping the column count
                                ' equal to the one-column header.
                                csvDeviceList.Append(objTrackCollection.Item(i).TrackSetting.TrackName & vbTab)
                            End If

                            ' Limit
                            If objTrackCollection.Item(i).TrackSetting.TotalPrint.IsLimitOn Then
                                ' When a limit is on, its value is concatenated as text; when it
                                ' is off, the localized No_Limit_Setting text fills the cell
                                ' instead. One column can therefore hold both numbers and words.
                                csvDeviceList.Append(objTrackCollection.Item(i).TrackSetting.TotalPrint.Limit & vbTab)
                            Else
                                ' Each of the three limits is tested on its own IsLimitOn flag, so
                                ' a track can show a number in one limit column and the no-limit
                                ' text in another.
                                csvDeviceList.Append(CResource.GetResource("No_Limit_Setting", "", "") & vbTab)
                            End If
                            ' Color limit column, second of the three limit cells.
                            If objTrackCollection.Item(i).TrackSetting.ColorPrint.IsLimitOn Then
                                csvDeviceList.Append(objTrackCollection.Item(i).TrackSetting.ColorPrint.Limit & vbTab)
                            Else
                                csvDeviceList.Append(CResource.GetResource("No_Limit_Setting", "", "") & vbTab)
                            End If
                            If objTrackCollection.Item(i).TrackSetting.BwPrint.IsLimitOn Then
                                csvDeviceList.Append(objTrackCollection.Item(i).TrackSetting.BwPrint.Limit & vbTab)
                            Else
                                csvDeviceList.Append(CResource.GetResource("No_Limit_Setting", "", "") & vbTab)
                            End If

                            ' Copy+Print
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.TotalCounterList.GetCounterValue("Bw") & vbTab)
                            ' Counter keys are fixed identifiers in code, while the headers come
                            ' from resources; renaming a key here does not change the header text,
                            ' and the reverse is also true.
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.TotalCounterList.GetCounterValue("BwLarge") & vbTab)
                            ' Document, Paper, DuplexTotal and PrintPageTotal exist only in the
                            ' copy+print group; the copy and print groups have no columns for
                            ' them.
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.TotalCounterList.GetCounterValue("Document") & vbTab)
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.TotalCounterList.GetCounterValue("Paper") & vbTab)
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.TotalCounterList.GetCounterValue("DuplexTotal") & vbTab)
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.TotalCounterList.GetCounterValue("PrintPageTotal") & vbTab)
                            ' BlackPrintPaper ends each of the copy+print, copy, print and
                            ' fax/scan groups, each read from that group's own counter list.
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.TotalCounterList.GetCounterValue("BlackPrintPaper") & vbTab)

                            ' Copy
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.CopyCounterList.GetCounterValue("Bw") & vbTab)
                            ' Copy values come from CopyCounterList, a separate list from
                            ' TotalCounterList, so the copy+print columns are read as stored and
                            ' not added up from the copy and print columns.
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.CopyCounterList.GetCounterValue("BwLarge") & vbTab)
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.CopyCounterList.GetCounterValue("BlackPrintPaper") & vbTab)

                            ' Print
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.PrintCounterList.GetCounterValue("Bw") & vbTab)
                            ' Print values use the same three keys as copy, read from
                            ' PrintCounterList.
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.PrintCounterList.GetCounterValue("BwLarge") & vbTab)
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.PrintCounterList.GetCounterValue("BlackPrintPaper") & vbTab)

                            ' fax /Scan
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.ScanFaxCounterList.GetCounterValue("PrintTotalBw") & vbTab)
                            ' Fax/scan uses key names of its own (PrintTotalBw, PrintLargeBw), not
                            ' the Bw and BwLarge keys of the other groups.
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.ScanFaxCounterList.GetCounterValue("PrintLargeBw") & vbTab)

                            ' The two document read counters sit under the Read headers.
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.ScanFaxCounterList.GetCounterValue("DocumentReadTotal") & vbTab)
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.ScanFaxCounterList.GetCounterValue("DocumentReadLarge") & vbTab)

                            ' FaxSend and BlackPrintPaper finish the six fax/scan cells.
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.ScanFaxCounterList.GetCounterValue("FaxSend") & vbTab)
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.ScanFaxCounterList.GetCounterValue("BlackPrintPaper") & vbTab)

                            ' Other Size
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.OtherTrackCounterList.GetCounterValue("PaperSizeA3") & vbTab)
                            ' Paper-size counters follow the header order exactly; putting a new
                            ' size in only one of the two places would shift every later column.
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.OtherTrackCounterList.GetCounterValue("PaperSizeA4") & vbTab)
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.OtherTrackCounterList.GetCounterValue("PaperSizeB4") & vbTab)
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.OtherTrackCounterList.GetCounterValue("PaperSizeB5") & vbTab)
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.OtherTrackCounterList.GetCounterValue("PaperSizeStatement") & vbTab)
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.OtherTrackCounterList.GetCounterValue("PaperSizeLetter") & vbTab)
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.OtherTrackCounterList.GetCounterValue("PaperSizeLegal") & vbTab)
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.OtherTrackCounterList.GetCounterValue("PaperSizeLedger") & vbTab)

                            ' The second block of other counters covers the postcard and inch
                            ' sizes, then Long and Other, then the 2-in-1 and 4-in-1 counts.
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.OtherTrackCounterList.GetCounterValue("PaperSizeJapaneseDoublePostCard") & vbTab)
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.OtherTrackCounterList.GetCounterValue("PaperSizeIn8x10") & vbTab)
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.OtherTrackCounterList.GetCounterValue("PaperSizeIn8_1_2x12_11_16") & vbTab)
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.OtherTrackCounterList.GetCounterValue("PaperSizeIn8x10_1_2") & vbTab)
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.OtherTrackCounterList.GetCounterValue("PaperSizeLong") & vbTab)
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.OtherTrackCounterList.GetCounterValue("PaperSizeOther") & vbTab)
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.OtherTrackCounterList.GetCounterValue("Nin12in1") & vbTab)
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.OtherTrackCounterList.GetCounterValue("Nin14in1") & vbTab)

                            ' The last value ends the row with a line break, matching the header,
                            ' so each track takes exactly one line.
                            csvDeviceList.Append(objTrackCollection.Item(i).TrackCounter.OtherTrackCounterList.GetCounterValue("Nin1Other") & Environment.NewLine)

                            ' Set inside the IsEntry branch, after the whole row is appended, so
                            ' it reflects at least one complete row.
                            bTrackUsefg = True
                        End If
                    Next
                End If
                ' Checked before the save dialog, so an export with no rows never asks for a path
                ' or creates a file.
                If bTrackUsefg = False Then
                    ' Exit Sub inside Try still runs the Finally block.
                    objMsgBox.ShowMsgWithProduct("Error_NoDataSaving", MessageBoxButtons.OK)
                    Exit Sub
                End If

                Dim SaveFileName As String
                ' The default name is the FileItem_Track resource, an underscore, the GetTimeStamp
                ' result and ".txt". For example, "Track" and a stamp T give "Track_T.txt". The
                ' filter uses the Windows Forms "description|pattern" form, showing only .txt
                ' files.
                SaveFileName = OpenSaveFileDialog(CResource.GetResource("FileItem_Track", "", "") & "_" & GetTimeStamp() & ".txt", CResource.GetResource("FileType_TrackData", "", "") & "|*.txt", objMsgBox)
                ' An empty name is treated as a cancelled dialog: nothing is written and no
                ' completion message appears.
                If SaveFileName = "" Then
                    Exit Sub
                End If

                ' write file
                CTextUtility.WriteStringBuilderFile(SaveFileName, csvDeviceList, System.Text.Encoding.UTF8)
                ' Reached only if the write returned without an exception; if the write throws,
                ' the catch shows that error instead of this message.
                objMsgBox.ShowMsgWithProduct("Message_CompleteCreateTabTextFile", MessageBoxButtons.OK)

            Catch ex As Exception
                ' Any exception from resource lookup, counter access, the dialog or the write ends
                ' the export here, and its message is shown to the user.
                MessageBox.Show(ex.Message, objParameterInfo.MessageBoxTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Exit Sub in the catch still passes through Finally before returning.
                Exit Sub
            Finally
                ' Finally runs on every exit, including the early returns for no data and a
                ' cancelled dialog, so both references are cleared on each path.
                csvDeviceList = Nothing
                objMsgBox = Nothing
            End Try

        End Sub
    End Class

End Namespace
