' Drives the plugin's device window through its own buttons and dialogs. Each test then checks
' what ends up in the loaded device, in the device store, and in the lists shown after a new load.
' Each test runs inside InFolder, which points DRADEVIO_DEVICE_FOLDER at a fresh temporary folder
' and also uses that folder for logs. Seeds, where needed, go straight through CDeviceStore.Load
' and Save for a host address before OpenWindow loads the same host. A press that opens modal
' dialogs is wrapped in Answering, which gives one queued step (Enter, Ok, CloseBox, Yes or a
' custom action) to each newly shown modal form. WriteDevice followed by a second OpenWindow on
' the same host and folder shows that a change was kept, while reading the store directly checks
' the stored values themselves.
Imports System.IO
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI
Imports Xunit
Imports Dev = DRADEVIO.bt.psa.v4.DataObjectV751
Imports EEditFlag = DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag

''' <summary>
''' The address-book prefix/suffix and page-name screens and the fax sender names, as a user edits
''' them: the screen's own Edit opens its dialog (answered here while it is shown), OK goes through
''' the dialog's checks into the loaded device, Write, and a new start shows the entry again; the
''' fax number typed twice must match; the prefix screen's flags follow what the device holds.
''' </summary>
<Collection("StandInDeviceFolder")>
Public Class AddressJobsTest

    ''' <summary>
    ''' The system object id every window in these tests is opened with.
    ''' </summary>
    Private Const OID As String = "1.3.6.1.4.1.18334.1.1.1.2.1.233.1"

    ''' <summary>
    ''' Builds a plugin, loads the host's device into its window and shows the window; the caller
    ''' owns the form and disposes it through Using. Only the address book and admin functions are
    ''' put in the load list. The admin password "admin" is what the login in the load sequence
    ''' takes from the management info.
    ''' </summary>
    Private Shared Function OpenWindow(ByVal strHost As String, ByVal strLogFolder As String) As Main.FDeviceView
        Dim objPlugin As New CIT6Ph233Plugin
        ' Leaves exactly one trailing separator whatever the base directory ends with: "C:\bin\"
        ' and "C:\bin" both become "C:\bin" plus the platform separator.
        objPlugin.DataFolderPath = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c, "\"c) & Path.DirectorySeparatorChar
        objPlugin.LogFolderPath = strLogFolder
        objPlugin.CryptoKey = "address-key"
        Dim objInfo As New CDeviceManagementInfo With {.HostAddress = strHost, .SysObjectId = OID, .RegisterName = "Test"}
        objInfo.AdminInfo.Password = "admin"
        objInfo.LoadConfigList.Add(New CLoadConfig(DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.CEnumDefine.EFunction.ADDRESS_BOOK, True))
        objInfo.LoadConfigList.Add(New CLoadConfig(DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.CEnumDefine.EFunction.ADMIN, True))
        objPlugin.TargetDeviceManagementInfo = objInfo
        ' CType throws InvalidCastException if the plugin hands back any other form type, so a
        ' wrong form fails here rather than in a later Find.
        Dim objWindow As Main.FDeviceView = CType(objPlugin.GetDeviceInfoForm(), Main.FDeviceView)
        ' Asserting the load here makes a failed load fail the test at once, before any screen is
        ' shown or searched.
        Assert.True(objWindow.LoadDevice(False))
        objWindow.Show()
        Return objWindow
    End Function

    ''' <summary>
    ''' Searches all nested children and takes the first match. A missing name throws
    ''' IndexOutOfRangeException, and a control of another type throws InvalidCastException. Where a
    ''' name occurs more than once (lstSetting, btnBrowse_AcsD), the first one found wins, so
    ''' callers pass a narrower parent such as ctlGroup or the name-list control.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(ByVal objParent As Control, ByVal strName As String) As T
        Return CType(objParent.Controls.Find(strName, True)(0), T)
    End Function

    Private Shared Sub InFolder(ByVal job As Action(Of String))
        ' The "N" format gives 32 hex digits without hyphens, so each call gets its own folder
        ' name and parallel runs cannot share one.
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), "it6-address-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(strFolder)
        ' The variable is process-wide; the shared xUnit collection on the class makes these tests
        ' run one at a time, so no other test sees this folder meanwhile.
        Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", strFolder)
        Try
            job(strFolder)
        Finally
            ' Setting the variable to Nothing removes it, so a later test in the process does not
            ' inherit this folder.
            Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", Nothing)
            ' Runs in Finally, so the folder and everything written into it go away even when an
            ' assertion inside the job failed.
            If Directory.Exists(strFolder) Then Directory.Delete(strFolder, True)
        End Try
    End Sub

    ''' <summary>
    ''' Runs <paramref name="press"/> (which opens modal dialogs) and answers the dialogs as they
    ''' come up, in order: each step acts on the newest shown modal form. A message box is closed
    ''' and its text added to <paramref name="messages"/>; a dialog no step expects is cancelled and fails the test.
    ''' </summary>
    Friend Shared Sub Answering(ByVal press As Action, ByVal messages As List(Of String), ByVal ParamArray steps As Action(Of Form)())
        ' Steps are used strictly in order, one per newly shown modal form; the queue must be
        ' empty at the end or the test fails.
        Dim queue As New Queue(Of Action(Of Form))(steps)
        ' The form that got the last step (or was cancelled), so a form still on top is not
        ' answered twice. For Ok, CloseBox, custom: the dialog gets Ok, the refusal box gets
        ' CloseBox, and when the box closes the dialog is on top again and differs from objLast,
        ' so it gets the third step.
        Dim objLast As Form = Nothing
        ' True while a dequeued step has been posted but not yet started; ticks do nothing then,
        ' so one form cannot take two steps.
        Dim blnPending As Boolean = False
        Dim strUnexpected As String = Nothing
        ' A Windows Forms timer ticks on the UI thread from whatever message loop is running,
        ' including the nested loop of ShowDialog, so it keeps firing while press is blocked in a
        ' dialog.
        Using objTimer As New Timer With {.Interval = 100}
            ' The step runs from the message loop (not inside Tick), so a dialog it opens is answered by later ticks.
            AddHandler objTimer.Tick, Sub()
                                          ' Open forms are listed in the order they were opened,
                                          ' so the last visible modal one is the dialog the user
                                          ' would be facing now.
                                          Dim objTop As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso f.Modal)
                                          If blnPending OrElse objTop Is Nothing OrElse objTop Is objLast Then Return
                                          ' Queue empty but a new modal form is showing: more
                                          ' dialogs came up than the test expected.
                                          If queue.Count = 0 Then
                                              ' A dialog no step expects: closed, so the test fails instead of waiting.
                                              strUnexpected = objTop.Text
                                              ' Closing through BeginInvoke lets the dialog's own
                                              ' loop unwind press, so the test reaches its
                                              ' assertions instead of hanging.
                                              objTop.BeginInvoke(New MethodInvoker(Sub() objTop.DialogResult = DialogResult.Cancel))
                                              objLast = objTop
                                              Return
                                          End If
                                          Dim objStep As Action(Of Form) = queue.Dequeue()
                                          ' objLast is updated before the step runs, so the ticks
                                          ' that fire while the step's own dialogs are open do not
                                          ' hand this form another step.
                                          objLast = objTop
                                          blnPending = True
                                          ' A form whose type name contains "MessageBox" counts as
                                          ' a message box. Its text is recorded before its step
                                          ' runs, and in the order the boxes appear, which is what
                                          ' the tests compare against resource strings.
                                          If objTop.GetType().Name.Contains("MessageBox") Then
                                              Dim objField As Reflection.FieldInfo = objTop.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                              ' The private field msgbox_text holds the body text;
                                              ' where it is absent the caption is kept instead.
                                              messages.Add(If(objField Is Nothing, objTop.Text, CStr(objField.GetValue(objTop))))
                                          End If
                                          objTop.BeginInvoke(New MethodInvoker(Sub()
                                                                                   ' Cleared before the step runs, because a step such
                                                                                   ' as Ok may block inside a dialog it opens, and the
                                                                                   ' ticks during that block must be free to answer it.
                                                                                   blnPending = False
                                                                                   objStep(objTop)
                                                                               End Sub))
                                      End Sub
            objTimer.Start()
            ' Blocks until every dialog the press opened has closed. A press that opens none
            ' returns at once and leaves its steps queued, which the queue assertion then reports.
            press()
            ' Stopped before the assertions so no tick fires on forms the test opens afterwards.
            objTimer.Stop()
        End Using
        Assert.Empty(queue)
        ' Holds the caption of the first dialog that came up with no step left, if any.
        Assert.Null(strUnexpected)
    End Sub

    Friend Shared Sub Enter(ByVal objForm As Form, ByVal strName As String, ByVal strText As String)
        ' Sets Text directly; it goes to the first control of that name at any depth in the
        ' dialog.
        Find(Of Control)(objForm, strName).Text = strText
    End Sub

    ''' <summary>
    ''' Clicks the dialog's own OK button, so its checks run and may refuse the input with a message
    ''' box instead of closing.
    ''' </summary>
    Friend Shared ReadOnly Ok As Action(Of Form) = Sub(f) Find(Of Button)(f, "btnOK").PerformClick()
    ''' <summary>
    ''' Closes a message box; the result value itself is not looked at by the callers here.
    ''' </summary>
    Friend Shared ReadOnly CloseBox As Action(Of Form) = Sub(f) f.DialogResult = DialogResult.OK
    ''' <summary>
    ''' Answers a confirmation question with Yes.
    ''' </summary>
    Friend Shared ReadOnly Yes As Action(Of Form) = Sub(f) f.DialogResult = DialogResult.Yes

    <Fact>
    Public Sub PrefixSuffixAndPageNameEditedInTheirDialogsAreWrittenAndLoadedAgain()
        InFolder(Sub(strFolder)
            Dim messages As New List(Of String)
            Using objWindow As Main.FDeviceView = OpenWindow("10.0.0.41", strFolder)
                ' Showing the prefix/suffix screen makes it the active view; Edit then acts on its
                ' first list row, which the test does not select.
                Dim objView As MdiChild.AbstractMfpView = objWindow.ShowView(FunctionTreeNodeType.AddressPrefixSuffixType)
                ' OK with neither a prefix nor a suffix is refused; then both are given.
                Answering(Sub() Find(Of Button)(objView, "btnEdit_AcsD").PerformClick(), messages,
                          Ok, CloseBox,
                          Sub(f)
                              Enter(f, "txtPrefix", "SCAN") : Enter(f, "txtSuffix", "END") : Ok(f)
                          End Sub)
                ' Exactly one message was raised, the "necessary" error, so the second OK passed
                ' its checks.
                Assert.Equal({Library.CResource.GetResource("ValidateError_Neccesary", "", "ValidateError_Neccesary")}, messages)
                ' Slot 1 was free, so filling it marks the setting as an addition, not an edit.
                Assert.Equal(EEditFlag.eAdd, objWindow.TargetDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList(0).EditFlag)

                objView = objWindow.ShowView(FunctionTreeNodeType.AddressPageName)
                Answering(Sub() Find(Of Button)(objView, "btnEdit_AcsD").PerformClick(), messages,
                          Sub(f)
                              Enter(f, "txtPageName", "Sales") : Ok(f)
                          End Sub)
                ' The page name is shown in the third column of the first title row straight after
                ' OK, before any write.
                Assert.Equal("Sales", Find(Of ListView)(objView, "lstTitle").Items(0).SubItems(2).Text)
                Assert.True(objWindow.WriteDevice())
            End Using
            ' A second window on the same host and folder loads what the write stored, so these
            ' checks see the written values, not the first window's memory.
            Using objWindow As Main.FDeviceView = OpenWindow("10.0.0.41", strFolder)
                Dim objRow As ListViewItem = Find(Of ListView)(objWindow.ShowView(FunctionTreeNodeType.AddressPrefixSuffixType), "lstData").Items(0)
                Assert.Equal({"SCAN", "END"}, {objRow.SubItems(2).Text, objRow.SubItems(3).Text})
                Assert.Equal("Sales", Find(Of ListView)(objWindow.ShowView(FunctionTreeNodeType.AddressPageName), "lstTitle").Items(0).SubItems(2).Text)
            End Using
        End Sub)
    End Sub

    <Fact>
    Public Sub AFaxSenderNameEditedInItsDialogIsWrittenAndLoadedAgain()
        InFolder(Sub(strFolder)
            Using objWindow As Main.FDeviceView = OpenWindow("10.0.0.42", strFolder)
                ' Fax Root > "Admin Fax Sender": the list of sender names and its Edit.
                Dim objView As MdiChild.AbstractMfpView = objWindow.ShowView(FunctionTreeNodeType.AdminFaxRootType)
                ' The sender-name list is its own control holding another list named lstSetting,
                ' so the outer list must be told apart from it.
                Dim objNames As Control = Find(Of Control)(objView, "ctlFaxIdNameList")
                ' Of the lstSetting lists on the view, the first one not inside the sender-name
                ' control gets its second row selected.
                CType(objView.Controls.Find("lstSetting", True).First(Function(c) Not objNames.Contains(c)), ListView).Items(1).Selected = True
                Find(Of ListView)(objNames, "lstSetting").Items(0).Selected = True
                ' Late-bound call (CObj) so the name list's buttons follow the selection made in
                ' code before Edit is pressed.
                CObj(objNames).SetButtonsEnabled()
                ' No message is expected, so any message box would take the only step and the
                ' dialog would then be cancelled as unexpected.
                Answering(Sub() Find(Of Button)(objNames, "btnEdit_AcsD").PerformClick(), New List(Of String),
                          Sub(f)
                              Enter(f, "txtName", "HeadOffice") : Ok(f)
                          End Sub)
                Assert.Equal("HeadOffice", objWindow.TargetDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.FaxSenderInfoList(0).Name)
                Assert.True(objWindow.WriteDevice())
            End Using
            Using objWindow As Main.FDeviceView = OpenWindow("10.0.0.42", strFolder)
                Dim objSender As Dev.Device.AdminSetting.Permanent.Parameter.CFaxSender = objWindow.TargetDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender
                Assert.Equal("HeadOffice", objSender.FaxSenderInfoList(0).Name)
                ' The reloaded sender settings also keep DefaultVal "1" next to the new name.
                Assert.Equal("1", objSender.DefaultVal)
            End Using
        End Sub)
    End Sub

    <Fact>
    Public Sub AFaxNumberTypedTwiceMustMatchTheFirst()
        InFolder(Sub(strFolder)
            Using objWindow As Main.FDeviceView = OpenWindow("10.0.0.43", strFolder)
                Dim messages As New List(Of String)
                ' The dialog is given the first number, "0312345678"; the number typed into it
                ' must equal that number.
                Using objDialog As New Setting.Address.UserControl.FFaxNoInputTwice("0312345678", objWindow.ParameterInfo, "")
                    Answering(Sub() objDialog.ShowDialog(), messages,
                              Sub(f)
                                  ' A different number is typed and OK is pressed; the dialog
                                  ' refuses it with a message box, which CloseBox then closes.
                                  Enter(f, "txtNumber", "0399999999") : Ok(f)
                              End Sub,
                              CloseBox,
                              Sub(f)
                                  ' The refusal left the dialog open with no result, so it is
                                  ' still the form that takes the last step.
                                  Assert.Equal(DialogResult.None, f.DialogResult)
                                  Enter(f, "txtNumber", "0312345678") : Ok(f)
                              End Sub)
                    ' The matching number closes the dialog with OK.
                    Assert.Equal(DialogResult.OK, objDialog.DialogResult)
                End Using
                ' Exactly one message was raised: the mismatch message, and nothing for the
                ' matching number.
                Assert.Equal({Library.CResource.GetResource("Message_FFaxNoInputTwice", "", "Message_FFaxNoInputTwice")}, messages)
            End Using
        End Sub)
    End Sub

    <Fact>
    Public Sub SpeedDialKeysPickTheirEMailAndFaxEntriesThroughBrowse()
        InFolder(Sub(strFolder)
            ' The device holds an e-mail entry (1) and a fax entry (2), numbered as a seed writes them ("1", not "0001").
            Dim objDevice As Dev.CDevice = DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Load("10.0.0.46")
            For Each strEntry As String() In {New String() {"1", "Alice", "Email"}, New String() {"2", "Bob", "Fax"}}
                Dim objAbbr As New Dev.Device.Address.CAbbr With {.AbbrNo = strEntry(0), .DispAbbrNo = strEntry(0), .Name = strEntry(1), .IsEntry = True, .IsExist = True}
                objAbbr.SendConfiguration.AddressInfo.SendMode = strEntry(2)
                objDevice.DeviceData.Address.AbbrCollection.Add(objAbbr)
            Next
            DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Save("10.0.0.46", objDevice)
            Using objWindow As Main.FDeviceView = OpenWindow("10.0.0.46", strFolder)
                Dim objView As MdiChild.AbstractMfpView = objWindow.ShowView(FunctionTreeNodeType.AddressProgramType)
                Dim objList As ListView = Find(Of ListView)(objView, "lstProgramKey")
                ' Free key 1 points at the e-mail entry, free key 2 at the fax entry: Select Mode "Speed Dial", a name, Browse.
                For intKey As Integer = 0 To 1
                    ' A copy of the loop variable for the step lambdas, so each one uses this
                    ' pass's row: key 1 picks record row 0 (Alice), key 2 picks row 1 (Bob).
                    Dim intRow As Integer = intKey
                    Dim intListed As Integer = 0
                    ' Clears the earlier pass's selection so Edit acts on this key alone.
                    objList.SelectedItems.Clear()
                    objList.Items(intRow).Selected = True
                    CObj(objView).SetButtonsEnabled()
                    ' Four dialogs in turn: the send-mode chooser (Speed Dial, OK), the key editor
                    ' (name, then Browse), the speed-dial record list (pick a row, OK), and the
                    ' key editor again (OK).
                    Answering(Sub() Find(Of Button)(objView, "btnEdit_AcsD").PerformClick(), New List(Of String),
                              Sub(f)
                                  Find(Of RadioButton)(f, "rdoSpeedDial_Acs").Checked = True : Ok(f)
                              End Sub,
                              Sub(f)
                                  Enter(f, "txtName", "Key" & (intRow + 1)) : Find(Of Button)(f, "btnBrowse_AcsD").PerformClick()
                              End Sub,
                              Sub(f)
                                  ' The speed-dial list: both entries (an empty list is cancelled, so the test fails instead of waiting).
                                  Dim objRecords As ListView = Find(Of ListView)(f, "lstRecord")
                                  intListed = objRecords.Items.Count
                                  If intListed = 2 Then
                                      objRecords.Items(intRow).Selected = True : Ok(f)
                                  Else
                                      ' Cancelling the record list keeps the test from waiting.
                                      ' The key editor then still takes the last Ok, and the count
                                      ' assertion below reports the failure.
                                      f.DialogResult = DialogResult.Cancel
                                  End If
                              End Sub,
                              Ok)
                    ' Checked after every pass, so a record list that shows fewer or more entries
                    ' than the two seeded ones fails the test.
                    Assert.Equal(2, intListed)
                Next
                Assert.True(objWindow.WriteDevice())
            End Using
            Using objWindow As Main.FDeviceView = OpenWindow("10.0.0.46", strFolder)
                Dim objList As ListView = Find(Of ListView)(objWindow.ShowView(FunctionTreeNodeType.AddressProgramType), "lstProgramKey")
                ' After the reload, column 4 shows the entry as four digits with its name: stored
                ' "1" shows as "0001:Alice".
                Assert.Equal({"Key1", "0001:Alice"}, {objList.Items(0).SubItems(2).Text, objList.Items(0).SubItems(4).Text})
                Assert.Equal({"Key2", "0002:Bob"}, {objList.Items(1).SubItems(2).Text, objList.Items(1).SubItems(4).Text})
            End Using
        End Sub)
    End Sub

    <Fact>
    Public Sub ASpeedDialKeyKeepsItsEntrysStoredNumberWhenPickedAndWhenOpenedAgain()
        InFolder(Sub(strFolder)
            ' One e-mail entry in slot 1, stored as "1" (shown as "0001").
            Dim objDevice As Dev.CDevice = DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Load("127.0.62.2")
            ' Fills the first existing slot of the loaded device's collection instead of adding a
            ' new entry as the previous test does.
            With objDevice.DeviceData.Address.AbbrCollection(0)
                .Name = "Alice" : .IsEntry = True : .IsExist = True : .SendConfiguration.AddressInfo.SendMode = "Email"
            End With
            DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Save("127.0.62.2", objDevice)
            Using objWindow As Main.FDeviceView = OpenWindow("127.0.62.2", strFolder)
                Dim objView As MdiChild.AbstractMfpView = objWindow.ShowView(FunctionTreeNodeType.AddressProgramType)
                Find(Of ListView)(objView, "lstProgramKey").Items(0).Selected = True
                CObj(objView).SetButtonsEnabled()
                Answering(Sub() Find(Of Button)(objView, "btnEdit_AcsD").PerformClick(), New List(Of String),
                          Sub(f)
                              Find(Of RadioButton)(f, "rdoSpeedDial_Acs").Checked = True : Ok(f)
                          End Sub,
                          Sub(f)
                              Enter(f, "txtName", "Key1") : Find(Of Button)(f, "btnBrowse_AcsD").PerformClick()
                          End Sub,
                          Sub(f)
                              ' The only entry, "1", is the first row of the speed-dial record
                              ' list.
                              Find(Of ListView)(f, "lstRecord").Items(0).Selected = True : Ok(f)
                          End Sub,
                          Ok)
                Assert.True(objWindow.WriteDevice())
            End Using
            ' Read straight from the store after the window is gone: picking through Browse stores
            ' the entry's own number "1", not the "0001" the lists display.
            Assert.Equal("1", DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Load("127.0.62.2").DeviceData.Address.ProgramKeyCollection(0).SendConfiguration.AddressInfo.AbbrNo)
            Using objWindow As Main.FDeviceView = OpenWindow("127.0.62.2", strFolder)
                ' The key opened and confirmed unchanged still names the entry by "1".
                Dim objView As MdiChild.AbstractMfpView = objWindow.ShowView(FunctionTreeNodeType.AddressProgramType)
                Find(Of ListView)(objView, "lstProgramKey").Items(0).Selected = True
                CObj(objView).SetButtonsEnabled()
                ' Edit with only OK: the key editor opens on the stored key and confirms it
                ' unchanged.
                Answering(Sub() Find(Of Button)(objView, "btnEdit_AcsD").PerformClick(), New List(Of String), Ok)
                ' Checked in the open window's device, without a write: opening and confirming
                ' must not turn "1" into the displayed "0001".
                Assert.Equal("1", objWindow.TargetDevice.DeviceData.Address.ProgramKeyCollection(0).SendConfiguration.AddressInfo.AbbrNo)
            End Using
        End Sub)
    End Sub

    <Fact>
    Public Sub ASpeedDialKeyWithNoEntryPickedIsRefusedAsNecessary()
        InFolder(Sub(strFolder)
            Dim messages As New List(Of String)
            Using objWindow As Main.FDeviceView = OpenWindow("127.0.0.109", strFolder)
                Dim objView As MdiChild.AbstractMfpView = objWindow.ShowView(FunctionTreeNodeType.AddressProgramType)
                ' The first key is free, so Edit leads to the send-mode chooser first.
                Find(Of ListView)(objView, "lstProgramKey").Items(0).Selected = True
                CObj(objView).SetButtonsEnabled()
                Dim blnBrowseFocused As Boolean = False
                ' Key 1 as a speed dial, named, nothing picked: OK is refused and Browse gets the focus.
                Answering(Sub() Find(Of Button)(objView, "btnEdit_AcsD").PerformClick(), messages,
                          Sub(f)
                              Find(Of RadioButton)(f, "rdoSpeedDial_Acs").Checked = True : Ok(f)
                          End Sub,
                          Sub(f)
                              ' Focus is put on the name box before OK, so the focus check
                              ' afterwards can only pass if the refusal moved focus to Browse.
                              Enter(f, "txtName", "Key1") : Find(Of Control)(f, "txtName").Focus() : Ok(f)
                          End Sub,
                          CloseBox,
                          Sub(f)
                              Dim ctlAbbr As ContainerControl = CType(Find(Of Control)(f, "ctlAbbr"), ContainerControl)
                              ' Focus sits on the Browse button inside the ctlAbbr container: the
                              ' form's active control is the container, and the container's active
                              ' control is the button.
                              blnBrowseFocused = CType(f, Form).ActiveControl Is ctlAbbr AndAlso ctlAbbr.ActiveControl Is Find(Of Button)(ctlAbbr, "btnBrowse_AcsD")
                              ' Cancelling the refused key editor leaves the key as it was.
                              f.DialogResult = DialogResult.Cancel
                          End Sub)
                Assert.Equal({Library.CResource.GetResource("ValidateError_Neccesary", "", "ValidateError_Neccesary")}, messages)
                Assert.True(blnBrowseFocused)
                ' The cancelled edit left the key's name empty in the loaded device.
                Assert.Equal("", objWindow.TargetDevice.DeviceData.Address.ProgramKeyCollection(0).Name)
            End Using
        End Sub)
    End Sub

    <Fact>
    Public Sub AGroupKeyWrittenShowsItsGroupAndIsAcceptedAfterANewLoad()
        InFolder(Sub(strFolder)
            ' The device holds an e-mail entry (1) and group 3 "Sales" holding it.
            Dim objDevice As Dev.CDevice = DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Load("10.0.0.47")
            Dim objAbbr As New Dev.Device.Address.CAbbr With {.AbbrNo = "1", .Name = "Alice", .IsEntry = True, .IsExist = True}
            objAbbr.SendConfiguration.AddressInfo.SendMode = "Email"
            objDevice.DeviceData.Address.AbbrCollection.Add(objAbbr)
            ' Index 2 is group number 3, which is why the key list shows "3:Sales" later. Its
            ' member list holds entry "1" and its flag marks it as a group the device already has.
            With objDevice.DeviceData.Address.GroupAbbrCollection(2)
                .Name = "Sales" : .EditFlag = EEditFlag.Already : .AbbrNoList.Add("1")
            End With
            DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Save("10.0.0.47", objDevice)
            Using objWindow As Main.FDeviceView = OpenWindow("10.0.0.47", strFolder)
                Dim objView As MdiChild.AbstractMfpView = objWindow.ShowView(FunctionTreeNodeType.AddressProgramType)
                Find(Of ListView)(objView, "lstProgramKey").Items(0).Selected = True
                CObj(objView).SetButtonsEnabled()
                ' Free key 1 sends to the group: Select Mode "Group", a name, Browse, the group.
                Answering(Sub() Find(Of Button)(objView, "btnEdit_AcsD").PerformClick(), New List(Of String),
                          Sub(f)
                              Find(Of RadioButton)(f, "rdoGroup_Acs").Checked = True : Ok(f)
                          End Sub,
                          Sub(f)
                              ' The key editor has more than one btnBrowse_AcsD (ctlAbbr holds one
                              ' as well), so the group's button is looked for inside ctlGroup.
                              Enter(f, "txtName", "Key1") : Find(Of Button)(Find(Of Control)(f, "ctlGroup"), "btnBrowse_AcsD").PerformClick()
                          End Sub,
                          Sub(f)
                              ' The group list's first row is group 3, the only group with a name
                              ' in this seed.
                              Find(Of ListView)(f, "lstRecord").Items(0).Selected = True : Ok(f)
                          End Sub,
                          Ok)
                Assert.True(objWindow.WriteDevice())
            End Using
            Using objWindow As Main.FDeviceView = OpenWindow("10.0.0.47", strFolder)
                Dim messages As New List(Of String)
                Dim objView As MdiChild.AbstractMfpView = objWindow.ShowView(FunctionTreeNodeType.AddressProgramType)
                Dim objList As ListView = Find(Of ListView)(objView, "lstProgramKey")
                ' Column 4 shows the group as number and name after the reload.
                Assert.Equal("3:Sales", objList.Items(0).SubItems(4).Text)
                ' Its editor shows the group, and OK on it unchanged is accepted.
                objList.Items(0).Selected = True
                CObj(objView).SetButtonsEnabled()
                Dim strShown As String() = Nothing
                Answering(Sub() Find(Of Button)(objView, "btnEdit_AcsD").PerformClick(), messages,
                          Sub(f)
                              ' Read before OK, while the editor still shows what it loaded for
                              ' the key.
                              strShown = {Find(Of Control)(f, "lblGroupNo").Text, Find(Of Control)(f, "lblGroupName").Text}
                              Ok(f)
                          End Sub)
                Assert.Equal({"3", "Sales"}, strShown)
                ' No message box came up, so the unchanged group key passed the editor's checks
                ' after a fresh load.
                Assert.Empty(messages)
            End Using
        End Sub)
    End Sub

    <Fact>
    Public Sub ThePrefixScreenMarksEditsAndDeletesByWhatTheDeviceHolds()
        InFolder(Sub(strFolder)
            ' Slot 2 holds a prefix the device has (registered); slot 1 is free.
            Dim objDevice As Dev.CDevice = DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Load("10.0.0.44")
            Dim objScan As Dev.Device.AdminSetting.Permanent.CScan = objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan
            ' Index 1 is slot 2. With both its prefix and suffix flags set to eNone, the window
            ' treats the slot as one the device already holds.
            objScan.PrefixSettingList(1).Prefix = "OLD"
            objScan.PrefixSettingList(1).EditFlag = EEditFlag.eNone
            objScan.SuffixSettingList(1).EditFlag = EEditFlag.eNone
            DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Save("10.0.0.44", objDevice)
            Using objWindow As Main.FDeviceView = OpenWindow("10.0.0.44", strFolder)
                Dim objView As MdiChild.AbstractMfpView = objWindow.ShowView(FunctionTreeNodeType.AddressPrefixSuffixType)
                Dim objList As ListView = Find(Of ListView)(objView, "lstData")
                Dim objPrefixes As Dev.Device.AdminSetting.Permanent.Parameter.CPrefixSettingCollection = objWindow.TargetDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList
                ' Edits one row through its dialog; the earlier selection is cleared first, so
                ' only the given row is selected when Edit is pressed.
                Dim Edit As Action(Of Integer, String) = Sub(intRow, strPrefix)
                                                             objList.SelectedItems.Clear()
                                                             objList.Items(intRow).Selected = True
                                                             CObj(objView).SetButtonsEnabled()
                                                             Answering(Sub() Find(Of Button)(objView, "btnEdit_AcsD").PerformClick(), New List(Of String),
                                                                       Sub(f)
                                                                           Enter(f, "txtPrefix", strPrefix) : Ok(f)
                                                                       End Sub)
                                                         End Sub
                ' Deletes one row and answers the delete question with Yes.
                Dim Delete As Action(Of Integer) = Sub(intRow)
                                                       objList.SelectedItems.Clear()
                                                       objList.Items(intRow).Selected = True
                                                       CObj(objView).SetButtonsEnabled()
                                                       Answering(Sub() Find(Of Button)(objView, "btnDelete_Acs").PerformClick(), New List(Of String), Yes)
                                                   End Sub
                ' A free slot filled is added; a registered one changed is edited.
                Edit(0, "NEW")
                Assert.Equal(EEditFlag.eAdd, objPrefixes(0).EditFlag)
                ' Slot 2 is registered, so a change to it gives eEdit.
                Edit(1, "CHANGED")
                Assert.Equal(EEditFlag.eEdit, objPrefixes(1).EditFlag)
                ' Deleting: what the device holds is marked for deletion, what was only added here is free again.
                Delete(1)
                Assert.Equal(EEditFlag.eDelete, objPrefixes(1).EditFlag)
                ' Slot 1 held only what this window added, so deleting it returns it to eNoEntry,
                ' with nothing left for the device to remove.
                Delete(0)
                Assert.Equal(EEditFlag.eNoEntry, objPrefixes(0).EditFlag)
                ' Both deletions clear the prefix text, whichever flag they set.
                Assert.Equal({"", ""}, {objPrefixes(0).Prefix, objPrefixes(1).Prefix})
            End Using
        End Sub)
    End Sub

    <Fact>
    Public Sub AnInvalidSuffixKeepsThePrefixNodeInErrorWhenAPrefixIsEdited()
        InFolder(Sub(strFolder)
            Using objWindow As Main.FDeviceView = OpenWindow("10.0.0.55", strFolder)
                Dim objView As MdiChild.AbstractMfpView = objWindow.ShowView(FunctionTreeNodeType.AddressPrefixSuffixType)
                ' Suffix 2 holds an invalid entry; pair 1 is then filled in its dialog.
                objWindow.TargetDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList(1).EditFlag = EEditFlag.eError
                Find(Of ListView)(objView, "lstData").Items(0).Selected = True
                CObj(objView).SetButtonsEnabled()
                Answering(Sub() Find(Of Button)(objView, "btnEdit_AcsD").PerformClick(), New List(Of String),
                          Sub(f)
                              Enter(f, "txtPrefix", "NEW") : Ok(f)
                          End Sub)
                Assert.Equal(EEditFlag.eAdd, objWindow.TargetDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList(0).EditFlag)
                ' The tree node for prefix settings, read by its index in the window's parameter
                ' info.
                Dim strNode As String = objWindow.ParameterInfo.FunctionNodeArray(CParameterInfo.TreeItem_PrefixSetting).Text
                ' The node still carries the error mark even though the edit made pair 1 valid,
                ' because suffix 2 remains flagged eError.
                Assert.Contains(Library.CResource.GetResource("EditMode_Error", "", ""), strNode)
            End Using
        End Sub)
    End Sub

    <Fact>
    Public Sub DeletingAPrefixThatIsNotTheDefaultKeepsTheDefault()
        InFolder(Sub(strFolder)
            ' Slots 1 and 2 hold prefixes the device has; slot 1 is the default.
            Dim objDevice As Dev.CDevice = DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Load("127.0.61.3")
            Dim objScan As Dev.Device.AdminSetting.Permanent.CScan = objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan
            For i As Integer = 0 To 1
                objScan.PrefixSettingList(i).Prefix = "P" & (i + 1)
                objScan.PrefixSettingList(i).EditFlag = EEditFlag.eNone
                objScan.SuffixSettingList(i).EditFlag = EEditFlag.eNone
            Next
            ' "No1" names slot 1 as the default pair.
            objScan.PrefixSuffixDefaultNo = "No1"
            DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Save("127.0.61.3", objDevice)
            Using objWindow As Main.FDeviceView = OpenWindow("127.0.61.3", strFolder)
                Dim objView As MdiChild.AbstractMfpView = objWindow.ShowView(FunctionTreeNodeType.AddressPrefixSuffixType)
                Dim objList As ListView = Find(Of ListView)(objView, "lstData")
                objList.SelectedItems.Clear()
                ' Row 1 is slot 2, the prefix that is not the default.
                objList.Items(1).Selected = True
                CObj(objView).SetButtonsEnabled()
                Answering(Sub() Find(Of Button)(objView, "btnDelete_Acs").PerformClick(), New List(Of String), Yes)
                Assert.Equal(EEditFlag.eDelete, objWindow.TargetDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList(1).EditFlag)
                ' Deleting slot 2 leaves the default on slot 1 unchanged.
                Assert.Equal("No1", objWindow.TargetDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSuffixDefaultNo)
            End Using
        End Sub)
    End Sub

    <Fact>
    Public Sub UntickingASendModeInTheProgramKeyFilterWithNoRowSelectedHidesThatMode()
        InFolder(Sub(strFolder)
            Using objWindow As Main.FDeviceView = OpenWindow("127.0.61.4", strFolder)
                Dim objView As MdiChild.AbstractMfpView = objWindow.ShowView(FunctionTreeNodeType.AddressProgramType)
                Dim objList As ListView = Find(Of ListView)(objView, "lstProgramKey")
                Dim objFilter As CheckedListBox = Find(Of CheckedListBox)(objView, "clbSendModeFilter")
                ' A new device's keys are all free, listed under the last filter item ("unregistered").
                Assert.NotEqual(0, objList.Items.Count)
                ' Clears the checked list's selection, so the untick below happens with no row of
                ' it selected.
                objFilter.ClearSelected()
                ' The last filter item lists the unregistered keys. Unticking it removes every key
                ' of a fresh device from the list at once, so the count drops to zero.
                objFilter.SetItemChecked(objFilter.Items.Count - 1, False)
                Assert.Equal(0, objList.Items.Count)
            End Using
        End Sub)
    End Sub

    <Fact>
    Public Sub ARegisteredTitleEditedOrDeletedOnItsScreenMakesTheWindowWritable()
        InFolder(Sub(strFolder)
            ' Edits the first title row through its dialog; the title text goes into the
            ' txtMailInfo box.
            Dim Edit As Action(Of MdiChild.AbstractMfpView, String) = Sub(objView, strTitle)
                                                                         Find(Of ListView)(objView, "lstTitle").Items(0).Selected = True
                                                                         CObj(objView).SetButtonsEnabled()
                                                                         Answering(Sub() Find(Of Button)(objView, "btnEdit_AcsD").PerformClick(), New List(Of String),
                                                                                   Sub(f)
                                                                                       Enter(f, "txtMailInfo", strTitle) : Ok(f)
                                                                                   End Sub)
                                                                     End Sub
            ' Title 01 set on its free slot and written: the device holds it.
            Using objWindow As Main.FDeviceView = OpenWindow("10.0.0.45", strFolder)
                Edit(objWindow.ShowView(FunctionTreeNodeType.AddressTitleType), "Invoice")
                Assert.True(objWindow.WriteDevice())
            End Using
            Using objWindow As Main.FDeviceView = OpenWindow("10.0.0.45", strFolder)
                Dim objWrite As Button = Find(Of Button)(objWindow, "btnWrite_AcsD")
                Dim objView As MdiChild.AbstractMfpView = objWindow.ShowView(FunctionTreeNodeType.AddressTitleType)
                Assert.Equal("Invoice", objWindow.TargetDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList(0).SubjectTitle)
                ' A window freshly loaded with nothing changed keeps its Write button disabled, so
                ' the enabled checks below come from the edit alone.
                Assert.False(objWrite.Enabled)
                ' The registered title changed on its screen is an edit; deleted, a deletion; both are written.
                Edit(objView, "Receipt")
                Assert.True(objWrite.Enabled)
                Assert.True(objWindow.WriteDevice())
                ' Read straight from the store, so this checks the written value and not the
                ' window's copy.
                Assert.Equal("Receipt", DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Load("10.0.0.45").DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList(0).SubjectTitle)
            End Using
            Using objWindow As Main.FDeviceView = OpenWindow("10.0.0.45", strFolder)
                Dim objView As MdiChild.AbstractMfpView = objWindow.ShowView(FunctionTreeNodeType.AddressTitleType)
                Find(Of ListView)(objView, "lstTitle").Items(0).Selected = True
                CObj(objView).SetButtonsEnabled()
                ' The delete question is answered with Yes; after that the Write button must be
                ' enabled again.
                Answering(Sub() Find(Of Button)(objView, "btnDelete_Acs").PerformClick(), New List(Of String), Yes)
                Assert.True(Find(Of Button)(objWindow, "btnWrite_AcsD").Enabled)
                Assert.True(objWindow.WriteDevice())
                ' The deleted title is stored as an empty string.
                Assert.Equal("", DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Load("10.0.0.45").DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList(0).SubjectTitle)
            End Using
        End Sub)
    End Sub

    <Fact>
    Public Sub ASpeedDialEntryIsAddedFromItsNodeAndALinkedOneDeletedClearsItsKey()
        InFolder(Sub(strFolder)
            ' The device holds fax entries 3 "Carol" and 4 "Erin"; program key 1 sends to 3, key 2 to 4 in the four
            ' digits a key picked through Browse holds.
            Dim objDevice As Dev.CDevice = DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Load("10.0.0.49")
            For Each strEntry As String() In {New String() {"3", "Carol"}, New String() {"4", "Erin"}}
                ' Slots are numbered from 1 and indexed from 0, so entry 3 is index 2 and entry 4
                ' is index 3.
                With objDevice.DeviceData.Address.AbbrCollection(CInt(strEntry(0)) - 1)
                    .Name = strEntry(1) : .IsEntry = True : .IsExist = True : .SendConfiguration.AddressInfo.SendMode = "Fax"
                End With
            Next
            ' Key 1 names its entry as "3" and key 2 as "0004", so both number formats have to be
            ' recognised as links when the entries change.
            For Each strKey As String() In {New String() {"1", "3"}, New String() {"2", "0004"}}
                With objDevice.DeviceData.Address.ProgramKeyCollection(CInt(strKey(0)) - 1)
                    .Name = "Key" & strKey(0) : .EditFlag = EEditFlag.Entry
                    .SendConfiguration.AddressInfo.SendMode = "Abbr" : .SendConfiguration.AddressInfo.AbbrNo = strKey(1)
                End With
            Next
            DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Save("10.0.0.49", objDevice)
            Dim messages As New List(Of String)
            Using objWindow As Main.FDeviceView = OpenWindow("10.0.0.49", strFolder)
                Dim objView As MdiChild.AbstractMfpView = objWindow.ShowView(FunctionTreeNodeType.AddressSpeedDialType)
                Dim objList As ListView = Find(Of ListView)(objView, "lstDial")
                ' Free slot 1: Edit asks the send mode (fax), then the entry editor takes a name and a number.
                objList.Items(0).Selected = True
                CObj(objView).SetButtonsEnabled()
                ' The first dialog asks the send mode and takes its default with Ok; the entry
                ' editor then gets a name and a number in the fax part's txtNumber.
                Answering(Sub() Find(Of Button)(objView, "btnEdit_AcsD").PerformClick(), messages, Ok,
                          Sub(f)
                              Enter(f, "txtName", "Eve")
                              Find(Of Control)(Find(Of Control)(f, "ctlFax"), "txtNumber").Text = "0612345678"
                              Ok(f)
                          End Sub)
                ' Entry 3 deleted: the delete question, then the link message naming the program keys.
                objList.SelectedItems.Clear()
                objList.Items(2).Selected = True
                CObj(objView).SetButtonsEnabled()
                ' Both questions are answered Yes. messages(0) is the delete question and
                ' messages(1) the link message, since the first two dialogs of this test raised no
                ' message box.
                Answering(Sub() Find(Of Button)(objView, "btnDelete_Acs").PerformClick(), messages, Yes, Yes)
                Assert.Contains(Library.CResource.GetResource("TreeItem_ProgramKeySetting", "", ""), messages(1))
                ' Entry 4 moved to 10 with Change No: the free number picked, then the link message; key 2 follows it.
                objList.SelectedItems.Clear()
                objList.Items(3).Selected = True
                CObj(objView).SetButtonsEnabled()
                Answering(Sub() Find(Of Button)(objView, "btnChangeNo_AcsD").PerformClick(), messages,
                          Sub(f)
                              ' The number list's item tags count from 0, so tag 9 is entry number
                              ' 10.
                              Find(Of ListView)(f, "lstAbbrNo").Items.Cast(Of ListViewItem)().First(Function(i) CInt(i.Tag) = 9).Selected = True : Ok(f)
                          End Sub, Yes)
                Assert.True(objWindow.WriteDevice())
            End Using
            Dim objAddress As Dev.Device.CAddress = DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Load("10.0.0.49").DeviceData.Address
            ' Entry 4 now sits at index 9 (number 10), and key 2, seeded as "0004", now names it
            ' as "10" and keeps its name.
            Assert.Equal("Erin 10 Key2", objAddress.AbbrCollection(9).Name & " " & objAddress.ProgramKeyCollection(1).SendConfiguration.AddressInfo.AbbrNo & " " & objAddress.ProgramKeyCollection(1).Name)
            ' The entry added on free slot 1 was written with its name and fax number.
            Assert.Equal("Eve 0612345678", objAddress.AbbrCollection(0).Name & " " & objAddress.AbbrCollection(0).SendConfiguration.AddressInfo.FaxMode.PhoneNumber)
            ' The deleted entry 3 no longer exists in the store.
            Assert.False(objAddress.AbbrCollection(2).IsExist)
            ' Key 1 pointed at the deleted entry, so both its name and its entry number are stored
            ' empty; the concatenation is empty only if both are.
            Assert.Equal("", objAddress.ProgramKeyCollection(0).Name & objAddress.ProgramKeyCollection(0).SendConfiguration.AddressInfo.AbbrNo)
        End Sub)
    End Sub

    <Fact>
    Public Sub DeletingAVlanGroupClearsItsKeyOnTheOpenVlanKeyList()
        InFolder(Sub(strFolder)
            ' The VLAN book holds group 101 "VTeam" and program key 401 "VKey", which sends to it.
            Dim objDevice As Dev.CDevice = DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Load("10.0.0.54")
            ' The VLAN address book is only used when the device has VLAN enabled.
            objDevice.IsVLANEnable = True
            With objDevice.DeviceDataVLAN.Address
                ' Index 0 of the VLAN group collection is group 101, the number the key below
                ' sends to.
                .GroupAbbrCollection(0).Name = "VTeam"
                With .ProgramKeyCollection(0)
                    .Name = "VKey" : .EditFlag = EEditFlag.NOCHANGE
                    .SendConfiguration.AddressInfo.SendMode = "GroupAbbr" : .SendConfiguration.AddressInfo.GroupAbbrNo = "101"
                End With
            End With
            DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Save("10.0.0.54", objDevice)
            Dim messages As New List(Of String)
            Using objWindow As Main.FDeviceView = OpenWindow("10.0.0.54", strFolder)
                ' The key list is shown before the group screen and kept, so the later check sees
                ' whether this already-open list was refreshed.
                Dim objKeys As ListView = Find(Of ListView)(objWindow.ShowView(FunctionTreeNodeType.AddressProgramTypeVLAN), "lstProgramKey")
                Assert.Contains(objKeys.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem)(), Function(s) s.Text = "VKey")
                ' Group Setting VLAN > group 101 > Delete: the delete question, then the link message naming the program keys.
                Dim objView As MdiChild.AbstractMfpView = objWindow.ShowView(FunctionTreeNodeType.AddressGroupTypeVLAN)
                Find(Of ListView)(objView, "lstGroup").Items(0).Selected = True
                CObj(objView).SetButtonsEnabled()
                ' Yes to the delete question, then Yes to the message naming the linked program
                ' keys.
                Answering(Sub() Find(Of Button)(objView, "btnDelete_Acs").PerformClick(), messages, Yes, Yes)
                ' The linked key is cleared in the loaded VLAN data, not only on screen.
                Assert.Equal("", objWindow.TargetDevice.DeviceDataVLAN.Address.ProgramKeyCollection(0).Name)
                ' The open key list shows the key cleared.
                Assert.DoesNotContain(objKeys.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem)(), Function(s) s.Text = "VKey")
            End Using
        End Sub)
    End Sub

    <Fact>
    Public Sub ChangingAnEntrysSendModeKeepsAnEmptyGroupItWasNotIn()
        InFolder(Sub(strFolder)
            Using objWindow As Main.FDeviceView = OpenWindow("10.0.0.53", strFolder)
                Dim objAddress As Dev.Device.CAddress = objWindow.TargetDevice.DeviceData.Address
                ' Group 1 is a registered fax group that has no members yet.
                With objAddress.GroupAbbrCollection(0)
                    ' A named group the device already has, typed as a fax group, with no member
                    ' numbers.
                    .Name = "Team" : .EditFlag = EEditFlag.Already : .WhatIsMySendGroup = Dev.Device.Common.CEnumDefine.SendGroupType.Fax
                End With
                ' Entry 1 changes from fax to FTP, as its editor's OK does; the change is confirmed.
                Dim objOriginal As Dev.Device.Address.CAbbr = objAddress.AbbrCollection(0).Copy()
                objOriginal.SendConfiguration.AddressInfo.SendMode = "Fax"
                Dim objEdit As Dev.Device.Address.CAbbr = objOriginal.Copy()
                objEdit.EditFlag = EEditFlag.Edited
                objEdit.SendConfiguration.AddressInfo.SendMode = "Ftp"
                Dim enmResult As DialogResult = DialogResult.None
                ' Called directly instead of through the editor. Its confirmation is answered with
                ' Yes, and its result is kept for the check below.
                Answering(Sub() enmResult = Utility.CAbbr.LinkCancelToGroupAndProgram(objOriginal, objEdit, objAddress.GroupAbbrCollection, objAddress.ProgramKeyCollection, objWindow.ParameterInfo), New List(Of String), Yes)
                ' OK means the send-mode change is confirmed and may go ahead.
                Assert.Equal(DialogResult.OK, enmResult)
                ' The group keeps its flag and name even though its fax type no longer matches the
                ' entry, because the entry was never one of its members.
                Assert.Equal(EEditFlag.Already, objAddress.GroupAbbrCollection(0).EditFlag)
                Assert.Equal("Team", objAddress.GroupAbbrCollection(0).Name)
            End Using
        End Sub)
    End Sub

End Class
