' Ties one admin-setting screen to its list view by calling, through reflection, Shared methods of
' a process class picked from the screen's class name, and falls back to the screen's own controls
' when that class lacks a method. The expected order is New, InitControl, one InitListView
' variant, then BeginUpdateListView, one CreateViewSubItem per setting and EndUpdateListView.
' After that, DataChengedProcess handles each edit and ReviewSubItem reports the screen's state
' for the tree. Rows and myTypes entries are paired by position, and myFirstValues keeps each
' type's first value so that edits are judged against it unless the process class supplies a
' default. GetTreeType is a Shared lookup from a setting to its tree node and uses no instance
' state.
Imports System.Reflection
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common

Namespace GUI.MdiChild.AdminSetting.Common
    ''' <summary>
    ''' Drives an admin-setting screen's list: one row per setting (title, current value, error),
    ''' the setting's editor (the screen's control named as its CConst.TypeAdminSetting) shown for
    ''' the selected row, and a change in an editor written into the device data, validated, shown
    ''' in its row and rolled up into the function tree. The per-screen work (which control holds a
    ''' type, its shown text and value, the loaded value, GUIToObject, InitControl) is done by the
    ''' screen's Common.Process class, picked by the screen's type. A row whose value differs from
    ''' the loaded one is shown bold; a row with a validation error shows the message and is red.
    ''' </summary>
    Public Class CControl

        Private Const COLUMN_CATEGORY As Integer = 0

        ''' <summary>
        ''' The screen. Controls are looked up inside it by name, the fallback GUIToObject is called
        ''' on it by name, and it is passed to any process-method parameter whose type is a Control.
        ''' </summary>
        Private myForm As System.Windows.Forms.Control
        ''' <summary>
        ''' The settings as loaded. They are passed only to the process class's GetDefaultData, so
        ''' that IsEdited can compare against the value from before editing.
        ''' </summary>
        Private myOriginalDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting
        Private myListView As ListView
        Private myParameterInfo As CParameterInfo
        ''' <summary>
        ''' The screen's item index from New. Every Integer parameter of a process method receives
        ''' it, and IsFoundError uses it so that errors are looked up for this item only.
        ''' </summary>
        Private myLineIndex As Integer
        ''' <summary>
        ''' Set by InitControl. ToEditFlag asks the error list about this node, so before
        ''' InitControl it holds the enum's default value.
        ''' </summary>
        Private myNodeType As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType
        Private myDevice As DataObjectV719.CDevice
        ''' <summary>
        ''' Nothing for a screen not listed in GetProcessType. In that case every InvokeProcess
        ''' returns False and only the fallbacks run.
        ''' </summary>
        Private myProcessType As Type
        ''' <summary>
        ''' One entry per row, in row order: entry i belongs to list row i. RefreshRow depends on
        ''' this pairing.
        ''' </summary>
        Private myTypes As New List(Of CConst.TypeAdminSetting)
        ''' <summary>
        ''' The first value seen for each type. It is not cleared by BeginUpdateListView, so a
        ''' rebuilt list still compares against the value from the first build.
        ''' </summary>
        Private myFirstValues As New Dictionary(Of CConst.TypeAdminSetting, String)
        ''' <summary>
        ''' Column of the setting title. The value is in column myTitleColumn + 1 and the error in
        ''' column myTitleColumn + 2, so it is 0 normally and 1 when there is a category column.
        ''' </summary>
        Private myTitleColumn As Integer = 0
        ''' <summary>
        ''' When True, this class never adds or redraws rows; it only tracks types and their edit
        ''' state.
        ''' </summary>
        Private myIsGroupList As Boolean = False
        ''' <summary>
        ''' Created on first use from the list's font and then reused.
        ''' </summary>
        Private myBoldFont As System.Drawing.Font

        Public Sub New(ByVal objForm As System.Windows.Forms.Control, ByVal objOriginalDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting, _
                       ByVal objListView As ListView, ByVal objParameterInfo As CParameterInfo, ByVal intLineIndex As Integer)
            myForm = objForm
            myOriginalDeviceAdminSetting = objOriginalDeviceAdminSetting
            myListView = objListView
            myParameterInfo = objParameterInfo
            myLineIndex = intLineIndex
            ' Resolved once from the runtime class name, i.e. the most-derived class. A subclass
            ' of a listed screen with a different name therefore gets no process class.
            myProcessType = GetProcessType(objForm.GetType().Name)
        End Sub

#Region "初期化"
        ''' <summary>Remembers the screen's tree node and lets the screen's process class set up its editors.</summary>
        Public Sub InitControl(ByVal enmNodeType As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType, ByVal objParameterInfo As CParameterInfo, ByVal objDevice As DataObjectV719.CDevice)
            myNodeType = enmNodeType
            myParameterInfo = objParameterInfo
            myDevice = objDevice
            ' No setting object and no particular setting apply here, so Nothing and type 0 are
            ' passed. The process method takes the screen, parameter info or device by parameter
            ' type; if the class has no InitControl, nothing happens.
            CallProcess("InitControl", Nothing, CType(0, CConst.TypeAdminSetting), objDevice)
        End Sub

        ''' <summary>Columns setting | value | error; the value column takes the width the title leaves (intScrollWidth kept free for the scroll bar).</summary>
        Public Sub InitListView(ByVal intScrollWidth As Integer, ByVal blnMultiSelect As Boolean)
            ' Must match the columns created below, because RefreshRow writes the value and error
            ' cells relative to myTitleColumn.
            myTitleColumn = 0
            CreateColumns(intScrollWidth, blnMultiSelect, "ListColumn_SettingItem", "ListColumn_SettingValue", "ListColumn_ErrorMessage")
        End Sub

        ''' <summary>As InitListView with a first column for the row's category.</summary>
        Public Sub InitListView_Category(ByVal intScrollWidth As Integer, ByVal blnMultiSelect As Boolean)
            ' The category takes column 0, which moves the title, value and error one column
            ' right.
            myTitleColumn = 1
            CreateColumns(intScrollWidth, blnMultiSelect, "ListColumn_Category", "ListColumn_SettingItem", "ListColumn_SettingValue", "ListColumn_ErrorMessage")
        End Sub

        ''' <summary>The application list: status | application ID | name | group | error; the screen adds the rows.</summary>
        Public Sub InitListView_Group(ByVal intScrollWidth As Integer, ByVal blnMultiSelect As Boolean)
            ' From here on, CreateViewSubItem and RefreshRow leave the rows to the screen and only
            ' track types and edit state.
            myIsGroupList = True
            myTitleColumn = 0
            CreateColumns(intScrollWidth, blnMultiSelect, "ListColumn_Status", "ListColumn_AppId", "ListColumn_AppName", "ListColumn_AppGroup", "ListColumn_ErrorMessage")
        End Sub

        Private Sub CreateColumns(ByVal intScrollWidth As Integer, ByVal blnMultiSelect As Boolean, ByVal ParamArray aryResource() As String)
            ' Without a list view there is nothing to lay out; the other list methods also return
            ' early in that case.
            If myListView Is Nothing Then Return
            Library.CFormUtility.SetListViewStyle(myListView, Nothing, Nothing, blnMultiSelect)
            ' Clearing first lets an InitListView variant be called again without leaving the old
            ' columns.
            myListView.Columns.Clear()
            ' The usable width is the client width minus the scroll allowance, but at least 300.
            ' For example, 620 − 20 = 600, while a 250 pixel client gives max(230, 300) = 300.
            Dim intWidth As Integer = Math.Max(myListView.ClientSize.Width - intScrollWidth, 300)
            ' Integer division gives equal widths and drops the remainder: 600 over 4 columns is
            ' 150 each, and 300 over 3 is 100 each.
            Dim intEach As Integer = intWidth \ aryResource.Length
            For Each strResource As String In aryResource
                myListView.Columns.Add(Library.CResource.GetResource(strResource, "", ""), intEach)
            Next
        End Sub
#End Region

#Region "一覧"
        Public Sub BeginUpdateListView()
            If myListView Is Nothing Then Return
            ' Drawing stays suspended until EndUpdateListView, so the rows are not repainted one
            ' by one while they are added.
            myListView.BeginUpdate()
            myListView.Items.Clear()
            ' Cleared together with the rows so the pairing by position starts from zero.
            ' CreateViewSubItem also treats an empty myTypes as the start of a new list.
            myTypes.Clear()
        End Sub

        Public Sub EndUpdateListView()
            If myListView Is Nothing Then Return
            myListView.EndUpdate()
            ' Selects the first row only when nothing is selected, so a freshly built list starts
            ' with a selection; an empty list is left as it is.
            If myListView.Items.Count > 0 AndAlso myListView.SelectedItems.Count = 0 Then
                myListView.Items(0).Selected = True
            End If
        End Sub

        ''' <summary>
        ''' Adds the setting's row (title from strResource, the editor's text as value) and appends
        ''' its type to the screen's type list, so rows and list entries stay paired by position.
        ''' In the application list the screen adds the rows itself; only the type is kept.
        ''' </summary>
        Public Sub CreateViewSubItem(ByVal strResource As String, ByVal enmType As CConst.TypeAdminSetting, ByRef aryTypeList() As CConst.TypeAdminSetting, Optional ByVal strCategory As String = Nothing)
            ' The first row after BeginUpdateListView starts the screen's list anew, so a list
            ' built again keeps rows and types paired.
            If myTypes.Count = 0 Then aryTypeList = Nothing
            ' The array grows by one for each call. Starting from Nothing it gets length 1. At
            ' length 3, ReDim Preserve with upper bound 3 makes it length 4, and the new type goes
            ' into index 3.
            If aryTypeList Is Nothing Then
                ReDim aryTypeList(0)
            Else
                ReDim Preserve aryTypeList(aryTypeList.Length)
            End If
            ' The screen's array and myTypes receive the type at the same position, so both stay
            ' aligned with the rows.
            aryTypeList(aryTypeList.Length - 1) = enmType
            myTypes.Add(enmType)
            ' Only the first value is stored; a later rebuild does not overwrite it. If neither
            ' the process class nor a control named after the type gives a value at this point, ""
            ' is stored.
            If Not myFirstValues.ContainsKey(enmType) Then
                myFirstValues(enmType) = GetDisplayData(enmType)
            End If
            ' For the application list, or when there is no list view, only the type bookkeeping
            ' is done; the screen adds its rows itself.
            If myIsGroupList OrElse myListView Is Nothing Then Return

            ' The row's Tag is its editor's name (the type's name), by which screens find the row.
            Dim objItem As New ListViewItem() With {.Tag = enmType.ToString()}
            ' With a category column, Text is the category ("" when none is given) and the title
            ' goes into the next cell, following the column order.
            If myTitleColumn = 1 Then
                objItem.Text = If(strCategory Is Nothing, "", Library.CResource.GetResource(strCategory, "", ""))
                objItem.SubItems.Add(Library.CResource.GetResource(strResource, "", ""))
            Else
                objItem.Text = Library.CResource.GetResource(strResource, "", "")
            End If
            ' Two empty cells for the value and the error, so the cells at myTitleColumn + 1 and +
            ' 2 exist before RefreshRow writes them: cells 0–2 normally, 0–3 with a category.
            objItem.SubItems.Add("")
            objItem.SubItems.Add("")
            myListView.Items.Add(objItem)
            ' The new row's index equals myTypes.Count − 1 only because one row and one type were
            ' added together. RefreshRow fills the value, error, color and font in one pass.
            RefreshRow(myTypes.Count - 1)
        End Sub

        ''' <summary>A row of an item of a list setting (e.g. one application group): its title carries the item's index.</summary>
        Public Sub CreateViewSubItem(ByVal strResource As String, ByVal strItemIndex As String, ByVal enmType As CConst.TypeAdminSetting, ByRef aryTypeList() As CConst.TypeAdminSetting)
            CreateViewSubItem(strResource, enmType, aryTypeList)
            ' Targets the row just added, the last one. Nothing is appended for the application
            ' list, without rows, or for an empty index.
            If Not myIsGroupList AndAlso myListView IsNot Nothing AndAlso myListView.Items.Count > 0 AndAlso Not String.IsNullOrEmpty(strItemIndex) Then
                Dim objItem As ListViewItem = myListView.Items(myListView.Items.Count - 1)
                ' SubItems(myTitleColumn) is the title cell in both layouts, since Text is
                ' SubItems(0). A title "Name" with index "3" becomes "Name 3".
                objItem.SubItems(myTitleColumn).Text &= " " & strItemIndex
            End If
        End Sub

        ''' <summary>Shows the type's editor (the screen hides the others first).</summary>
        Public Sub VisibleTargetPanel(ByVal enmType As CConst.TypeAdminSetting)
            ' A process-class VisibleTargetPanel takes precedence. Only when the class has none is
            ' the control found by GetControl made visible; if no control is found, nothing is
            ' shown.
            If Not CallProcess("VisibleTargetPanel", Nothing, enmType, myDevice) Then
                Dim objControl As Control = GetControl(enmType)
                If objControl IsNot Nothing Then objControl.Visible = True
            End If
        End Sub
#End Region

#Region "変更"
        ''' <summary>
        ''' A setting changed: the screen's values go into the device data, all admin settings are
        ''' validated (AllValidator clears the admin error list, so it is asked for AdminAll as the
        ''' application screens do), the rows show the new values and the tree is updated.
        ''' </summary>
        Public Sub DataChengedProcess(ByVal enmType As CConst.TypeAdminSetting, ByVal objParameterInfo As CParameterInfo, ByVal objDevice As DataObjectV719.CDevice)
            ' Without a device nothing is written or validated, and the rows keep their current
            ' state.
            If objDevice Is Nothing Then Return
            ' Kept so that later value, default and control lookups pass this device to the
            ' process class.
            myDevice = objDevice
            Dim objSetting As DataObjectV719.Device.CDeviceAdminSetting = objDevice.DeviceData.DeviceAdminSetting
            ' Values are written into the device's current admin setting, not the original one.
            ' When the process class has no GUIToObject, the screen's public GUIToObject is called
            ' late-bound by name, which throws if the screen has no such method.
            If Not CallProcess("GUIToObject", objSetting, enmType, objDevice) Then
                CallByName(myForm, "GUIToObject", CallType.Method, objSetting)
            End If
            ' Must run before the rows are redrawn, because RefreshRow reads errors from the list
            ' that this validation fills.
            Utility.CAdmin.AllValidator(objSetting, objParameterInfo, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll, objDevice)
            ' Stored after validation so that RefreshRow and ToEditFlag read the error list that
            ' was just filled.
            myParameterInfo = objParameterInfo
            ' Every row is redrawn, not only enmType's, because validating one setting can add or
            ' clear errors on others.
            For intIndex As Integer = 0 To myTypes.Count - 1
                RefreshRow(intIndex)
            Next
            ' The tree is updated last, once the data and the rows reflect the change.
            objParameterInfo.UpdateTree(objDevice)
        End Sub

        ''' <summary>
        ''' The screen's state for the tree: OnError when the admin error list holds an error of this
        ''' node, Edited when a row's value differs from the loaded one, else NoChange. Rows are
        ''' redrawn. intLineIndex is the screen's item index as given to New (-1, or e.g. the LDAP
        ''' server shown); all rows of the screen are reviewed.
        ''' </summary>
        Public Function ReviewSubItem(ByVal intLineIndex As Integer) As CEnumDefine.EEditFlag
            Dim blnEdited As Boolean = False
            For intIndex As Integer = 0 To myTypes.Count - 1
                ' RefreshRow returns the edit state even when it draws nothing (application list
                ' or missing row), so the result is correct without rows. The loop does not stop
                ' at the first edited row, so every row gets redrawn.
                If RefreshRow(intIndex) Then blnEdited = True
            Next
            Return ToEditFlag(blnEdited)
        End Function

        ''' <summary>ReviewSubItem for a list made with InitListView_Category.</summary>
        Public Function ReviewSubItem_Category(ByVal intLineIndex As Integer) As CEnumDefine.EEditFlag
            ' No separate handling is needed, because myTitleColumn already shifts the value and
            ' error cells for the category layout.
            Return ReviewSubItem(intLineIndex)
        End Function

        ''' <summary>
        ''' The application list: the row of strAppId shows whether its value differs from the
        ''' loaded one; the result is as ReviewSubItem's.
        ''' </summary>
        Public Function ReviewSubItem_Group(ByVal strAppId As String, ByVal objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting) As CEnumDefine.EEditFlag
            Dim blnEdited As Boolean = False
            ' The edit state covers every type the screen tracks, not only strAppId's, so the
            ' status shown for that row reflects the whole screen.
            For Each enmType As CConst.TypeAdminSetting In myTypes
                If IsEdited(enmType) Then blnEdited = True
            Next
            If myListView IsNot Nothing Then
                For Each objItem As ListViewItem In myListView.Items
                    ' The row is matched by the text in cell 1, the application ID column from
                    ' InitListView_Group. Its status cell (Text) gets the "EditMode_Edit" resource
                    ' text or is cleared, and its font becomes bold or normal.
                    If objItem.SubItems.Count > 1 AndAlso objItem.SubItems(1).Text = strAppId Then
                        objItem.Text = If(blnEdited, Library.CResource.GetResource("EditMode_Edit", "", ""), "")
                        objItem.Font = If(blnEdited, BoldFont(), myListView.Font)
                    End If
                Next
            End If
            Return ToEditFlag(blnEdited)
        End Function

        Private Function BoldFont() As System.Drawing.Font
            ' Built only when first needed and then reused, so callers must already have checked
            ' myListView. If the list's font changes later, the cached bold font is not rebuilt.
            If myBoldFont Is Nothing Then myBoldFont = New System.Drawing.Font(myListView.Font, System.Drawing.FontStyle.Bold)
            Return myBoldFont
        End Function

        Private Function ToEditFlag(ByVal blnEdited As Boolean) As CEnumDefine.EEditFlag
            ' Errors come first: when the error list reports Modify for this node, the result is
            ' OnError whatever the edit state. Without parameter info or an error list, only the
            ' edit state decides between Edited and NoChange.
            If myParameterInfo IsNot Nothing AndAlso myParameterInfo.AdminErrorList IsNot Nothing AndAlso _
               myParameterInfo.AdminErrorList.GetEditFlag(myNodeType) = CEnumDefine.EEditFlag.Modify Then
                Return CEnumDefine.EEditFlag.OnError
            End If
            If blnEdited Then Return CEnumDefine.EEditFlag.Edited
            Return CEnumDefine.EEditFlag.NoChange
        End Function

        ''' <summary>Redraws row intIndex; True when its value differs from the loaded one.</summary>
        Private Function RefreshRow(ByVal intIndex As Integer) As Boolean
            ' intIndex must be within myTypes; every caller loops over myTypes or uses its last
            ' index.
            Dim enmType As CConst.TypeAdminSetting = myTypes(intIndex)
            Dim blnEdited As Boolean = IsEdited(enmType)
            ' The edit state is computed before the drawing checks so that callers get it even
            ' when no row exists. Rows can be fewer than types, for example when the list view has
            ' no rows, and those types are skipped here.
            If myIsGroupList OrElse myListView Is Nothing OrElse intIndex >= myListView.Items.Count Then Return blnEdited

            Dim objItem As ListViewItem = myListView.Items(intIndex)
            Dim strResource As String = ""
            Dim strDetail As String = ""
            Dim blnError As Boolean = False
            ' IsFoundError fills the message key and the detail through ByRef and is limited to
            ' this screen's item index.
            If myParameterInfo IsNot Nothing AndAlso myParameterInfo.AdminErrorList IsNot Nothing Then
                blnError = myParameterInfo.AdminErrorList.IsFoundError(enmType, strResource, strDetail, myLineIndex)
            End If
            ' The value cell is rewritten from the editor's current text each time, so it follows
            ' edits without a separate update.
            objItem.SubItems(myTitleColumn + 1).Text = GetDisplayValue(enmType)
            If blnError Then
                ' A message text M with detail D shows as "M (D)"; with an empty detail it shows
                ' just "M".
                objItem.SubItems(myTitleColumn + 2).Text = Library.CResource.GetResource(strResource, "", "") & If(strDetail = "", "", " (" & strDetail & ")")
                objItem.ForeColor = System.Drawing.Color.Red
            Else
                objItem.SubItems(myTitleColumn + 2).Text = ""
                objItem.ForeColor = myListView.ForeColor
            End If
            ' Bold marks an edit independently of the red error color, so a row can be both bold
            ' and red.
            objItem.Font = If(blnEdited, BoldFont(), myListView.Font)
            Return blnEdited
        End Function

        ''' <summary>The editor's value against the loaded one (the process class's GetDefaultData, else the value first shown).</summary>
        Private Function IsEdited(ByVal enmType As CConst.TypeAdminSetting) As Boolean
            ' Values are compared as strings; both sides go through Convert.ToString, which turns
            ' Nothing into "".
            Dim strNow As String = GetDisplayData(enmType)
            Dim objDefault As Object = Nothing
            ' The process class's default, read from the original settings, takes precedence over
            ' the snapshot. A default of 0 compared with an editor value of "0" counts as
            ' unchanged.
            If InvokeProcess("GetDefaultData", myOriginalDeviceAdminSetting, enmType, myDevice, objDefault) Then
                Return Not Convert.ToString(objDefault).Equals(strNow)
            End If
            Dim strFirst As String = Nothing
            ' Falls back to the snapshot from CreateViewSubItem. A type that never went through
            ' CreateViewSubItem has no snapshot and never counts as edited.
            If myFirstValues.TryGetValue(enmType, strFirst) Then
                ' String.Equals is ordinal and case-sensitive, so "ON" against "On" counts as
                ' edited.
                Return Not strFirst.Equals(strNow)
            End If
            Return False
        End Function
#End Region

#Region "処理クラス呼び出し"
        ''' <summary>The value (GetValue) of the type's editor, through the process class or the control itself.</summary>
        Private Function GetDisplayData(ByVal enmType As CConst.TypeAdminSetting) As String
            Dim objResult As Object = Nothing
            ' The process class is asked first; its result, possibly Nothing, becomes a string
            ' through Convert.ToString.
            If InvokeProcess("GetDisplayData", Nothing, enmType, myDevice, objResult) Then Return Convert.ToString(objResult)
            Dim objControl As Object = GetControl(enmType)
            ' Without a process method and without a control named after the type, the value is
            ' "", which also becomes the snapshot if this is the first lookup.
            If objControl Is Nothing Then Return ""
            ' GetValue is called late-bound on the control, so every editor control found this way
            ' must expose a GetValue member.
            Return Convert.ToString(objControl.GetValue())
        End Function

        ''' <summary>The text (GetText) the list shows for the type's editor.</summary>
        Private Function GetDisplayValue(ByVal enmType As CConst.TypeAdminSetting) As String
            Dim objResult As Object = Nothing
            If InvokeProcess("GetDisplayValue", Nothing, enmType, myDevice, objResult) Then Return Convert.ToString(objResult)
            Dim objControl As Object = GetControl(enmType)
            If objControl Is Nothing Then Return ""
            ' GetText is called late-bound, so editor controls found by name must expose GetText
            ' as well as GetValue.
            Return Convert.ToString(objControl.GetText())
        End Function

        Private Function GetControl(ByVal enmType As CConst.TypeAdminSetting) As Control
            Dim objResult As Object = Nothing
            ' A process GetControl is used only when it returns a control. Otherwise the screen is
            ' searched through all nested children for a control named after the enum member, e.g.
            ' ctlDeviceName.
            If InvokeProcess("GetControl", Nothing, enmType, myDevice, objResult) AndAlso objResult IsNot Nothing Then
                Return CType(objResult, Control)
            End If
            Dim aryFound() As Control = myForm.Controls.Find(enmType.ToString(), True)
            If aryFound.Length = 0 Then Return Nothing
            ' When several controls share the name, the first one found is used.
            Return aryFound(0)
        End Function

        Private Function CallProcess(ByVal strMethod As String, ByVal objSetting As DataObjectV719.Device.CDeviceAdminSetting, _
                                     ByVal enmType As CConst.TypeAdminSetting, ByVal objDevice As DataObjectV719.CDevice) As Boolean
            Dim objResult As Object = Nothing
            ' The method's result is discarded; True only means that the method exists and ran.
            Return InvokeProcess(strMethod, objSetting, enmType, objDevice, objResult)
        End Function

        ''' <summary>
        ''' Calls the process class's Shared method strMethod, each parameter given by its type: the
        ''' screen for a Control, objSetting for a CDeviceAdminSetting (its refer-licence part for a
        ''' CReferLicenceSetting), the type, the parameter info, the device, and the screen's item
        ''' index for an Integer. False when the class has no such method.
        ''' </summary>
        Private Function InvokeProcess(ByVal strMethod As String, ByVal objSetting As DataObjectV719.Device.CDeviceAdminSetting, _
                                       ByVal enmType As CConst.TypeAdminSetting, ByVal objDevice As DataObjectV719.CDevice, ByRef objResult As Object) As Boolean
            ' Without a process class every caller takes its fallback path.
            If myProcessType Is Nothing Then Return False
            Dim objMethod As MethodInfo = Nothing
            ' The first public Shared method with a matching name is taken; overloads with the
            ' same name are not told apart.
            For Each objCandidate As MethodInfo In myProcessType.GetMethods(BindingFlags.Public Or BindingFlags.Static)
                If objCandidate.Name = strMethod Then
                    objMethod = objCandidate
                    Exit For
                End If
            Next
            If objMethod Is Nothing Then Return False
            Dim aryParameter() As ParameterInfo = objMethod.GetParameters()
            ' One argument slot per parameter. A slot whose type matches none of the cases below
            ' stays Nothing, and a method with no parameters gets an empty array.
            Dim aryArgument(aryParameter.Length - 1) As Object
            For intIndex As Integer = 0 To aryParameter.Length - 1
                Dim objType As Type = aryParameter(intIndex).ParameterType
                ' A ByRef parameter reports its type as T&, so GetElementType turns it into T and
                ' ByRef parameters match the same cases.
                If objType.IsByRef Then objType = objType.GetElementType()
                ' The parameter info is a Control too, so it is told apart before the screen.
                If objType Is GetType(CParameterInfo) Then
                    aryArgument(intIndex) = myParameterInfo
                ElseIf GetType(System.Windows.Forms.Control).IsAssignableFrom(objType) Then
                    aryArgument(intIndex) = myForm
                ElseIf objType Is GetType(DataObjectV719.Device.CDeviceAdminSetting) Then
                    aryArgument(intIndex) = objSetting
                ElseIf objType Is GetType(DataObjectV719.Device.AdminSetting.Permanent.CReferLicenceSetting) Then
                    ' Read from objSetting, so a method with this parameter needs a setting
                    ' object. Calls that pass Nothing (InitControl, VisibleTargetPanel and the
                    ' display and control lookups) must go to methods without it.
                    aryArgument(intIndex) = objSetting.PermanentSetting.ReferLicenceSetting
                ElseIf objType Is GetType(CConst.TypeAdminSetting) Then
                    aryArgument(intIndex) = enmType
                ElseIf objType Is GetType(DataObjectV719.CDevice) Then
                    aryArgument(intIndex) = objDevice
                ElseIf objType Is GetType(Integer) Then
                    ' Every Integer parameter receives the item index, whatever its name.
                    aryArgument(intIndex) = myLineIndex
                End If
            Next
            Try
                ' The methods are Shared, so the target is Nothing. A Sub gives Nothing as its
                ' result.
                objResult = objMethod.Invoke(Nothing, aryArgument)
            Catch ex As TargetInvocationException
                ' Unwraps the reflection wrapper so callers see the process method's own exception
                ' type.
                Throw ex.InnerException
            End Try
            Return True
        End Function

        ''' <summary>The process class of a screen (by the screen's class name); Nothing for a screen without one.</summary>
        Private Shared Function GetProcessType(ByVal strScreen As String) As Type
            ' Keys are exact, case-sensitive class names as returned by GetType().Name. The
            ' mapping does not always follow the name: MfpLearningTimerInfo maps to
            ' CLearningTimerSetting, and MfpAdmissionSetting maps to CAdmission.
            Select Case strScreen
                Case "MfpAdminSetting" : Return GetType(Process.CAdminSetting)
                Case "MfpAppKeySetting" : Return GetType(Process.CAppKeySetting)
                Case "MfpAppSetting" : Return GetType(Process.CAppSetting)
                Case "MfpBoxSetting" : Return GetType(Process.CBoxSetting)
                Case "MfpCommonPaperHandlingSetting" : Return GetType(Process.CCommonPaperHandlingSetting)
                Case "MfpFaxSetting" : Return GetType(Process.CFaxSetting)
                Case "MfpNetworkFaxSetting" : Return GetType(Process.CNetworkFaxSetting)
                Case "MfpNetworkInfo" : Return GetType(Process.CNetworkInfo)
                Case "MfpOnlineSupportSetting" : Return GetType(Process.COnlineSupportSetting)
                Case "MfpPawerManageInfo" : Return GetType(Process.CPawerManageInfo)
                Case "MfpReferGroupSetting" : Return GetType(Process.CReferGroupSetting)
                Case "MfpRegAppListSetting" : Return GetType(Process.CRegAppListSetting)
                Case "MfpScannerSetting" : Return GetType(Process.CScannerSetting)
                Case "MfpSecurityInfo" : Return GetType(Process.CSecurityInfo)
                Case "MfpSoftKeySetting" : Return GetType(Process.CSoftKeySetting)
                Case "MfpMultiLineSetting2" : Return GetType(Process.Fax.CMultiLineSetting2)
                Case "MfpMultiLineSetting3" : Return GetType(Process.Fax.CMultiLineSetting3)
                Case "MfpMultiLineSetting4" : Return GetType(Process.Fax.CMultiLineSetting4)
                Case "MfpSendAuth" : Return GetType(Process.Fax.CSendAuth)
                Case "MfpAndroidPanelSetting" : Return GetType(Process.Network.CAndroidPanelSetting)
                Case "MfpBonjourSetting" : Return GetType(Process.Network.CBonjourSetting)
                Case "MfpDistributedScanSetting" : Return GetType(Process.Network.CDistributedScanSetting)
                Case "MfpDnsSetting" : Return GetType(Process.Network.CDnsSetting)
                Case "MfpDpwsExtensionSetting" : Return GetType(Process.Network.CDpwsExtensionSetting)
                Case "MfpEmailPopSetting" : Return GetType(Process.Network.CEmailPopSetting)
                Case "MfpEmailSmtpSetting" : Return GetType(Process.Network.CEmailSmtpSetting)
                Case "MfpIPv6FilteringInfo" : Return GetType(Process.Network.CIPv6FilteringInfo)
                Case "MfpIpSecSetting" : Return GetType(Process.Network.CIpSecSetting)
                Case "MfpIpV6AddressSetting" : Return GetType(Process.Network.CIpV6AddressSetting)
                Case "MfpIppSetting" : Return GetType(Process.Network.CIppSetting)
                Case "MfpLdapSetting" : Return GetType(Process.Network.CLdapSetting)
                Case "MfpMailReseiveSmtpSetting" : Return GetType(Process.Network.CMailReseiveSmtpSetting)
                Case "MfpFtpSetting" : Return GetType(Process.Network.CFtpSetting)
                Case "MfpIPFilteringMain" : Return GetType(Process.Network.CIPFilteringMain)
                Case "MfpIPFilteringInfo" : Return GetType(Process.Network.CIPFilteringInfo)
                Case "MfpPrintServiceSetting" : Return GetType(Process.Network.CPrintServiceSetting)
                Case "MfpRawSetting" : Return GetType(Process.Network.CRawSetting)
                Case "MfpScanServiceSetting" : Return GetType(Process.Network.CScanServiceSetting)
                Case "MfpSingleSignOnSetting" : Return GetType(Process.Network.CSingleSignOnSetting)
                Case "MfpSmbSetting" : Return GetType(Process.Network.CSmbSetting)
                Case "MfpSmimeSetting" : Return GetType(Process.Network.CSmimeSetting)
                Case "MfpSnmpSetting" : Return GetType(Process.Network.CSnmpSetting)
                Case "MfpTcpSocketSetting" : Return GetType(Process.Network.CTcpSocketSetting)
                Case "MfpTimeCompensationSetting" : Return GetType(Process.Network.CTimeCompensationSetting)
                Case "MfpWebDavServerSetting" : Return GetType(Process.Network.CWebDavServerSetting)
                Case "MfpWebDavSetting" : Return GetType(Process.Network.CWebDavSetting)
                Case "MfpWebServiceSetting" : Return GetType(Process.Network.CWebServiceSetting)
                Case "MfpAdmissionSetting" : Return GetType(Process.Network.IPFiltering.CAdmission)
                Case "MfpIPv6AdmissionSetting" : Return GetType(Process.Network.IPFiltering.CIPv6Admission)
                Case "MfpIPv6RejectionSetting" : Return GetType(Process.Network.IPFiltering.CIPv6Rejection)
                Case "MfpRejectionSetting" : Return GetType(Process.Network.IPFiltering.CRejection)
                Case "MfpServerSetting" : Return GetType(Process.Network.LDAP.CServerSetting)
                Case "MfpProxySetting" : Return GetType(Process.Network.Proxy.CProxySetting)
                Case "MfpLearningTimerInfo" : Return GetType(Process.PowerManage.CLearningTimerSetting)
                Case "MfpRunSetting" : Return GetType(Process.PowerManage.CRunSetting)
                Case "MfpSleepSetting" : Return GetType(Process.PowerManage.CSleepSetting)
                Case "MfpWeeklyTimerSetting" : Return GetType(Process.PowerManage.CWeeklyTimerSetting)
                Case "MfpAppGroupSetting" : Return GetType(Process.RegApp.CAppGroupSetting)
                Case Else
                    ' Any other screen runs with the reflection path off, so only the fallbacks to
                    ' the screen's controls and its own GUIToObject apply.
                    Return Nothing
            End Select
        End Function
#End Region

#Region "ツリー"
        ''' <summary>
        ''' The tree node of the screen holding the setting. For the screens shown once per item
        ''' (LDAP servers, proxies, application groups) intItemIndex picks the item's node.
        ''' </summary>
        Public Shared Function GetTreeType(ByVal enmAdminType As CConst.TypeAdminSetting, ByVal intItemIndex As Integer) As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType
            ' Select Case takes the first matching group, so a type listed in two groups gets the
            ' earlier group's node. Types that belong to one fixed node ignore intItemIndex.
            Select Case enmAdminType
                Case CConst.TypeAdminSetting.ctlDeviceName, CConst.TypeAdminSetting.ctlSerialNumber, CConst.TypeAdminSetting.ctlLocation, CConst.TypeAdminSetting.ctlAdminName, CConst.TypeAdminSetting.ctlAdminPhone, CConst.TypeAdminSetting.ctlAdminEmail
                    ' The Case Else below returns the same node, so types not listed anywhere end
                    ' up here too.
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminRootType
                Case CConst.TypeAdminSetting.ctlAppKey1, CConst.TypeAdminSetting.ctlAppKey2, CConst.TypeAdminSetting.ctlAppKey3, CConst.TypeAdminSetting.ctlAppKey4
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAppKeySettingType
                Case CConst.TypeAdminSetting.ctlAppSetting
                    ' ctlAppSetting and the list's name and icon settings are kept on two
                    ' different nodes, RegApp and RegApp_List.
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.RegApp
                Case CConst.TypeAdminSetting.ctlBoxScanToUsb, CConst.TypeAdminSetting.ctlUsbPrint, CConst.TypeAdminSetting.ctlUsbToBox
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminBoxSettingType
                Case CConst.TypeAdminSetting.ctlManualTrayPCPrintOverwrite
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminCommonPaperHandling
                Case CConst.TypeAdminSetting.ctlFaxID, CConst.TypeAdminSetting.ctlFaxIdNameList, CConst.TypeAdminSetting.ctlFaxIdName, CConst.TypeAdminSetting.ctlTtiInfo, CConst.TypeAdminSetting.ctlTTIFontHeight, CConst.TypeAdminSetting.ctlRtiInfo, CConst.TypeAdminSetting.ctlPrintReceiversName, CConst.TypeAdminSetting.ctlDialType, CConst.TypeAdminSetting.ctlReceiveType, CConst.TypeAdminSetting.ctlNumberOfReceive, CConst.TypeAdminSetting.ctlTimeOfReceive, CConst.TypeAdminSetting.ctlNumberOfRedial, CConst.TypeAdminSetting.ctlIntervalOfRedial, CConst.TypeAdminSetting.ctlAutoCircuitChange, CConst.TypeAdminSetting.ctlAnsweringDevice, CConst.TypeAdminSetting.ctlSoundEnable, CConst.TypeAdminSetting.ctlSoundVolume, CConst.TypeAdminSetting.ctlSoundVolumeSR, CConst.TypeAdminSetting.ctlManualReceptionV34, CConst.TypeAdminSetting.ctlRingPattern, CConst.TypeAdminSetting.ctlExternalPhoneSeparation, CConst.TypeAdminSetting.ctlReceivePrintPermission, CConst.TypeAdminSetting.ctlSenderInfoApportion, CConst.TypeAdminSetting.ctlFaxSendCircuitSetting, CConst.TypeAdminSetting.ctlPausetime, CConst.TypeAdminSetting.ctlVoIPSetting
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFaxRootType
                Case CConst.TypeAdminSetting.ctlSiteName, CConst.TypeAdminSetting.ctlSiteInfo, CConst.TypeAdminSetting.ctlProductURL, CConst.TypeAdminSetting.ctlCorpURL, CConst.TypeAdminSetting.ctlSupplyInfo, CConst.TypeAdminSetting.ctlOnlineURL
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminOnLineSupportType
                Case CConst.TypeAdminSetting.ctlReferLevel01, CConst.TypeAdminSetting.ctlReferLevel02, CConst.TypeAdminSetting.ctlReferLevel03, CConst.TypeAdminSetting.ctlReferLevel04, CConst.TypeAdminSetting.ctlReferLevel05, CConst.TypeAdminSetting.ctlReferLevel06, CConst.TypeAdminSetting.ctlReferLevel07, CConst.TypeAdminSetting.ctlReferLevel08, CConst.TypeAdminSetting.ctlReferLevel09, CConst.TypeAdminSetting.ctlReferLevel10, CConst.TypeAdminSetting.ctlReferLevel11, CConst.TypeAdminSetting.ctlReferLevel12, CConst.TypeAdminSetting.ctlReferLevel13, CConst.TypeAdminSetting.ctlReferLevel14, CConst.TypeAdminSetting.ctlReferLevel15, CConst.TypeAdminSetting.ctlReferLevel16, CConst.TypeAdminSetting.ctlReferLevel17, CConst.TypeAdminSetting.ctlReferLevel18, CConst.TypeAdminSetting.ctlReferLevel19, CConst.TypeAdminSetting.ctlReferLevel20
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminReferenceGroupSettingType
                Case CConst.TypeAdminSetting.ctlRegAppListName, CConst.TypeAdminSetting.ctlRegAppListIcon
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.RegApp_List
                Case CConst.TypeAdminSetting.ctlTwainLockTime, CConst.TypeAdminSetting.ctlCompressMono, CConst.TypeAdminSetting.ctlCompressJPEG, CConst.TypeAdminSetting.ctlCompressCompactPDF, CConst.TypeAdminSetting.ctlCompactPDFOperationSetting, CConst.TypeAdminSetting.ctlADFSkewSetting, CConst.TypeAdminSetting.ctlOcrSetting, CConst.TypeAdminSetting.ctlGraphicOutline, CConst.TypeAdminSetting.ctlScanFileNameSetting, CConst.TypeAdminSetting.ctlSearchablePdfFileNameCreate, CConst.TypeAdminSetting.ctlPdf_A, CConst.TypeAdminSetting.ctlLinearizedPdf
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminScanType
                Case CConst.TypeAdminSetting.ctlSoftKey1, CConst.TypeAdminSetting.ctlSoftKey2, CConst.TypeAdminSetting.ctlSoftKey3, CConst.TypeAdminSetting.ctlSoftKey4, CConst.TypeAdminSetting.ctlSoftKey5
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSoftKeySettingType
                Case CConst.TypeAdminSetting.ctlLine2Setting, CConst.TypeAdminSetting.ctlFaxIdName2, CConst.TypeAdminSetting.ctlDialType2nd, CConst.TypeAdminSetting.ctlNumberOfReceive2nd, CConst.TypeAdminSetting.ctlTimeOfReceive2nd, CConst.TypeAdminSetting.ctlSoundEnable2nd, CConst.TypeAdminSetting.ctlFaxIDMulti2, CConst.TypeAdminSetting.ctlRingPattern2nd, CConst.TypeAdminSetting.ctlPausetime2nd
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFaxMultiLine2Type
                Case CConst.TypeAdminSetting.ctlLine3Setting, CConst.TypeAdminSetting.ctlFaxIdName3, CConst.TypeAdminSetting.ctlDialType3rd, CConst.TypeAdminSetting.ctlRingPattern3rd, CConst.TypeAdminSetting.ctlNumberOfReceive3rd, CConst.TypeAdminSetting.ctlTimeOfReceive3rd, CConst.TypeAdminSetting.ctlSoundEnable3rd, CConst.TypeAdminSetting.ctlFaxIDMulti3, CConst.TypeAdminSetting.ctlPausetime3rd
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFaxMultiLine3Type
                Case CConst.TypeAdminSetting.ctlLine4Setting, CConst.TypeAdminSetting.ctlFaxIdName4, CConst.TypeAdminSetting.ctlDialType4th, CConst.TypeAdminSetting.ctlRingPattern4th, CConst.TypeAdminSetting.ctlNumberOfReceive4th, CConst.TypeAdminSetting.ctlTimeOfReceive4th, CConst.TypeAdminSetting.ctlSoundEnable4th, CConst.TypeAdminSetting.ctlFaxIDMulti4, CConst.TypeAdminSetting.ctlPausetime4th
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFaxMultiLine4Type
                Case CConst.TypeAdminSetting.ctlAdminSendAuthPassword, CConst.TypeAdminSetting.ctlInputTwiceSend, CConst.TypeAdminSetting.ctlInputTwiceRegistration
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFaxSendAuthType
                Case CConst.TypeAdminSetting.ctlDisplayMethod, CConst.TypeAdminSetting.ctlConnectionTimeout, CConst.TypeAdminSetting.ctlAllowConnection, CConst.TypeAdminSetting.ctlContinuedOperationCheckDisplay, CConst.TypeAdminSetting.ctlRemoteKeyboard, CConst.TypeAdminSetting.ctlConnectConfirmationScreen, CConst.TypeAdminSetting.ctlAddressBookCollaboration, CConst.TypeAdminSetting.ctlScanToAndroid, CConst.TypeAdminSetting.ctlPreferredBootMode, CConst.TypeAdminSetting.ctlKeyboardLinkNfcRestriction, CConst.TypeAdminSetting.ctlAddressLinkNfcRestriction
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AndroidPanel
                Case CConst.TypeAdminSetting.ctlBonjourEnable, CConst.TypeAdminSetting.ctlBonjourName, CConst.TypeAdminSetting.ctlWideAreaBonjourSetting
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminBonjourType
                Case CConst.TypeAdminSetting.ctlDistributedScanSettingEnable
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminDistributedScanSettingType
                Case CConst.TypeAdminSetting.ctlDnsHostName, CConst.TypeAdminSetting.ctlDnsDomainAutoObtain, CConst.TypeAdminSetting.ctlDnsSearchDomainAutoObtain, CConst.TypeAdminSetting.ctlIpv6DnsServerAutoObtain, CConst.TypeAdminSetting.ctlDnsServerAutoObtain, CConst.TypeAdminSetting.ctlDNSServerSetting1, CConst.TypeAdminSetting.ctlDNSServerSetting2, CConst.TypeAdminSetting.ctlDNSServerSetting3, CConst.TypeAdminSetting.ctlDynamicDnsSetting, CConst.TypeAdminSetting.ctlLlmnr
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminDnsType
                Case CConst.TypeAdminSetting.ctlDpwsExtensionEnable
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminDpwsExtensionType
                Case CConst.TypeAdminSetting.ctlMailReceiveEnable, CConst.TypeAdminSetting.ctlMailReceiveServerAddress, CConst.TypeAdminSetting.ctlMailReceivePortNo, CConst.TypeAdminSetting.ctlMailReceiveUserSslTsl, CConst.TypeAdminSetting.ctlMailReceiveCheckCertificate, CConst.TypeAdminSetting.ctlMailReceiveUserName, CConst.TypeAdminSetting.ctlMailReceiveApop, CConst.TypeAdminSetting.ctlMailReceiveTimeOut, CConst.TypeAdminSetting.ctlMailReceiveMdnResult, CConst.TypeAdminSetting.ctlMailReceiveAutoReceive, CConst.TypeAdminSetting.ctlMailPlintMailReceivePrint, CConst.TypeAdminSetting.ctlMailPlintPrintLimit, CConst.TypeAdminSetting.ctlMailPlintCompulsionBox
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminEMailPopType
                Case CConst.TypeAdminSetting.ctlMailSendEnable, CConst.TypeAdminSetting.ctlMailSendScanSending, CConst.TypeAdminSetting.ctlMailSendStatusNotify, CConst.TypeAdminSetting.ctlMailSendTotalCounterNotify, CConst.TypeAdminSetting.ctlMailSendServerAddress, CConst.TypeAdminSetting.ctlMailSendPortNo, CConst.TypeAdminSetting.ctlMailSendUserEncryption, CConst.TypeAdminSetting.ctlMailSendCheckCertificate, CConst.TypeAdminSetting.ctlMailSendAdminAuthSystemSetting, CConst.TypeAdminSetting.ctlMailSendTimeOut, CConst.TypeAdminSetting.ctlMailSendServerLimit, CConst.TypeAdminSetting.ctlMailSendFrom, CConst.TypeAdminSetting.ctlMailSendAuthSetting, CConst.TypeAdminSetting.ctlSMTPServerLoadReductionSetting, CConst.TypeAdminSetting.ctlMailSendBinaryDivision
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminEMailSmtpType
                Case CConst.TypeAdminSetting.ctlIpsecIke, CConst.TypeAdminSetting.ctlIpsecSa, CConst.TypeAdminSetting.ctlIpsecPfs, CConst.TypeAdminSetting.ctlIpsecProtocolAssign, CConst.TypeAdminSetting.ctlIpsecPolicy, CConst.TypeAdminSetting.ctlIpsecEnable, CConst.TypeAdminSetting.ctlIpsecVerificationStrengthSetting
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpSecSettingType
                Case CConst.TypeAdminSetting.ctlIpv6Auto, CConst.TypeAdminSetting.ctlIpv6GlobalAddress, CConst.TypeAdminSetting.ctlIpv6PrefixLength, CConst.TypeAdminSetting.ctlIpv6LinkLocalAddress, CConst.TypeAdminSetting.ctlIpv6GatewayAddress
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpV6AddressSettingType
                Case CConst.TypeAdminSetting.ctlIppSetting, CConst.TypeAdminSetting.ctlIppAcceptingJob, CConst.TypeAdminSetting.ctlIppPrintJob, CConst.TypeAdminSetting.ctlIppJobEnable, CConst.TypeAdminSetting.ctlIppJobCancel, CConst.TypeAdminSetting.ctlIppJobAttribute, CConst.TypeAdminSetting.ctlIppJobOperation, CConst.TypeAdminSetting.ctlIppPrinterAttribute, CConst.TypeAdminSetting.ctlIppPrinterName, CConst.TypeAdminSetting.ctlIppLocation, CConst.TypeAdminSetting.ctlIppInfo, CConst.TypeAdminSetting.ctlIppPrinterUri1, CConst.TypeAdminSetting.ctlIppPrinterUri2, CConst.TypeAdminSetting.ctlIppPrinterUri3, CConst.TypeAdminSetting.ctlIppPrinterUri4, CConst.TypeAdminSetting.ctlIppPrinterUri5, CConst.TypeAdminSetting.ctlIppPrinterUri6, CConst.TypeAdminSetting.ctlIppPrinterUri7, CConst.TypeAdminSetting.ctlIppPrinterUri8, CConst.TypeAdminSetting.ctlIppAuthSetting, CConst.TypeAdminSetting.ctlIppSslSetting, CConst.TypeAdminSetting.ctlHTTPVersionSetting
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIppType
                Case CConst.TypeAdminSetting.ctlLdapEnable, CConst.TypeAdminSetting.ctlLdapDefaultServer, CConst.TypeAdminSetting.ctlLdapDefaultDisplay
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapType
                Case CConst.TypeAdminSetting.ctlMlRcvSmtpEnable, CConst.TypeAdminSetting.ctlMlRcvSmtpSslType, CConst.TypeAdminSetting.ctlMlRcvSmtpPortNo, CConst.TypeAdminSetting.ctlMlRcvSmtpSslPortNo, CConst.TypeAdminSetting.ctlMlRcvSmtpAuthType, CConst.TypeAdminSetting.ctlMlRcvSmtpTimeOut, CConst.TypeAdminSetting.ctlMlRcvSmtpLoginUse, CConst.TypeAdminSetting.ctlMlRcvSmtpPlainUse, CConst.TypeAdminSetting.ctlMlRcvSmtpCramMd5Use, CConst.TypeAdminSetting.ctlMlRcvSmtpDigestMd5Use, CConst.TypeAdminSetting.ctlMlRcvSmtpAuthSetting, CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterAdmission, CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterRejection, CConst.TypeAdminSetting.ctlMlRcvSmtpDsnResult, CConst.TypeAdminSetting.ctlMlRcvSmtpMaxConnectCount
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminEmailSmtpSettingType
                Case CConst.TypeAdminSetting.ctlProxyServerAddress, CConst.TypeAdminSetting.ctlProxyPortNo, CConst.TypeAdminSetting.ctlFtpSending, CConst.TypeAdminSetting.ctlFtpPortNo, CConst.TypeAdminSetting.ctlFtpTimeOut, CConst.TypeAdminSetting.ctlFtpServer, CConst.TypeAdminSetting.ctlFtpPrintPassword, CConst.TypeAdminSetting.ctlPortCommandSecurity, CConst.TypeAdminSetting.ctlCommandProhibition
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFtpType
                Case CConst.TypeAdminSetting.ctlPrintServiceEnable, CConst.TypeAdminSetting.ctlPrintServicePrinterName, CConst.TypeAdminSetting.ctlPrintServicePlaceName, CConst.TypeAdminSetting.ctlPrintServicePrinterInfo, CConst.TypeAdminSetting.ctlPrintServiceWsdPrint
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminPrintServiceSettingType
                Case CConst.TypeAdminSetting.ctlRawPort1, CConst.TypeAdminSetting.ctlRawPort2, CConst.TypeAdminSetting.ctlRawPort3, CConst.TypeAdminSetting.ctlRawPort4, CConst.TypeAdminSetting.ctlRawPort5, CConst.TypeAdminSetting.ctlRawPort6
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminRawType
                Case CConst.TypeAdminSetting.ctlScanServiceEnable, CConst.TypeAdminSetting.ctlScanServiceScannerName, CConst.TypeAdminSetting.ctlScanServicePlaceName, CConst.TypeAdminSetting.ctlScanServiceScannerInfo, CConst.TypeAdminSetting.ctlScanServiceTimeOut
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminScanServiceSettingType
                Case CConst.TypeAdminSetting.ctlSingleSignOnLifeTime
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSingleSignOnType
                Case CConst.TypeAdminSetting.ctlPrintFunctionEnable, CConst.TypeAdminSetting.ctlNetBiosName, CConst.TypeAdminSetting.ctlPrintServiceName, CConst.TypeAdminSetting.ctlWorkGroup, CConst.TypeAdminSetting.ctlWinsEnable, CConst.TypeAdminSetting.ctlWinsAutoObtainSetting, CConst.TypeAdminSetting.ctlPrimaryWinsServerIpAddress, CConst.TypeAdminSetting.ctlSecondaryWinsServerIpAddress, CConst.TypeAdminSetting.ctlSmbSendingEnable, CConst.TypeAdminSetting.ctlNtlmUserAuth, CConst.TypeAdminSetting.ctlNtlmSetting, CConst.TypeAdminSetting.ctlDfsSetting, CConst.TypeAdminSetting.ctlDirectHosting, CConst.TypeAdminSetting.ctlWinsNodeTypeSetting, CConst.TypeAdminSetting.ctlDefaultDomainName, CConst.TypeAdminSetting.ctlAuthInfoQuotation, CConst.TypeAdminSetting.ctlAuthInfoRegister, CConst.TypeAdminSetting.ctlSmbServerEnable, CConst.TypeAdminSetting.ctlSmbProtocol, CConst.TypeAdminSetting.ctlSmbFileSharing, CConst.TypeAdminSetting.ctlClientSmbMsgSigningSetting, CConst.TypeAdminSetting.ctlServerSmbMsgSigningSetting, CConst.TypeAdminSetting.ctlSmbBrowsing
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSmbType
                Case CConst.TypeAdminSetting.ctlSmimeCondition, CConst.TypeAdminSetting.ctlSmimeEnable, CConst.TypeAdminSetting.ctlSmimeSignature, CConst.TypeAdminSetting.ctlSmimeSignatureMethod, CConst.TypeAdminSetting.ctlSmimeEncryption, CConst.TypeAdminSetting.ctlSmimeUntrustedMail, CConst.TypeAdminSetting.ctlSmimeAutomaticObtain, CConst.TypeAdminSetting.ctlSmimePrintInfomation, CConst.TypeAdminSetting.ctlSmimeCheckCertificate
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSmimeSettingType
                Case CConst.TypeAdminSetting.ctlSnmpEnable, CConst.TypeAdminSetting.ctlSnmpV1V2, CConst.TypeAdminSetting.ctlSnmpV3, CConst.TypeAdminSetting.ctlSnmpUdpPortNo, CConst.TypeAdminSetting.ctlSnmpWriteCommunityPermission, CConst.TypeAdminSetting.ctlSnmpReadCommunityName, CConst.TypeAdminSetting.ctlSnmpWriteCommunityName, CConst.TypeAdminSetting.ctlSnmpContextName, CConst.TypeAdminSetting.ctlSnmpDiscoveryUser, CConst.TypeAdminSetting.ctlSnmpReadUserName, CConst.TypeAdminSetting.ctlSnmpWriteUserName, CConst.TypeAdminSetting.ctlV3AuthType, CConst.TypeAdminSetting.ctlV3Encryption
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSnmpType
                Case CConst.TypeAdminSetting.ctlTcpSocketEnable, CConst.TypeAdminSetting.ctlTcpSocketPortNo, CConst.TypeAdminSetting.ctlTcpSocketUserSslTsl, CConst.TypeAdminSetting.ctlTcpSocketSslPortNo, CConst.TypeAdminSetting.ctlTcpSocketAsciiMode, CConst.TypeAdminSetting.ctlTcpSocketAsciiModePortNo
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminTcpSocketType
                Case CConst.TypeAdminSetting.ctlNtpEnable, CConst.TypeAdminSetting.ctlNtpIpv6ServerAddressAutoObtain, CConst.TypeAdminSetting.ctlNtpServerAddress, CConst.TypeAdminSetting.ctlNtpPortNo, CConst.TypeAdminSetting.ctlNtpAutoTimeSetting, CConst.TypeAdminSetting.ctlNtpPollingTime
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminTimeCompensationType
                Case CConst.TypeAdminSetting.ctlWebDavSvrEnable, CConst.TypeAdminSetting.ctlWebDavSvrSSL, CConst.TypeAdminSetting.ctlWebDavSvrPassword
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminWebDavServerSettingType
                Case CConst.TypeAdminSetting.ctlWebDavEnable, CConst.TypeAdminSetting.ctlWebDavHost, CConst.TypeAdminSetting.ctlWebDavPort, CConst.TypeAdminSetting.ctlWebDavUser, CConst.TypeAdminSetting.ctlWebDavTimeout, CConst.TypeAdminSetting.ctlWebDavCharSet, CConst.TypeAdminSetting.ctlWebDavCheckCertificate, CConst.TypeAdminSetting.ctlWebDavChunkSend, CConst.TypeAdminSetting.ctlWebDavHTTPVersionSetting
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminWebDavSettingType
                Case CConst.TypeAdminSetting.ctlWebServiceEnableSsl, CConst.TypeAdminSetting.ctlWebServiceFriendlyName, CConst.TypeAdminSetting.ctlWebServicePublicationService, CConst.TypeAdminSetting.ctlWebServiceCheckCertificate
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminWebServiceSettingType
                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionEnable, CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange1, CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange2, CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange3, CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange4, CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange5
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpFilterAdmissionType
                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionEnable, CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange1, CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange2, CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange3, CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange4, CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange5
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpv6FilterAdmissionType
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionEnable, CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange1, CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange2, CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange3, CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange4, CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange5
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpv6FilterRejectionType
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionEnable, CConst.TypeAdminSetting.ctlIPFilteringRejectionRange1, CConst.TypeAdminSetting.ctlIPFilteringRejectionRange2, CConst.TypeAdminSetting.ctlIPFilteringRejectionRange3, CConst.TypeAdminSetting.ctlIPFilteringRejectionRange4, CConst.TypeAdminSetting.ctlIPFilteringRejectionRange5
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpFilterRejectionType
                Case CConst.TypeAdminSetting.ctlLdapServerName, CConst.TypeAdminSetting.ctlLdapServerAddress, CConst.TypeAdminSetting.ctlLdapPortNo, CConst.TypeAdminSetting.ctlLdapSslOn, CConst.TypeAdminSetting.ctlLdapCheckCertificate, CConst.TypeAdminSetting.ctlLdapSearchBase, CConst.TypeAdminSetting.ctlLdapMaxResult, CConst.TypeAdminSetting.ctlLdapAuthSetting, CConst.TypeAdminSetting.ctlLdapServerAuthMethod, CConst.TypeAdminSetting.ctlLdapSearchAttributeAuth, CConst.TypeAdminSetting.ctlLdapReferral, CConst.TypeAdminSetting.ctlLdapSearch, CConst.TypeAdminSetting.ctlLdapAutoLdapSerch, CConst.TypeAdminSetting.ctlLdapTimeOut, CConst.TypeAdminSetting.ctlLdapConnectTest
                    ' The item index picks the server's node: 0 gives AdminLdapServer1Type and 2
                    ' gives AdminLdapServer3Type. Any index outside 0 to 4 gives the first node.
                    Return ItemNode(intItemIndex, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapServer1Type, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapServer2Type, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapServer3Type, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapServer4Type, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapServer5Type)
                Case CConst.TypeAdminSetting.ctlDpwsExtensionUseSsl, CConst.TypeAdminSetting.ctlDpwsExtensionAddress, CConst.TypeAdminSetting.ctlDpwsExtensionPortNo, CConst.TypeAdminSetting.ctlDpwsExtensionDirectory
                    ' These four settings go to one of three proxy nodes by item index 0 to 2; any
                    ' other index gives AdminProxySetting1.
                    Return ItemNode(intItemIndex, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminProxySetting1, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminProxySetting2, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminProxySetting3)
                Case CConst.TypeAdminSetting.ctlAdminWeeklyTimerLearningSetting, CConst.TypeAdminSetting.ctlLearningTimerMon, CConst.TypeAdminSetting.ctlLearningTimerTue, CConst.TypeAdminSetting.ctlLearningTimerWed, CConst.TypeAdminSetting.ctlLearningTimerThu, CConst.TypeAdminSetting.ctlLearningTimerFri, CConst.TypeAdminSetting.ctlLearningTimerSat, CConst.TypeAdminSetting.ctlLearningTimerSun
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLearningTimer
                Case CConst.TypeAdminSetting.ctlSavePowerKey, CConst.TypeAdminSetting.ctlLowPowerValue, CConst.TypeAdminSetting.ctlSleepMode, CConst.TypeAdminSetting.ctlDeepSleep, CConst.TypeAdminSetting.ctlElectrostaticSensor, CConst.TypeAdminSetting.ctlFaxPowerSave, CConst.TypeAdminSetting.ctlPowerOff, CConst.TypeAdminSetting.ctlFaxScanPowerSave, CConst.TypeAdminSetting.ctlManualStapleSetting
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSleepSettingType
                Case CConst.TypeAdminSetting.ctlWeeklyTimerEnable, CConst.TypeAdminSetting.ctlWeeklyTimerMon, CConst.TypeAdminSetting.ctlWeeklyTimerTue, CConst.TypeAdminSetting.ctlWeeklyTimerWed, CConst.TypeAdminSetting.ctlWeeklyTimerThu, CConst.TypeAdminSetting.ctlWeeklyTimerFri, CConst.TypeAdminSetting.ctlWeeklyTimerSat, CConst.TypeAdminSetting.ctlWeeklyTimerSun, CConst.TypeAdminSetting.ctlWeeklyTimerLunchTimeOff, CConst.TypeAdminSetting.ctlWeeklyTimerOverTime, CConst.TypeAdminSetting.ctlWeeklyTimerOverTimePassword
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminWeeklySettingType
                Case CConst.TypeAdminSetting.ctlAppGroupEnable, CConst.TypeAdminSetting.ctlAppGroupName, CConst.TypeAdminSetting.ctlAppGroupIcon
                    ' Application group settings go to Group1 through Group6 for item indexes 0 to
                    ' 5.
                    Return ItemNode(intItemIndex, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group1, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group2, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group3, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group4, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group5, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group6)
                Case Else
                    ' A setting type not listed above is reported under the root node, so a new
                    ' type must be added here to reach its own node.
                    Return CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminRootType
            End Select
        End Function

        Private Shared Function ItemNode(ByVal intItemIndex As Integer, ByVal ParamArray aryNode() As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType) As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType
            ' An index outside the list, including −1 from a screen that has no item, falls back
            ' to the first node: with nodes A, B and C, index −1 or 3 gives A. At least one node
            ' must be passed, and every caller here passes three or more.
            If intItemIndex < 0 OrElse intItemIndex >= aryNode.Length Then Return aryNode(0)
            Return aryNode(intItemIndex)
        End Function
#End Region

    End Class
End Namespace
