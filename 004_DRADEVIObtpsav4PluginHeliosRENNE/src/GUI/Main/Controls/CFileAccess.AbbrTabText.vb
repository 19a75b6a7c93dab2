' Exports the address entries held in a CAddress's AbbrCollection as a tab-separated text file
' that the user saves through a dialog. The single shared method first builds the whole file in
' memory: a localized header row of 29 columns, then one row for each collection slot that reports
' IsEntry. Each row places its send mode's values in that mode's own columns and pads the rest
' with tabs, so every row lines up under the header. Only when at least one row exists does it ask
' for a file name, write the text as UTF-8 and show a completion message through CMessageBox. Any
' exception on the way is reported in a plain error box.
Imports System.Text
Imports System.IO
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v2.DataObject.Device
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v2.CardAccess
Imports DRADEVIO.bt.psa.v2.Library.FileUtility
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.DataSets
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.DataSets.PrintSettingValues._1Sided._2Sided.OriginalImage
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.DataSets.ScanSettings
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.PrintSettingItemFields
Imports System.Windows.Forms


Namespace GUI.Main.Controls

    Partial Public Class CFileAccess

#Region "Save Tab Text file"

        ''' <summary>
        ''' Save Tab Text file
        ''' </summary>
        ''' <param name="objAddress">CAddress object</param>
        ''' <param name="objParameterInfo">CParameterInfo object</param>
        ''' <remarks></remarks>
        Public Shared Sub SaveTabTextAbbr(ByVal objAddress As DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAddress, ByVal objParameterInfo As CParameterInfo)
            ' Despite its name, sw is a StringBuilder that holds the entire file. Nothing reaches
            ' the disk until every row is built and a file name has been chosen.
            Dim sw As New StringBuilder
            Dim objMessageBox As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library.CMessageBox(objParameterInfo.MessageBoxTitle)
            Dim nRow As Integer
            ' Stays False unless at least one slot passes IsEntry. It decides between the no-data
            ' error and the save dialog.
            Dim bData As Boolean = False

            ' Errors from building the rows, the dialog or the file write are all caught below and
            ' shown to the user, so the method never throws to its caller.
            Try
                'Write Title
                sw.Append(CResource.GetResource("ListColumn_DialName", "", "") + vbTab)
                ' The header lays out 29 columns, numbered from zero: 0 name, 1 send mode, 2
                ' search key, 3 fax, 4–5 IP address fax, 6 Ifax, 7 e-mail, 8–11 SMB, 12–16 FTP,
                ' 17–21 WebDAV, 22–27 IP fax T38 and 28 box name. Adding a column here means
                ' changing the padding counts in every case below.
                sw.Append(CResource.GetResource("ListColumn_SendMode", "", "") + vbTab)
                sw.Append(CResource.GetResource("ListColumn_SearchKey", "", "") + vbTab)
                sw.Append(CResource.GetResource("ListColumn_FaxNo", "", "") + vbTab)
                sw.Append(CResource.GetResource("ListColumn_IPAddrFaxNo", "", "") + vbTab)
                sw.Append(CResource.GetResource("ListColumn_IPAddrFaxPortNo", "", "") + vbTab)
                sw.Append(CResource.GetResource("ListColumn_IFaxAddr", "", "") + vbTab)
                sw.Append(CResource.GetResource("ListColumn_EMailAddr", "", "") + vbTab)
                sw.Append(CResource.GetResource("ListColumn_SmbHostAddr", "", "") + vbTab)
                sw.Append(CResource.GetResource("ListColumn_SmbFolder", "", "") + vbTab)
                sw.Append(CResource.GetResource("ListColumn_SmbUser", "", "") + vbTab)
                sw.Append(CResource.GetResource("ListColumn_SmbPass", "", "") + vbTab)
                sw.Append(CResource.GetResource("ListColumn_FtpHostAddr", "", "") + vbTab)
                sw.Append(CResource.GetResource("ListColumn_FtpFolder", "", "") + vbTab)
                sw.Append(CResource.GetResource("ListColumn_FtpPortNo", "", "") + vbTab)
                sw.Append(CResource.GetResource("ListColumn_FtpUser", "", "") + vbTab)
                sw.Append(CResource.GetResource("ListColumn_FtpPass", "", "") + vbTab)
                '--2017.04.18 add--
                sw.Append(CResource.GetResource("ListColumn_WebDAVAddr", "", "") + vbTab)
                sw.Append(CResource.GetResource("ListColumn_WebDAVFolder", "", "") + vbTab)
                sw.Append(CResource.GetResource("ListColumn_WebDAVPortNo", "", "") + vbTab)
                sw.Append(CResource.GetResource("ListColumn_WebDAVUser", "", "") + vbTab)
                sw.Append(CResource.GetResource("ListColumn_WebDAVPass", "", "") + vbTab)
                '----------------
                '--2019.07.29 add--
                sw.Append(CResource.GetResource("ListColumn_IPFaxT38LineSetting", "", "") + vbTab)
                sw.Append(CResource.GetResource("ListColumn_IPFaxT38TransmissionMethod", "", "") + vbTab)
                sw.Append(CResource.GetResource("ListColumn_IPFaxT38DirectMethodIPAddressURI", "", "") + vbTab)
                sw.Append(CResource.GetResource("ListColumn_IPFaxT38DirectMethodPortNumber", "", "") + vbTab)
                sw.Append(CResource.GetResource("ListColumn_IPFaxT38SipServerMethodSipUserName", "", "") + vbTab)
                ' The box name appended next is column 28 and has no trailing tab, so the header
                ' carries 28 tabs, the same count every handled data row reaches.
                sw.Append(CResource.GetResource("ListColumn_IPFaxT38ConnectionMode", "", "") + vbTab)
                '----------------
                '2012/05/15 CN app Add Start
                sw.Append(CResource.GetResource("TextColumn_BoxName", "", ""))
                '2012/05/15 CN app Add End
                sw.Append(Environment.NewLine)

                'Write Data
                If objAddress.AbbrCollection.Count > 0 Then
                    ' Slots whose IsEntry is False produce no row, so the file can have fewer rows
                    ' than Count. The guard above skips the loop for an empty collection.
                    For nRow = 0 To objAddress.AbbrCollection.Count - 1
                        If objAddress.AbbrCollection.Item(nRow).IsEntry() Then
                            sw.Append(objAddress.AbbrCollection.Item(nRow).Name + vbTab)
                            ' This column holds the display name from GetSendModeNameSpeedDial,
                            ' while the Select below matches the raw SendMode string.
                            sw.Append(objParameterInfo.GetSendModeNameSpeedDial(objAddress.AbbrCollection.Item(nRow).SendConfiguration.AddressInfo.SendMode) + vbTab)
                            sw.Append(objAddress.AbbrCollection.Item(nRow).SearchKey + vbTab)

                            ' Each case skips with tabs to the first column of its mode, writes
                            ' its values each followed by a tab, then pads until the row holds 28
                            ' tabs. A send mode that matches no case ends the row after the three
                            ' leading columns.
                            Select Case objAddress.AbbrCollection.Item(nRow).SendConfiguration.AddressInfo.SendMode
                                Case "Fax"
                                    ' The phone number goes in column 3; 3 + 1 + 24 = 28 tabs.
                                    sw.Append(objAddress.AbbrCollection.Item(nRow).SendConfiguration.AddressInfo.FaxMode.PhoneNumber + vbTab)
                                    '005 Change Start 2012/08/20
                                    sw.Append(New String(Convert.ToChar(vbTab), 24))
                                    '005 Change End 2012/08/20
                                Case "IPAddressFax"
                                    ' One tab leaves column 3 empty, and host and port fill
                                    ' columns 4 and 5; 3 + 1 + 2 + 22 = 28.
                                    sw.Append(New String(Convert.ToChar(vbTab), 1))
                                    sw.Append(objAddress.AbbrCollection.Item(nRow).SendConfiguration.AddressInfo.IPAddressFaxMode.Host + vbTab)
                                    sw.Append(objAddress.AbbrCollection.Item(nRow).SendConfiguration.AddressInfo.IPAddressFaxMode.PortNo + vbTab)
                                    '005 Change Start 2012/08/20
                                    sw.Append(New String(Convert.ToChar(vbTab), 22))
                                    '005 Change End 2012/08/20
                                Case "Ifax"
                                    ' Three tabs skip columns 3 to 5, and the address goes in
                                    ' column 6; 3 + 3 + 1 + 21 = 28.
                                    sw.Append(New String(Convert.ToChar(vbTab), 3))
                                    sw.Append(objAddress.AbbrCollection.Item(nRow).SendConfiguration.AddressInfo.IfaxMode.ToInfo + vbTab)
                                    '005 Change Start 2012/08/20
                                    sw.Append(New String(Convert.ToChar(vbTab), 21))
                                    '005 Change End 2012/08/20
                                Case "Email"
                                    ' Four tabs skip columns 3 to 6, and the address goes in
                                    ' column 7; 3 + 4 + 1 + 20 = 28.
                                    sw.Append(New String(Convert.ToChar(vbTab), 4))
                                    sw.Append(objAddress.AbbrCollection.Item(nRow).SendConfiguration.AddressInfo.EmailMode.ToInfo + vbTab)
                                    '005 Change Start 2012/08/20
                                    sw.Append(New String(Convert.ToChar(vbTab), 20))
                                    '005 Change End 2012/08/20
                                Case "Smb"
                                    ' Five tabs skip columns 3 to 7, and host, folder and user
                                    ' fill columns 8 to 10.
                                    sw.Append(New String(Convert.ToChar(vbTab), 5))
                                    sw.Append(objAddress.AbbrCollection.Item(nRow).SendConfiguration.AddressInfo.SmbMode.Host + vbTab)
                                    sw.Append(objAddress.AbbrCollection.Item(nRow).SendConfiguration.AddressInfo.SmbMode.Folder + vbTab)
                                    sw.Append(objAddress.AbbrCollection.Item(nRow).SendConfiguration.AddressInfo.SmbMode.User + vbTab)
                                    ' This bare tab leaves the SmbPass column (11) empty, so no
                                    ' password is exported; 3 + 5 + 3 + 1 + 16 = 28.
                                    sw.Append(vbTab) '---2017.4.20 mod---
                                    '005 Change Start 2012/08/20
                                    sw.Append(New String(Convert.ToChar(vbTab), 16))
                                    '005 Change End 2012/08/20
                                Case "Ftp"
                                    ' Nine tabs skip columns 3 to 11, and address, folder, port
                                    ' and user fill columns 12 to 15.
                                    sw.Append(New String(Convert.ToChar(vbTab), 9))
                                    sw.Append(objAddress.AbbrCollection.Item(nRow).SendConfiguration.AddressInfo.FtpServerMode.Address + vbTab)
                                    sw.Append(objAddress.AbbrCollection.Item(nRow).SendConfiguration.AddressInfo.FtpServerMode.Folder + vbTab)
                                    sw.Append(objAddress.AbbrCollection.Item(nRow).SendConfiguration.AddressInfo.FtpServerMode.PortNo + vbTab)
                                    sw.Append(objAddress.AbbrCollection.Item(nRow).SendConfiguration.AddressInfo.FtpServerMode.User + vbTab)
                                    ' The FtpPass column (16) is left empty; 3 + 9 + 4 + 1 + 11 =
                                    ' 28.
                                    sw.Append(vbTab) '---2017.4.20 mod---
                                    '005 Change Start 2012/08/20
                                    sw.Append(New String(Convert.ToChar(vbTab), 11))
                                    '005 Change End 2012/08/20
                                Case "WebDav"
                                    ' Fourteen tabs skip columns 3 to 16, and address, folder,
                                    ' port and user fill columns 17 to 20.
                                    sw.Append(New String(Convert.ToChar(vbTab), 14))
                                    sw.Append(objAddress.AbbrCollection.Item(nRow).SendConfiguration.AddressInfo.WebDavMode.Address + vbTab)
                                    sw.Append(objAddress.AbbrCollection.Item(nRow).SendConfiguration.AddressInfo.WebDavMode.Folder + vbTab)
                                    sw.Append(objAddress.AbbrCollection.Item(nRow).SendConfiguration.AddressInfo.WebDavMode.PortNo + vbTab)
                                    sw.Append(objAddress.AbbrCollection.Item(nRow).SendConfiguration.AddressInfo.WebDavMode.User + vbTab)
                                    ' The WebDAVPass column (21) is left empty; 3 + 14 + 4 + 1 + 6
                                    ' = 28.
                                    sw.Append(vbTab) '---2017.4.20 mod---
                                    '005 Change Start 2012/08/20
                                    sw.Append(New String(Convert.ToChar(vbTab), 6))
                                    '005 Change End 2012/08/20
                                Case "IPFaxT38"
                                    ' Nineteen tabs skip columns 3 to 21, and the six T38 values
                                    ' fill columns 22 to 27.
                                    sw.Append(New String(Convert.ToChar(vbTab), 19))
                                    sw.Append(objAddress.AbbrCollection.Item(nRow).SendConfiguration.AddressInfo.IPFaxT38.LineSetting + vbTab)
                                    sw.Append(objAddress.AbbrCollection.Item(nRow).SendConfiguration.AddressInfo.IPFaxT38.TransmissionMethod + vbTab)
                                    sw.Append(objAddress.AbbrCollection.Item(nRow).SendConfiguration.AddressInfo.IPFaxT38.DirectMethod.IPAddressURI + vbTab)
                                    sw.Append(objAddress.AbbrCollection.Item(nRow).SendConfiguration.AddressInfo.IPFaxT38.DirectMethod.PortNumber + vbTab)
                                    sw.Append(objAddress.AbbrCollection.Item(nRow).SendConfiguration.AddressInfo.IPFaxT38.SipServerMethod.SipUserName + vbTab)
                                    ' ConnectionMode is written bare, and the separate tab after
                                    ' it completes 3 + 19 + 5 + 1 = 28 tabs, leaving the box-name
                                    ' column empty.
                                    sw.Append(objAddress.AbbrCollection.Item(nRow).SendConfiguration.AddressInfo.IPFaxT38.ConnectionMode)
                                    sw.Append(vbTab)
                                    '2012/05/15 CN app Add Start
                                Case "Box"
                                    '005 Change Start 2012/08/19
                                    sw.Append(New String(Convert.ToChar(vbTab), 25))
                                    '005 Change End 2012/08/19
                                    If objAddress.AbbrCollection.Item(nRow).SendConfiguration.AddressInfo.BoxMode.BoxID <> "" Then
                                        ' The 25 padding tabs above jump straight to column 28 (3
                                        ' + 25). The ID and a colon are prefixed only when the ID
                                        ' is non-empty: ID "12" with name "Scans" gives
                                        ' "12:Scans", while an empty ID gives just "Scans".
                                        sw.Append(objAddress.AbbrCollection.Item(nRow).SendConfiguration.AddressInfo.BoxMode.BoxID).Append(":")
                                    End If
                                    sw.Append(objAddress.AbbrCollection.Item(nRow).SendConfiguration.AddressInfo.BoxMode.Name)
                                    '2012/05/15 CN app Add End
                            End Select

                            ' Every written row ends here, whichever case ran.
                            sw.Append(Environment.NewLine)

                            ' Set only inside the IsEntry branch, so skipped slots never count as
                            ' data.
                            bData = True
                        End If
                    Next
                End If

                If Not bData Then
                    ' With no rows, the user gets an error and the method returns before any
                    ' dialog opens, so no file is created.
                    objMessageBox.ShowMsgWithProduct("Error_NoDataSaving", MessageBoxButtons.OK)
                    Return
                End If

                ' The suggested name joins a localized word, an underscore, a timestamp and
                ' ".txt", and the filter offers only *.txt files.
                Dim FileName As String = OpenSaveFileDialog(CResource.GetResource("FileItem_Address", "", "") + "_" + GetTimeStamp() + ".txt", CResource.GetResource("FileType_AddressData", "", "") + "|*.txt", objMessageBox)
                ' An empty name returns silently and discards the built text.
                If FileName = "" Then Return

                ' The whole builder is written in one call as UTF-8. The completion message below
                ' appears only if this call returns without an exception.
                CTextUtility.WriteStringBuilderFile(FileName, sw, System.Text.Encoding.UTF8)
                objMessageBox.ShowMsgWithProduct("Message_CompleteCreateTabTextFile", MessageBoxButtons.OK)

            Catch ex As Exception
                ' The exception text is shown under the same title as the other messages, and the
                ' completion message is skipped.
                System.Windows.Forms.MessageBox.Show(ex.Message, objParameterInfo.MessageBoxTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                ' The Finally block runs on every path, including the early returns above, and
                ' drops both local references.
                sw = Nothing
                objMessageBox = Nothing
            End Try
        End Sub

#End Region

    End Class

End Namespace
