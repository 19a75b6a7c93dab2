' Connects the generic admin-setting screen, which identifies each item by a
' CConst.TypeAdminSetting value, to one MfpLearningTimerInfo control. That control holds a weekly
' learning-setting child and seven learning-timer children, one per weekday. Each public shared
' method receives the container as a plain Control, casts it through GetControlType, then selects
' one child by type value. Through that child it reads the value or text, returns the child, shows
' it, or formats part of an original CDeviceAdminSetting. InitControl prepares all eight children
' together, and GUIToObject lets the container copy edited values into a settings object.
Option Explicit On
Option Strict On

Imports DRADEVIO.bt.psa.v4.DataObjectV719


Namespace GUI.MdiChild.AdminSetting.Common.Process.PowerManage
    ''' <summary>
    ''' [IP-1.aプラグイン化]第2節電スケジュール情報出力クラス
    '''   コントロール群ではなく、単一のコントロールに対するクラス変更を行う
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CLearningTimerSetting

        ''' <summary>
        ''' Every method here casts through this one point. DirectCast throws InvalidCastException
        ''' when objControl is any other control type. A Nothing argument passes through as Nothing,
        ''' so the caller then fails on its first member access.
        ''' </summary>
        Private Shared Function GetControlType(ByVal objControl As Windows.Forms.Control) As AdminSetting.PowerManage.MfpLearningTimerInfo
            Return DirectCast(objControl, AdminSetting.PowerManage.MfpLearningTimerInfo)
        End Function

        ''' <summary>
        ''' [IP-1.aプラグイン化]表示用の値を取得
        ''' </summary>
        ''' <param name="objControl">コントロール</param>
        ''' <param name="enmType">サービスリストテーブルかの判断する変数</param>
        ''' <returns>表示用の値</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayData(ByVal objControl As Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String

            ' Stays "" when enmType names none of the eight items below, so an unrelated type
            ' yields an empty string rather than an error.
            Dim strResult As String = ""
            ' The cast runs before the Select, so even an unmatched enmType still requires
            ' objControl to be an MfpLearningTimerInfo.
            Dim objMfpLearningTimerInfo As AdminSetting.PowerManage.MfpLearningTimerInfo = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlAdminWeeklyTimerLearningSetting
                    ' The weekly learning-setting child is read with GetValue, while each weekday
                    ' child is read with GetValueLearningTimer, because the two kinds of child
                    ' expose different readers.
                    strResult = objMfpLearningTimerInfo.ctlAdminWeeklyTimerLearningSetting.GetValue()
                Case CConst.TypeAdminSetting.ctlLearningTimerMon
                    ' From Monday to Sunday the type value ctlLearningTimerXxx always selects the
                    ' child ctlLearningTimerXxx. The same one-to-one mapping is repeated in every
                    ' method of this class, so the eight Case lists must be kept in step.
                    strResult = objMfpLearningTimerInfo.ctlLearningTimerMon.GetValueLearningTimer()
                Case CConst.TypeAdminSetting.ctlLearningTimerTue
                    strResult = objMfpLearningTimerInfo.ctlLearningTimerTue.GetValueLearningTimer()
                Case CConst.TypeAdminSetting.ctlLearningTimerWed
                    strResult = objMfpLearningTimerInfo.ctlLearningTimerWed.GetValueLearningTimer()
                Case CConst.TypeAdminSetting.ctlLearningTimerThu
                    strResult = objMfpLearningTimerInfo.ctlLearningTimerThu.GetValueLearningTimer()
                Case CConst.TypeAdminSetting.ctlLearningTimerFri
                    strResult = objMfpLearningTimerInfo.ctlLearningTimerFri.GetValueLearningTimer()
                Case CConst.TypeAdminSetting.ctlLearningTimerSat
                    strResult = objMfpLearningTimerInfo.ctlLearningTimerSat.GetValueLearningTimer()
                Case CConst.TypeAdminSetting.ctlLearningTimerSun
                    strResult = objMfpLearningTimerInfo.ctlLearningTimerSun.GetValueLearningTimer()
            End Select

            ' An empty string here means either an unmatched type or whatever the selected child's
            ' reader returned.
            Return strResult
        End Function

        ''' <summary>
        ''' [IP-1.aプラグイン化]表示用テキストを取得
        ''' </summary>
        ''' <param name="objControl">コントロール</param>
        ''' <param name="enmType">サービスリストテーブルかの判断する変数</param>
        ''' <returns>表示用テキスト</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayValue(ByVal objControl As Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String

            ' Follows GetDisplayData case for case, but returns each child's display text (GetText
            ' or GetTextLearningTimer) instead of its value. Unmatched types give "".
            Dim strResult As String = ""
            Dim objMfpLearningTimerInfo As AdminSetting.PowerManage.MfpLearningTimerInfo = GetControlType(objControl)

            ' As in GetDisplayData, the weekly learning setting uses the plain reader and the
            ' seven weekdays use the LearningTimer variant.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlAdminWeeklyTimerLearningSetting
                    strResult = objMfpLearningTimerInfo.ctlAdminWeeklyTimerLearningSetting.GetText()
                Case CConst.TypeAdminSetting.ctlLearningTimerMon
                    strResult = objMfpLearningTimerInfo.ctlLearningTimerMon.GetTextLearningTimer()
                Case CConst.TypeAdminSetting.ctlLearningTimerTue
                    strResult = objMfpLearningTimerInfo.ctlLearningTimerTue.GetTextLearningTimer()
                Case CConst.TypeAdminSetting.ctlLearningTimerWed
                    strResult = objMfpLearningTimerInfo.ctlLearningTimerWed.GetTextLearningTimer()
                Case CConst.TypeAdminSetting.ctlLearningTimerThu
                    strResult = objMfpLearningTimerInfo.ctlLearningTimerThu.GetTextLearningTimer()
                Case CConst.TypeAdminSetting.ctlLearningTimerFri
                    strResult = objMfpLearningTimerInfo.ctlLearningTimerFri.GetTextLearningTimer()
                Case CConst.TypeAdminSetting.ctlLearningTimerSat
                    strResult = objMfpLearningTimerInfo.ctlLearningTimerSat.GetTextLearningTimer()
                Case CConst.TypeAdminSetting.ctlLearningTimerSun
                    strResult = objMfpLearningTimerInfo.ctlLearningTimerSun.GetTextLearningTimer()
            End Select

            ' Returns "" for any type outside the eight items.
            Return strResult
        End Function

        ''' <summary>
        ''' [IP-1.aプラグイン化]コントロール取得
        ''' </summary>
        ''' <param name="objControl">対象コントロール</param>
        ''' <param name="enmType">コントロール識別用</param>
        ''' <returns>取得コントロール</returns>
        ''' <remarks></remarks>
        Public Shared Function GetControl(ByVal objControl As Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As Windows.Forms.Control

            ' Returns the child control itself, so the caller can work with it directly. The cast
            ' again happens before the type is checked.
            Dim objMfpLearningTimerInfo As AdminSetting.PowerManage.MfpLearningTimerInfo = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlAdminWeeklyTimerLearningSetting
                    Return objMfpLearningTimerInfo.ctlAdminWeeklyTimerLearningSetting
                Case CConst.TypeAdminSetting.ctlLearningTimerMon
                    Return objMfpLearningTimerInfo.ctlLearningTimerMon
                Case CConst.TypeAdminSetting.ctlLearningTimerTue
                    Return objMfpLearningTimerInfo.ctlLearningTimerTue
                Case CConst.TypeAdminSetting.ctlLearningTimerWed
                    Return objMfpLearningTimerInfo.ctlLearningTimerWed
                Case CConst.TypeAdminSetting.ctlLearningTimerThu
                    Return objMfpLearningTimerInfo.ctlLearningTimerThu
                Case CConst.TypeAdminSetting.ctlLearningTimerFri
                    Return objMfpLearningTimerInfo.ctlLearningTimerFri
                Case CConst.TypeAdminSetting.ctlLearningTimerSat
                    Return objMfpLearningTimerInfo.ctlLearningTimerSat
                Case CConst.TypeAdminSetting.ctlLearningTimerSun
                    Return objMfpLearningTimerInfo.ctlLearningTimerSun
            End Select

            ' Reached only when enmType matches none of the eight items, so the caller gets
            ' Nothing rather than the container.
            Return Nothing

        End Function

        ''' <summary>
        ''' [IP-1.aプラグイン化]デフォルト値取得
        ''' </summary>
        ''' <param name="objOriginalDeviceAdminSetting">比較用オブジェクト</param>
        ''' <param name="enmType">サービスリストテーブルの項目名称を判断する変数</param>
        ''' <param name="objControl">コントロール</param>
        ''' <returns>デフォルトの値</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting _
                                                , ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As Windows.Forms.Control) As String

            ' Unlike the other methods, the cast happens inside each Case. An unmatched enmType
            ' therefore returns "" without touching objControl at all.
            Dim strResult As String = ""

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlAdminWeeklyTimerLearningSetting
                    ' IsEnable, AutoAdjustmentLevel and IsUsageDataClear are taken from the
                    ' original settings' WeeklyTimer.LearningSetting. The learning-setting child's
                    ' CreateValueList turns them into the returned string.
                    strResult = GetControlType(objControl).ctlAdminWeeklyTimerLearningSetting.CreateValueList( _
                                    objOriginalDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.IsEnable _
                                    , objOriginalDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.AutoAdjustmentLevel _
                                    , objOriginalDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.IsUsageDataClear _
                                                                )
                ' Each weekday takes its entry from LearningTimerList with GetItemByWeek and a
                ' three-letter key, "Mon" here and then "Tue" through "Sun". That entry goes to
                ' the matching day child's CreateValueList.
                Case CConst.TypeAdminSetting.ctlLearningTimerMon
                    strResult = GetControlType(objControl).ctlLearningTimerMon.CreateValueList( _
                                objOriginalDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.LearningTimerList.GetItemByWeek("Mon"))
                Case CConst.TypeAdminSetting.ctlLearningTimerTue
                    strResult = GetControlType(objControl).ctlLearningTimerTue.CreateValueList( _
                                objOriginalDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.LearningTimerList.GetItemByWeek("Tue"))
                Case CConst.TypeAdminSetting.ctlLearningTimerWed
                    strResult = GetControlType(objControl).ctlLearningTimerWed.CreateValueList( _
                                objOriginalDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.LearningTimerList.GetItemByWeek("Wed"))
                Case CConst.TypeAdminSetting.ctlLearningTimerThu
                    strResult = GetControlType(objControl).ctlLearningTimerThu.CreateValueList( _
                                objOriginalDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.LearningTimerList.GetItemByWeek("Thu"))
                Case CConst.TypeAdminSetting.ctlLearningTimerFri
                    strResult = GetControlType(objControl).ctlLearningTimerFri.CreateValueList( _
                                objOriginalDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.LearningTimerList.GetItemByWeek("Fri"))
                Case CConst.TypeAdminSetting.ctlLearningTimerSat
                    strResult = GetControlType(objControl).ctlLearningTimerSat.CreateValueList( _
                                objOriginalDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.LearningTimerList.GetItemByWeek("Sat"))
                Case CConst.TypeAdminSetting.ctlLearningTimerSun
                    ' For every weekday the key and the child must agree. For example, the
                    ' ctlLearningTimerSun case passes "Sun" to GetItemByWeek and formats the
                    ' result with ctlLearningTimerSun.
                    strResult = GetControlType(objControl).ctlLearningTimerSun.CreateValueList( _
                                objOriginalDeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.LearningTimerList.GetItemByWeek("Sun"))
            End Select

            ' Returns "" for any type outside the eight items, without a cast.
            Return strResult
        End Function

        ''' <summary>
        ''' [IP-1.aプラグイン化]表示項目
        ''' </summary>
        ''' <param name="objControl">対象オブジェクト</param>
        ''' <param name="enmType">サービスリストテーブルのリスト項目用</param>
        ''' <remarks></remarks>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Windows.Forms.Control, _
                     ByVal enmType As CConst.TypeAdminSetting)

            ' Only ever sets Visible to True on the selected child. It never hides a child, and an
            ' unmatched type changes nothing.
            Dim objMfpLearningTimerInfo As AdminSetting.PowerManage.MfpLearningTimerInfo = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlAdminWeeklyTimerLearningSetting
                    objMfpLearningTimerInfo.ctlAdminWeeklyTimerLearningSetting.Visible = True

                Case CConst.TypeAdminSetting.ctlLearningTimerMon
                    objMfpLearningTimerInfo.ctlLearningTimerMon.Visible = True
                Case CConst.TypeAdminSetting.ctlLearningTimerTue
                    objMfpLearningTimerInfo.ctlLearningTimerTue.Visible = True
                Case CConst.TypeAdminSetting.ctlLearningTimerWed
                    objMfpLearningTimerInfo.ctlLearningTimerWed.Visible = True
                Case CConst.TypeAdminSetting.ctlLearningTimerThu
                    objMfpLearningTimerInfo.ctlLearningTimerThu.Visible = True
                Case CConst.TypeAdminSetting.ctlLearningTimerFri
                    objMfpLearningTimerInfo.ctlLearningTimerFri.Visible = True
                Case CConst.TypeAdminSetting.ctlLearningTimerSat
                    objMfpLearningTimerInfo.ctlLearningTimerSat.Visible = True
                Case CConst.TypeAdminSetting.ctlLearningTimerSun
                    objMfpLearningTimerInfo.ctlLearningTimerSun.Visible = True

            End Select

        End Sub

        ''' <summary>
        ''' [IP-1.aプラグイン化]GUI level to Object level
        ''' </summary>
        ''' <param name="objControl">設定対象コントロール</param>
        ''' <param name="objDeviceAdminSetting">値を格納するオブジェクト</param>
        ''' <remarks></remarks>
        Public Shared Sub GUIToObject(ByVal objControl As Windows.Forms.Control _
                                                  , ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)

            ' All the work is delegated to the container's own GUIToObject. objDeviceAdminSetting
            ' is passed on ByRef, so any reference that method assigns reaches this method's
            ' caller.
            Dim objMfpLearningTimerInfo As AdminSetting.PowerManage.MfpLearningTimerInfo = GetControlType(objControl)
            objMfpLearningTimerInfo.GUIToObject(objDeviceAdminSetting)

        End Sub

        ''' <summary>
        ''' [IP-1.aプラグイン化]コントロール初期化
        ''' </summary>
        ''' <param name="objControl">初期設定対象コントロール</param>
        ''' <param name="objParameterInfo">上位インタフェース情報</param>
        ''' <param name="objDevice">管理情報を保持しているオブジェクトを生成。コントロールにより必要</param>
        ''' <remarks></remarks>
        Public Shared Sub InitControl(ByVal objControl As Windows.Forms.Control _
                                      , ByVal objParameterInfo As CParameterInfo _
                                      , ByVal objDevice As DataObjectV719.CDevice)

            ' Initializes all eight children in one pass, whatever type value is involved. Every
            ' child gets the container's shared ToolTip1, the caller's objParameterInfo and
            ' DoDispValueOnSpread.Yes. The learning-setting child also gets the ON and OFF
            ' messages, its GetDefineItem result and the list from
            ' Utility.CAdmin.GetAutoAdjustmentLevelItemList. Each weekday child also gets
            ' ManageOffMessage.
            Dim objMfpLearningTimerInfo As AdminSetting.PowerManage.MfpLearningTimerInfo = GetControlType(objControl)

            '制御学習
            objMfpLearningTimerInfo.ctlAdminWeeklyTimerLearningSetting.InitControl( _
                          objParameterInfo.MsgFuncON _
                          , objParameterInfo.MsgFuncOFF _
                          , GetDefineItem(CConst.TypeAdminSetting.ctlAdminWeeklyTimerLearningSetting) _
                          , Utility.CAdmin.GetAutoAdjustmentLevelItemList() _
                          , objMfpLearningTimerInfo.ToolTip1 _
                          , objParameterInfo _
                          , CConst.DoDispValueOnSpread.Yes _
                          )

            '月
            objMfpLearningTimerInfo.ctlLearningTimerMon.InitControl(objParameterInfo.ManageOffMessage, objMfpLearningTimerInfo.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            '火
            objMfpLearningTimerInfo.ctlLearningTimerTue.InitControl(objParameterInfo.ManageOffMessage, objMfpLearningTimerInfo.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            '水
            objMfpLearningTimerInfo.ctlLearningTimerWed.InitControl(objParameterInfo.ManageOffMessage, objMfpLearningTimerInfo.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            '木
            objMfpLearningTimerInfo.ctlLearningTimerThu.InitControl(objParameterInfo.ManageOffMessage, objMfpLearningTimerInfo.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            '金
            objMfpLearningTimerInfo.ctlLearningTimerFri.InitControl(objParameterInfo.ManageOffMessage, objMfpLearningTimerInfo.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            '土
            objMfpLearningTimerInfo.ctlLearningTimerSat.InitControl(objParameterInfo.ManageOffMessage, objMfpLearningTimerInfo.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            '日
            objMfpLearningTimerInfo.ctlLearningTimerSun.InitControl(objParameterInfo.ManageOffMessage, objMfpLearningTimerInfo.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

        End Sub

        ''' <summary>
        ''' [IP-1.aプラグイン化]電力管理学習設定の入力チェック設定取得
        ''' </summary>
        ''' <param name="enmType">サービスリストテーブルの項目名称を判断する変数</param>
        ''' <returns>電力管理学習設定の場合、CDefineItemオブジェクト</returns>
        ''' <remarks></remarks>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem
            ' Returns Nothing for every enmType, so InitControl passes the learning-setting child
            ' no CDefineItem.
            Return Nothing
        End Function

    End Class
End Namespace
