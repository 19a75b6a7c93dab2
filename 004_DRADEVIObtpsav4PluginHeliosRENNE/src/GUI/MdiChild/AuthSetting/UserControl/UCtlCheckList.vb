' Counterpart of plugin 001's file of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.MdiChild.AuthSetting.UserControl
    ''' <summary>
    ''' Checked list of function permissions keyed by resource names. Each row's state is kept in
    ''' myItemState under its key, so reads go through the hashtables rather than the list box. Rows
    ''' are loaded by calling BeginUpdate, then SetData once per row, then EndUpdate.
    ''' </summary>
    Public Class UCtlCheckList

        ''' <summary>
        ''' Raised only from clbList_ItemCheck, with this control as sender and the list's
        ''' ItemCheckEventArgs as e. Rows loaded by SetData between BeginUpdate and EndUpdate raise
        ''' nothing, because the handler is detached then.
        ''' </summary>
        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

#Region "定数定義"

        ''' <summary>
        ''' Each constant is both the row key in the hashtables and the resource key whose text
        ''' becomes the row title in SetData.
        ''' </summary>
        Public Const ITEM_ColorPrint As String = "ListColumn_ColorEnabled"
        Public Const ITEM_BwPrint As String = "ListColumn_BwEnabled"
        Public Const ITEM_Copy As String = "ListColumn_CopyEnabled"
        Public Const ITEM_Scan As String = "ListColumn_ScanEnabled"
        Public Const ITEM_FaxSend As String = "ListColumn_FaxEnabled"
        Public Const ITEM_Box As String = "ListColumn_BoxEnabled"
        Public Const ITEM_Print As String = "ListColumn_PrintEnabled"
        Public Const ITEM_PrintSend As String = "ListColumn_PrinterSendEnabled"
        Public Const ITEM_ColorSend As String = "ListColumn_ColorSendEnabled"
        Public Const ITEM_ScanToUSBSend As String = "ListColumn_ScanToUSBSendEnabled"
        Public Const ITEM_AddressManualInput As String = "ListColumn_ScanAddressManualInput"
        Public Const ITEM_EnablePrintColorJobLimit As String = "ListColumn_EnablePrintColorJobLimit"
        ''' <summary>
        ''' The six keys from here on are not used by IsAllChecked, GetText or GetValue. Their rows
        ''' can still be added, and read through GetChecked or GetData.
        ''' </summary>
        Public Const ITEM_EnableAuthDevice As String = "ListColumn_EnableAuthDevice"
        Public Const ITEM_MobilePrint As String = "ListColumn_MobilePrint"
        Public Const ITEM_EnableWebBrowser As String = "ListColumn_EnableWebBrowser"
        Public Const ITEM_EnableUsbRead As String = "ListColumn_EnableUSBtoBox"
        Public Const ITEM_EnableFileUpload As String = "ListColumn_EnableFileUpload"
        Public Const ITEM_EnableFileDownload As String = "ListColumn_EnableFileDownload"

#End Region

#Region "フィールド定義"

        ' -----------------------------------------------------------------------------
        ' <summary>
        '     パラメータ情報 </summary>
        ' -----------------------------------------------------------------------------
        Private myParameterInfo As CParameterInfo

        ' -----------------------------------------------------------------------------
        ' <summary>
        '     項目インデックス </summary>
        ' -----------------------------------------------------------------------------
        Private myItemIndex As New Hashtable

        ' -----------------------------------------------------------------------------
        ' <summary>
        '     項目状態 </summary>
        ' -----------------------------------------------------------------------------
        Private myItemState As New Hashtable

        ' -----------------------------------------------------------------------------
        ' <summary>
        '     項目タイトル </summary>
        ' -----------------------------------------------------------------------------
        Private myItemTitle As New Hashtable

#End Region

#Region "Public メソッド"

        ' -----------------------------------------------------------------------------
        ' <summary>
        '     表示更新を開始する </summary>
        ' -----------------------------------------------------------------------------
        Public Sub BeginUpdate()
            ' Detaching first means no DataChanged is raised while the list is rebuilt; EndUpdate
            ' attaches the handler again.
            RemoveHandler clbList.ItemCheck, AddressOf clbList_ItemCheck
            clbList.BeginUpdate()
            clbList.Items.Clear()
            clbList.EndUpdate()
            ' New tables are created, so positions restart at zero: SetData takes the next index
            ' from myItemState.Count, which is 0 again after this.
            myItemIndex = New Hashtable
            myItemState = New Hashtable
            myItemTitle = New Hashtable
        End Sub

        ' -----------------------------------------------------------------------------
        ' <summary>
        '     表示更新を終了する </summary>
        ' -----------------------------------------------------------------------------
        Public Sub EndUpdate()
            ' Each call adds one subscription, so pair it with exactly one BeginUpdate; two calls
            ' in a row would raise DataChanged twice for every click.
            AddHandler clbList.ItemCheck, AddressOf clbList_ItemCheck
        End Sub

        ' -----------------------------------------------------------------------------
        ' <summary>
        '     値を設定する </summary>
        ' -----------------------------------------------------------------------------
        Public Sub SetData(ByVal strItem As String, ByVal blnEnable As Boolean)
            ' The new row's position equals the number of rows added since BeginUpdate, because
            ' the list and the tables are reset together and grow together. For example, the third
            ' SetData call after BeginUpdate gets index 2, matching clbList item 2.
            Dim intIndex As Integer = myItemState.Count
            Call myItemIndex.Add(intIndex, strItem)
            ' Hashtable.Add throws ArgumentException on a repeated key. A strItem already added
            ' since BeginUpdate therefore fails at myItemState.Add, after its position entry has
            ' already been stored in myItemIndex.
            If blnEnable = True Then
                Call myItemState.Add(strItem, CheckState.Checked)
            Else
                Call myItemState.Add(strItem, CheckState.Unchecked)
            End If
            ' The title is looked up with strItem as the resource key and kept, so GetText can
            ' reuse it without another lookup.
            Call myItemTitle.Add(strItem, CResource.GetResource(strItem, "", ""))
            clbList.Items.Add(Convert.ToString(myItemTitle(strItem)), CType(myItemState(strItem), CheckState))
        End Sub

        ' -----------------------------------------------------------------------------
        ' <summary>
        '     値を取得する </summary>
        ' -----------------------------------------------------------------------------
        Public Sub GetData(ByVal strItem As String, ByRef blnEnable As Boolean)
            blnEnable = GetChecked(strItem)
        End Sub

        ' -----------------------------------------------------------------------------
        ' <summary>
        '     指定した項目の状態を取得する </summary>
        ' -----------------------------------------------------------------------------
        Public Function GetChecked(ByVal strItem As String) As Boolean
            ' A key that was never added reads as Nothing, which converts to CheckState.Unchecked
            ' (value 0). Unknown items therefore report False instead of failing.
            Dim state As CheckState = CType(myItemState(strItem), CheckState)
            ' Only Checked counts as enabled; Indeterminate is treated like Unchecked.
            Select Case state
                Case CheckState.Checked
                    Return True
                Case CheckState.Indeterminate
                    Return False
                Case CheckState.Unchecked
                    Return False
                Case Else
                    Return False
            End Select
        End Function

        ' -----------------------------------------------------------------------------
        ' <summary>
        '     すべての項目がチェックされているかを判定する </summary>
        ' -----------------------------------------------------------------------------
        Private Function IsAllChecked() As Boolean
            ' And evaluates every GetChecked call, with no short-circuit. The result is True only
            ' when all twelve keys from ITEM_ColorPrint through ITEM_EnablePrintColorJobLimit are
            ' Checked. A missing key reads False, so a list without one of them is never all
            ' checked.
            Return GetChecked(ITEM_ColorPrint) _
                And GetChecked(ITEM_BwPrint) _
                And GetChecked(ITEM_Copy) _
                And GetChecked(ITEM_Scan) _
                And GetChecked(ITEM_FaxSend) _
                And GetChecked(ITEM_Box) _
                And GetChecked(ITEM_Print) _
                And GetChecked(ITEM_PrintSend) _
                And GetChecked(ITEM_ColorSend) _
                And GetChecked(ITEM_ScanToUSBSend) _
                And GetChecked(ITEM_AddressManualInput) _
                And GetChecked(ITEM_EnablePrintColorJobLimit)
        End Function

        ' -----------------------------------------------------------------------------
        ' <summary>
        '     表示文字列を取得する </summary>
        ' -----------------------------------------------------------------------------
        Public Function GetText() As String
            ' When all twelve are enabled, the summary is the single message from myParameterInfo.
            ' InitControl must have set myParameterInfo before this, or either branch throws
            ' NullReferenceException.
            If IsAllChecked() Then
                Return myParameterInfo.GetAllEnabledMessage()
            End If
            Dim strText As String
            ' Each entry is the title, a colon, then the text GetFunctionEnabled gives for the
            ' row's state, with no delimiter added here between entries. A key without a row gives
            ' an empty title through Convert.ToString and an off state from GetChecked.
            strText = "" _
                    & Convert.ToString(myItemTitle(ITEM_ColorPrint)) & ":" & myParameterInfo.GetFunctionEnabled(GetChecked(ITEM_ColorPrint)) _
                    & Convert.ToString(myItemTitle(ITEM_BwPrint)) & ":" & myParameterInfo.GetFunctionEnabled(GetChecked(ITEM_BwPrint)) _
                    & Convert.ToString(myItemTitle(ITEM_Copy)) & ":" & myParameterInfo.GetFunctionEnabled(GetChecked(ITEM_Copy)) _
                    & Convert.ToString(myItemTitle(ITEM_Scan)) & ":" & myParameterInfo.GetFunctionEnabled(GetChecked(ITEM_Scan)) _
                    & Convert.ToString(myItemTitle(ITEM_FaxSend)) & ":" & myParameterInfo.GetFunctionEnabled(GetChecked(ITEM_FaxSend)) _
                    & Convert.ToString(myItemTitle(ITEM_Box)) & ":" & myParameterInfo.GetFunctionEnabled(GetChecked(ITEM_Box)) _
                    & Convert.ToString(myItemTitle(ITEM_Print)) & ":" & myParameterInfo.GetFunctionEnabled(GetChecked(ITEM_Print)) _
                    & Convert.ToString(myItemTitle(ITEM_PrintSend)) & ":" & myParameterInfo.GetFunctionEnabled(GetChecked(ITEM_PrintSend)) _
                    & Convert.ToString(myItemTitle(ITEM_ColorSend)) & ":" & myParameterInfo.GetFunctionEnabled(GetChecked(ITEM_ColorSend)) _
                    & Convert.ToString(myItemTitle(ITEM_ScanToUSBSend)) & ":" & myParameterInfo.GetFunctionEnabled(GetChecked(ITEM_ScanToUSBSend)) _
                    & Convert.ToString(myItemTitle(ITEM_AddressManualInput)) & ":" & myParameterInfo.GetFunctionEnabled(GetChecked(ITEM_AddressManualInput)) _
                    & Convert.ToString(myItemTitle(ITEM_EnablePrintColorJobLimit)) & ":" & myParameterInfo.GetFunctionEnabled(GetChecked(ITEM_EnablePrintColorJobLimit))
            Return strText
        End Function

        ' -----------------------------------------------------------------------------
        ' <summary>
        '     値を文字列として取得する </summary>
        ' -----------------------------------------------------------------------------
        Public Function GetValue() As String
            ' Reads myItemState directly, with no check of the control's Enabled state, so the
            ' result reflects the last recorded ItemCheck.
            Return CreateValueList(GetChecked(ITEM_ColorPrint), GetChecked(ITEM_BwPrint), GetChecked(ITEM_Copy), GetChecked(ITEM_Scan), GetChecked(ITEM_FaxSend), GetChecked(ITEM_Box), GetChecked(ITEM_Print), GetChecked(ITEM_PrintSend), GetChecked(ITEM_ColorSend), GetChecked(ITEM_ScanToUSBSend), GetChecked(ITEM_AddressManualInput), GetChecked(ITEM_EnablePrintColorJobLimit))

        End Function

        ' -----------------------------------------------------------------------------
        ' <summary>
        '     文字列を生成する </summary>
        ' -----------------------------------------------------------------------------
        Public Function CreateValueList(ByVal blnEnableColorPrint As Boolean, ByVal blnEnableBwPrint As Boolean, ByVal blnEnableCopy As Boolean, ByVal blnEnableScan As Boolean, ByVal blnEnableFaxSend As Boolean, _
                   ByVal blnEnableBox As Boolean, ByVal blnEnablePrint As Boolean, ByVal blnEnablePrintSend As Boolean, ByVal blnEnableColorSend As Boolean, ByVal blnEnableScanToUSBSend As Boolean, ByVal EnableAddressManualInput As Boolean, ByVal blnEnablePrintColorJobLimit As Boolean) As String
            ' The output order differs from the parameter order in one place: fax send comes
            ' fourth and scan fifth. For example, with only scan enabled the result is
            ' "False,False,False,False,True,False,False,False,False,False,False,False", since each
            ' Boolean converts to "True" or "False".
            Return "" _
                    & Convert.ToString(blnEnableColorPrint) & "," _
                    & Convert.ToString(blnEnableBwPrint) & "," _
                    & Convert.ToString(blnEnableCopy) & "," _
                    & Convert.ToString(blnEnableFaxSend) & "," _
                    & Convert.ToString(blnEnableScan) & "," _
                    & Convert.ToString(blnEnableBox) & "," _
                    & Convert.ToString(blnEnablePrint) & "," _
                    & Convert.ToString(blnEnablePrintSend) & "," _
                    & Convert.ToString(blnEnableColorSend) & "," _
                    & Convert.ToString(blnEnableScanToUSBSend) & "," _
                    & Convert.ToString(EnableAddressManualInput) & "," _
                    & Convert.ToString(blnEnablePrintColorJobLimit)

        End Function

#End Region

#Region "イベントハンドラ"

        ' -----------------------------------------------------------------------------
        ' <summary>
        '     チェックボックスが選択されたときに発生するイベントです。 </summary>
        ' -----------------------------------------------------------------------------
        Private Sub clbList_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs)
            ' ItemCheck fires before the list applies the change, so e.NewValue is the state the
            ' row is about to take. The row is located through clbList.SelectedIndex, which is
            ' mapped back to its key via myItemIndex.
            myItemState(Convert.ToString(myItemIndex(clbList.SelectedIndex))) = e.NewValue
            ' DataChanged receives the ItemCheckEventArgs unchanged, so a listener can cast e to
            ' read Index and NewValue.
            RaiseEvent DataChanged(Me, e)
        End Sub

#End Region

#Region "機能拡張"
        Public Sub InitControl(ByVal objParameterInfo As CParameterInfo)
            ' Must run before GetText, which calls myParameterInfo for every result.
            myParameterInfo = objParameterInfo
        End Sub
#End Region

    End Class
End Namespace
