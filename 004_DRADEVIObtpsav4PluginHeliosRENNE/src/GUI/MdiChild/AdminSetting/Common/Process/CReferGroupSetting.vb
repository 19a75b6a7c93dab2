' Maps a settings-type value onto one of twenty per-group reference-level controls hosted on a
' MfpReferGroupSetting, then reads, fills, shows or returns that one control. Every public method
' takes the host as a plain Control and casts it to MfpReferGroupSetting. Each then dispatches
' with a Select Case over the values ctlReferLevel01 through ctlReferLevel20, and each value
' matches the control of the same name. InitControl sets up all twenty controls at once with a
' shared item list and a group-name define item. GetDefaultData builds one control's value list
' from the matching entry of a reference licence setting. No state is kept between calls:
' everything is read from or written to the objects passed in.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace GUI.MdiChild.AdminSetting.Common.Process

    ''' <summary>
    '''  Settings Screen
    ''' </summary>
    ''' <remarks>
    '''  Common methods of groups share reference setting
    ''' </remarks>
    Public Class CReferGroupSetting

        ''' <summary>
        ''' Central cast used by most public methods so they can accept any Control. CType throws
        ''' InvalidCastException when the object is not a MfpReferGroupSetting. A Nothing argument
        ''' comes back as Nothing, and the caller's next member access then fails with a
        ''' NullReferenceException.
        ''' </summary>
        Private Shared Function GetControlType(ByVal objControl As Control) As MfpReferGroupSetting
            Return CType(objControl, MfpReferGroupSetting)
        End Function

        ''' <summary>
        '''  Obtain the setting data of group designated by a type
        ''' </summary>
        ''' <param name="objControl">control</param>
        ''' <param name="enmType">Settings value type</param>
        ''' <returns>Setting data of a group designated by a type (changed into DB value)</returns>
        Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
            ' Starts empty so that an enmType outside ctlReferLevel01 to ctlReferLevel20 falls
            ' through the Select Case, and the method returns an empty string rather than Nothing.
            Dim strData As String = ""

            ' The cast happens once per call, and the With block then lets each case reach the
            ' control of the matching name.
            With GetControlType(objControl)
                ' Exactly one branch runs per call, and the enum value chosen by the caller picks
                ' the control. For example, ctlReferLevel07 reads .ctlReferLevel07.GetValue() and
                ' touches no other control.
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlReferLevel01
                        ' GetValue gives the stored form of the setting, in contrast to GetText
                        ' used by GetDisplayValue, so the two methods can return different strings
                        ' for the same control.
                        strData = .ctlReferLevel01.GetValue()
                    Case CConst.TypeAdminSetting.ctlReferLevel02
                        strData = .ctlReferLevel02.GetValue()
                    Case CConst.TypeAdminSetting.ctlReferLevel03
                        strData = .ctlReferLevel03.GetValue()
                    Case CConst.TypeAdminSetting.ctlReferLevel04
                        strData = .ctlReferLevel04.GetValue()
                    Case CConst.TypeAdminSetting.ctlReferLevel05
                        strData = .ctlReferLevel05.GetValue()
                    Case CConst.TypeAdminSetting.ctlReferLevel06
                        strData = .ctlReferLevel06.GetValue()
                    Case CConst.TypeAdminSetting.ctlReferLevel07
                        strData = .ctlReferLevel07.GetValue()
                    Case CConst.TypeAdminSetting.ctlReferLevel08
                        strData = .ctlReferLevel08.GetValue()
                    Case CConst.TypeAdminSetting.ctlReferLevel09
                        strData = .ctlReferLevel09.GetValue()
                    Case CConst.TypeAdminSetting.ctlReferLevel10
                        strData = .ctlReferLevel10.GetValue()
                    Case CConst.TypeAdminSetting.ctlReferLevel11
                        strData = .ctlReferLevel11.GetValue()
                    Case CConst.TypeAdminSetting.ctlReferLevel12
                        strData = .ctlReferLevel12.GetValue()
                    Case CConst.TypeAdminSetting.ctlReferLevel13
                        strData = .ctlReferLevel13.GetValue()
                    Case CConst.TypeAdminSetting.ctlReferLevel14
                        strData = .ctlReferLevel14.GetValue()
                    Case CConst.TypeAdminSetting.ctlReferLevel15
                        strData = .ctlReferLevel15.GetValue()
                    Case CConst.TypeAdminSetting.ctlReferLevel16
                        strData = .ctlReferLevel16.GetValue()
                    Case CConst.TypeAdminSetting.ctlReferLevel17
                        strData = .ctlReferLevel17.GetValue()
                    Case CConst.TypeAdminSetting.ctlReferLevel18
                        strData = .ctlReferLevel18.GetValue()
                    Case CConst.TypeAdminSetting.ctlReferLevel19
                        strData = .ctlReferLevel19.GetValue()
                    Case CConst.TypeAdminSetting.ctlReferLevel20
                        ' Last valid case; any type value beyond the twenty group entries is
                        ' ignored by this Select Case.
                        strData = .ctlReferLevel20.GetValue()
                End Select
            End With

            ' Returns whatever the chosen control reported, or the initial empty string when no
            ' case matched. Callers therefore cannot tell an unmatched type from a control that
            ' holds an empty value.
            Return strData
        End Function

        ''' <summary>
        '''  Obtain the setting value of group designated by a type
        ''' </summary>
        ''' <param name="objControl">control</param>
        ''' <param name="enmType">Settings value type</param>
        ''' <returns>Setting value of a group designated by a type (changed into the display value)</returns>
        Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
            ' Same empty-string default as GetDisplayData: an unmatched enmType yields an empty
            ' string instead of raising an error.
            Dim strValue As String = ""

            ' Mirrors GetDisplayData branch for branch, and only the accessor called on the
            ' control differs. A new group must be added to both methods together so that value
            ' and text stay available for it.
            With GetControlType(objControl)
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlReferLevel01
                        ' GetText reads the shown text of the control rather than its stored
                        ' value.
                        strValue = .ctlReferLevel01.GetText()
                    Case CConst.TypeAdminSetting.ctlReferLevel02
                        strValue = .ctlReferLevel02.GetText()
                    Case CConst.TypeAdminSetting.ctlReferLevel03
                        strValue = .ctlReferLevel03.GetText()
                    Case CConst.TypeAdminSetting.ctlReferLevel04
                        strValue = .ctlReferLevel04.GetText()
                    Case CConst.TypeAdminSetting.ctlReferLevel05
                        strValue = .ctlReferLevel05.GetText()
                    Case CConst.TypeAdminSetting.ctlReferLevel06
                        strValue = .ctlReferLevel06.GetText()
                    Case CConst.TypeAdminSetting.ctlReferLevel07
                        strValue = .ctlReferLevel07.GetText()
                    Case CConst.TypeAdminSetting.ctlReferLevel08
                        strValue = .ctlReferLevel08.GetText()
                    Case CConst.TypeAdminSetting.ctlReferLevel09
                        strValue = .ctlReferLevel09.GetText()
                    Case CConst.TypeAdminSetting.ctlReferLevel10
                        strValue = .ctlReferLevel10.GetText()
                    Case CConst.TypeAdminSetting.ctlReferLevel11
                        strValue = .ctlReferLevel11.GetText()
                    Case CConst.TypeAdminSetting.ctlReferLevel12
                        strValue = .ctlReferLevel12.GetText()
                    Case CConst.TypeAdminSetting.ctlReferLevel13
                        strValue = .ctlReferLevel13.GetText()
                    Case CConst.TypeAdminSetting.ctlReferLevel14
                        strValue = .ctlReferLevel14.GetText()
                    Case CConst.TypeAdminSetting.ctlReferLevel15
                        strValue = .ctlReferLevel15.GetText()
                    Case CConst.TypeAdminSetting.ctlReferLevel16
                        strValue = .ctlReferLevel16.GetText()
                    Case CConst.TypeAdminSetting.ctlReferLevel17
                        strValue = .ctlReferLevel17.GetText()
                    Case CConst.TypeAdminSetting.ctlReferLevel18
                        strValue = .ctlReferLevel18.GetText()
                    Case CConst.TypeAdminSetting.ctlReferLevel19
                        strValue = .ctlReferLevel19.GetText()
                    Case CConst.TypeAdminSetting.ctlReferLevel20
                        ' Last case; the mapping is by name only, so control twenty answers only
                        ' to ctlReferLevel20.
                        strValue = .ctlReferLevel20.GetText()
                End Select
            End With

            ' Empty string when no case matched, otherwise the text read from the chosen control.
            Return strValue
        End Function

        ''' <summary>
        '''  Obtaining control of a group designated by a type
        ''' </summary>
        ''' <param name="objControl">control</param>
        ''' <param name="enmType">Settings value type</param>
        ''' <returns>Control of a group designated by a type</returns>
        Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control
            ' Returns directly from inside the With block, so the first matching case ends the
            ' method.
            With GetControlType(objControl)
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlReferLevel01
                        ' The control is returned as it is, typed only as Control, so callers that
                        ' need its group-specific members must cast it back.
                        Return .ctlReferLevel01
                    Case CConst.TypeAdminSetting.ctlReferLevel02
                        Return .ctlReferLevel02
                    Case CConst.TypeAdminSetting.ctlReferLevel03
                        Return .ctlReferLevel03
                    Case CConst.TypeAdminSetting.ctlReferLevel04
                        Return .ctlReferLevel04
                    Case CConst.TypeAdminSetting.ctlReferLevel05
                        Return .ctlReferLevel05
                    Case CConst.TypeAdminSetting.ctlReferLevel06
                        Return .ctlReferLevel06
                    Case CConst.TypeAdminSetting.ctlReferLevel07
                        Return .ctlReferLevel07
                    Case CConst.TypeAdminSetting.ctlReferLevel08
                        Return .ctlReferLevel08
                    Case CConst.TypeAdminSetting.ctlReferLevel09
                        Return .ctlReferLevel09
                    Case CConst.TypeAdminSetting.ctlReferLevel10
                        Return .ctlReferLevel10
                    Case CConst.TypeAdminSetting.ctlReferLevel11
                        Return .ctlReferLevel11
                    Case CConst.TypeAdminSetting.ctlReferLevel12
                        Return .ctlReferLevel12
                    Case CConst.TypeAdminSetting.ctlReferLevel13
                        Return .ctlReferLevel13
                    Case CConst.TypeAdminSetting.ctlReferLevel14
                        Return .ctlReferLevel14
                    Case CConst.TypeAdminSetting.ctlReferLevel15
                        Return .ctlReferLevel15
                    Case CConst.TypeAdminSetting.ctlReferLevel16
                        Return .ctlReferLevel16
                    Case CConst.TypeAdminSetting.ctlReferLevel17
                        Return .ctlReferLevel17
                    Case CConst.TypeAdminSetting.ctlReferLevel18
                        Return .ctlReferLevel18
                    Case CConst.TypeAdminSetting.ctlReferLevel19
                        Return .ctlReferLevel19
                    Case CConst.TypeAdminSetting.ctlReferLevel20
                        ' Last mapped control; every other enum value leaves the Select Case
                        ' without returning.
                        Return .ctlReferLevel20
                End Select
            End With


            ' Reached only when enmType matches none of the twenty cases, so callers must check
            ' for Nothing before using the result.
            Return Nothing
        End Function

        ''' <summary>
        '''  CreateValueListFromDB
        ''' </summary>
        ''' <param name="objOriginalReferLicenceSetting">Reference licence setting set up as default</param>
        ''' <param name="enmType">Settings value type</param>
        ''' <param name="objControl">control</param>
        ''' <returns>Value list of group</returns>
        Public Shared Function GetDefaultData(ByVal objOriginalReferLicenceSetting As DataObjectV719.Device.AdminSetting.Permanent.CReferLicenceSetting, ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As Control) As String
            ' Stays empty when enmType is not one of the twenty group types, and in that case no
            ' lookup in the licence setting list happens.
            Dim strData As String = ""

            ' Unlike the other methods, this one casts the control inside each case rather than
            ' through GetControlType. The cast behaves the same way, so a control that is not a
            ' MfpReferGroupSetting still throws, but only once a matching case is reached.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlReferLevel01
                    ' Group 1 maps to key "1": the entry is looked up by that string index, and
                    ' its ReferGroupName and ReferPossibleLevel are passed to the control's
                    ' CreateValueList, whose string result is returned. The lookup runs twice per
                    ' case, once for each property.
                    strData = (CType(objControl, MfpReferGroupSetting)).ctlReferLevel01.CreateValueList(
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("1").ReferGroupName,
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("1").ReferPossibleLevel)
                Case CConst.TypeAdminSetting.ctlReferLevel02
                    ' Same pattern as group 1 with key "2". Each case pairs control number n with
                    ' key n, so mixing up a control and its key would fill one group's control
                    ' from another group's entry.
                    strData = (CType(objControl, MfpReferGroupSetting)).ctlReferLevel02.CreateValueList(
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("2").ReferGroupName,
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("2").ReferPossibleLevel)
                Case CConst.TypeAdminSetting.ctlReferLevel03
                    strData = (CType(objControl, MfpReferGroupSetting)).ctlReferLevel03.CreateValueList(
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("3").ReferGroupName,
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("3").ReferPossibleLevel)
                Case CConst.TypeAdminSetting.ctlReferLevel04
                    strData = (CType(objControl, MfpReferGroupSetting)).ctlReferLevel04.CreateValueList(
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("4").ReferGroupName,
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("4").ReferPossibleLevel)
                Case CConst.TypeAdminSetting.ctlReferLevel05
                    strData = (CType(objControl, MfpReferGroupSetting)).ctlReferLevel05.CreateValueList(
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("5").ReferGroupName,
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("5").ReferPossibleLevel)
                Case CConst.TypeAdminSetting.ctlReferLevel06
                    strData = (CType(objControl, MfpReferGroupSetting)).ctlReferLevel06.CreateValueList(
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("6").ReferGroupName,
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("6").ReferPossibleLevel)
                Case CConst.TypeAdminSetting.ctlReferLevel07
                    strData = (CType(objControl, MfpReferGroupSetting)).ctlReferLevel07.CreateValueList(
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("7").ReferGroupName,
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("7").ReferPossibleLevel)
                Case CConst.TypeAdminSetting.ctlReferLevel08
                    strData = (CType(objControl, MfpReferGroupSetting)).ctlReferLevel08.CreateValueList(
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("8").ReferGroupName,
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("8").ReferPossibleLevel)
                Case CConst.TypeAdminSetting.ctlReferLevel09
                    strData = (CType(objControl, MfpReferGroupSetting)).ctlReferLevel09.CreateValueList(
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("9").ReferGroupName,
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("9").ReferPossibleLevel)
                Case CConst.TypeAdminSetting.ctlReferLevel10
                    ' From here the keys have two digits. For example, ctlReferLevel10 uses "10",
                    ' so the key is always the control's numeric suffix without its leading zero.
                    strData = (CType(objControl, MfpReferGroupSetting)).ctlReferLevel10.CreateValueList(
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("10").ReferGroupName,
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("10").ReferPossibleLevel)
                Case CConst.TypeAdminSetting.ctlReferLevel11
                    strData = (CType(objControl, MfpReferGroupSetting)).ctlReferLevel11.CreateValueList(
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("11").ReferGroupName,
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("11").ReferPossibleLevel)
                Case CConst.TypeAdminSetting.ctlReferLevel12
                    strData = (CType(objControl, MfpReferGroupSetting)).ctlReferLevel12.CreateValueList(
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("12").ReferGroupName,
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("12").ReferPossibleLevel)
                Case CConst.TypeAdminSetting.ctlReferLevel13
                    strData = (CType(objControl, MfpReferGroupSetting)).ctlReferLevel13.CreateValueList(
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("13").ReferGroupName,
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("13").ReferPossibleLevel)
                Case CConst.TypeAdminSetting.ctlReferLevel14
                    strData = (CType(objControl, MfpReferGroupSetting)).ctlReferLevel14.CreateValueList(
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("14").ReferGroupName,
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("14").ReferPossibleLevel)
                Case CConst.TypeAdminSetting.ctlReferLevel15
                    strData = (CType(objControl, MfpReferGroupSetting)).ctlReferLevel15.CreateValueList(
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("15").ReferGroupName,
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("15").ReferPossibleLevel)
                Case CConst.TypeAdminSetting.ctlReferLevel16
                    strData = (CType(objControl, MfpReferGroupSetting)).ctlReferLevel16.CreateValueList(
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("16").ReferGroupName,
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("16").ReferPossibleLevel)
                Case CConst.TypeAdminSetting.ctlReferLevel17
                    strData = (CType(objControl, MfpReferGroupSetting)).ctlReferLevel17.CreateValueList(
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("17").ReferGroupName,
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("17").ReferPossibleLevel)
                Case CConst.TypeAdminSetting.ctlReferLevel18
                    strData = (CType(objControl, MfpReferGroupSetting)).ctlReferLevel18.CreateValueList(
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("18").ReferGroupName,
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("18").ReferPossibleLevel)
                Case CConst.TypeAdminSetting.ctlReferLevel19
                    strData = (CType(objControl, MfpReferGroupSetting)).ctlReferLevel19.CreateValueList(
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("19").ReferGroupName,
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("19").ReferPossibleLevel)
                Case CConst.TypeAdminSetting.ctlReferLevel20
                    ' Key "20" is the highest index this method reads, one key per group type.
                    strData = (CType(objControl, MfpReferGroupSetting)).ctlReferLevel20.CreateValueList(
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("20").ReferGroupName,
                                            objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("20").ReferPossibleLevel)
            End Select

            ' Empty string when no case matched, otherwise the string built by CreateValueList for
            ' the chosen group.
            Return strData
        End Function

        ''' <summary>
        '''  Displaying application to a group designated by a type which is designated by a enmType parameter
        ''' </summary>
        ''' <param name="objControl">control</param>
        ''' <param name="enmType">Settings value type</param>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)
            ' Only makes the chosen control visible and never sets Visible to False, so the other
            ' nineteen controls keep whatever state they already had.
            With GetControlType(objControl)
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlReferLevel01
                        ' Example: enmType ctlReferLevel01 shows .ctlReferLevel01 and leaves
                        ' ctlReferLevel02 to ctlReferLevel20 untouched.
                        .ctlReferLevel01.Visible = True
                    Case CConst.TypeAdminSetting.ctlReferLevel02
                        .ctlReferLevel02.Visible = True
                    Case CConst.TypeAdminSetting.ctlReferLevel03
                        .ctlReferLevel03.Visible = True
                    Case CConst.TypeAdminSetting.ctlReferLevel04
                        .ctlReferLevel04.Visible = True
                    Case CConst.TypeAdminSetting.ctlReferLevel05
                        .ctlReferLevel05.Visible = True
                    Case CConst.TypeAdminSetting.ctlReferLevel06
                        .ctlReferLevel06.Visible = True
                    Case CConst.TypeAdminSetting.ctlReferLevel07
                        .ctlReferLevel07.Visible = True
                    Case CConst.TypeAdminSetting.ctlReferLevel08
                        .ctlReferLevel08.Visible = True
                    Case CConst.TypeAdminSetting.ctlReferLevel09
                        .ctlReferLevel09.Visible = True
                    Case CConst.TypeAdminSetting.ctlReferLevel10
                        .ctlReferLevel10.Visible = True
                    Case CConst.TypeAdminSetting.ctlReferLevel11
                        .ctlReferLevel11.Visible = True
                    Case CConst.TypeAdminSetting.ctlReferLevel12
                        .ctlReferLevel12.Visible = True
                    Case CConst.TypeAdminSetting.ctlReferLevel13
                        .ctlReferLevel13.Visible = True
                    Case CConst.TypeAdminSetting.ctlReferLevel14
                        .ctlReferLevel14.Visible = True
                    Case CConst.TypeAdminSetting.ctlReferLevel15
                        .ctlReferLevel15.Visible = True
                    Case CConst.TypeAdminSetting.ctlReferLevel16
                        .ctlReferLevel16.Visible = True
                    Case CConst.TypeAdminSetting.ctlReferLevel17
                        .ctlReferLevel17.Visible = True
                    Case CConst.TypeAdminSetting.ctlReferLevel18
                        .ctlReferLevel18.Visible = True
                    Case CConst.TypeAdminSetting.ctlReferLevel19
                        .ctlReferLevel19.Visible = True
                    Case CConst.TypeAdminSetting.ctlReferLevel20
                        ' An enmType outside the twenty cases changes nothing and raises no error.
                        .ctlReferLevel20.Visible = True
                End Select
            End With
        End Sub

        ''' <summary>
        '''  Setting collected setting value of each control to the permanent setting information
        ''' </summary>
        ''' <param name="objControl">control</param>
        ''' <param name="objReferLicenceSetting">Permanent setting information</param>
        Public Shared Sub GUIToObject(ByVal objControl As Control, ByRef objReferLicenceSetting As DataObjectV719.Device.AdminSetting.Permanent.CReferLicenceSetting)
            ' Delegates to the host control's own GUIToObject, which receives the whole licence
            ' setting rather than a single group type. objReferLicenceSetting is handed straight
            ' through as the caller passed it.
            GetControlType(objControl).GUIToObject(objReferLicenceSetting)
        End Sub

        ''' <summary>
        '''  Control initialization
        ''' </summary>
        ''' <param name="objControl">control</param>
        ''' <param name="objParameterInfo">Parameter control information</param>
        Public Shared Sub InitControl(ByVal objControl As Control, ByVal objParameterInfo As CParameterInfo)
            ' Initializes all twenty controls in one pass, whether or not they are visible. Every
            ' call uses the same tooltip, parameter info, input type and flags, so changing an
            ' option for one group means editing that group's line here.
            With GetControlType(objControl)

                ' The item list is fetched once. Each control then receives objList.Clone, a
                ' shallow copy of the ArrayList, so adding or removing items in one control's list
                ' does not change the others, though the item objects themselves are shared.
                Dim objList As ArrayList = CAdmin.GetReferLevelItemList
                ' Every group gets an editable alphanumeric input (IsReadOnly.No) that shows its
                ' value on the spread (DoDispValueOnSpread.Yes), and all of them share the host's
                ' ToolTip1.
                .ctlReferLevel01.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel01), objList.Clone, GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlReferLevel02.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel02), objList.Clone, GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlReferLevel03.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel03), objList.Clone, GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlReferLevel04.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel04), objList.Clone, GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlReferLevel05.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel05), objList.Clone, GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlReferLevel06.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel06), objList.Clone, GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlReferLevel07.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel07), objList.Clone, GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlReferLevel08.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel08), objList.Clone, GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlReferLevel09.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel09), objList.Clone, GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlReferLevel10.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel10), objList.Clone, GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlReferLevel11.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel11), objList.Clone, GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlReferLevel12.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel12), objList.Clone, GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlReferLevel13.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel13), objList.Clone, GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlReferLevel14.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel14), objList.Clone, GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlReferLevel15.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel15), objList.Clone, GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlReferLevel16.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel16), objList.Clone, GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlReferLevel17.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel17), objList.Clone, GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlReferLevel18.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel18), objList.Clone, GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlReferLevel19.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel19), objList.Clone, GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                ' Twentieth and last control. A new group would need another line here, plus a
                ' case in each Select Case above and a key in GetDefaultData.
                .ctlReferLevel20.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel20), objList.Clone, GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            End With
        End Sub

        ''' <summary>
        ''' Acquire CDefineItem
        ''' </summary>
        ''' <param name="enmType">Settings value type</param>
        ''' <returns>Define item of group name</returns>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem
            ' Returns the group-name define item whatever enmType value is passed, because the
            ' argument is not consulted, so all twenty controls in InitControl receive the same
            ' definition.
            Return DefDevicePermanentSetting_ReferLicence.ReferLicenceGroupList.ReferLicenceGroup.ReferGroupName
        End Function

    End Class

End Namespace
