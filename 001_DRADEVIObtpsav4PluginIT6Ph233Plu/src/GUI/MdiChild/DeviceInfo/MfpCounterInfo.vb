' Shows the counter readings of the selected device as rows of a four-column ListView, read from
' the counter lists under m_DeviceInfo.AdminDeviceInfo.CounterInfo. The constructor passes the
' display, device and parameter info to the base view and builds the designer controls, then
' myInit styles them and sizes the columns. The Load event fills the list through updateDisplay,
' and the public Refrash clears the list before calling updateDisplay because updateDisplay only
' appends rows. Rows fall into groups: overall totals, per-function counters, paper sheet counters
' by color, and by-size counters. Which rows appear depends on whether the device is A4-only,
' mono, or one of the families tested. SetPaperType turns a by-size paper type code into either a
' tray name or a resource text.
Imports System.Windows.Forms

Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility
Imports DRADEVIO.bt.psa.v4.DataObjectV751

Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Namespace GUI.MdiChild.DeviceInfo
''' <summary>
''' The shown members only read device data and fill lstCounter. m_DeviceInfo and m_ParameterInfo
''' are not declared here; they are inherited from AbstractMfpView and reach it through the base
''' constructor call.
''' </summary>
Public Class MfpCounterInfo
    Inherits AbstractMfpView

#Region " コンストラクタ "

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="_DeviceManagementInfo">画面表示情報</param>
    ''' <param name="_DeviceInfo">選択中のMfp情報</param>
    ''' <param name="_ParameterInfo">パラメータ情報</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
        ' The base call runs first because myInit and updateDisplay read m_ParameterInfo and
        ' m_DeviceInfo, which this class inherits rather than declares.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' myInit uses lstCounter and ToolTip1, so it must run after InitializeComponent. No rows
        ' are added here; the list is filled when the control loads.
        myInit()
    End Sub

#End Region

#Region " コントロール初期化 "

    ''' <summary>
    ''' コントロール初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myInit()
        '-------------------------------------------------------------------------
        ' 標準コントロールの設定
        '-------------------------------------------------------------------------
        CFormUtility.SetControlStyle(Me, Me.ToolTip1)
        ' The whole control and its tooltip are styled first, then lstCounter itself, so the
        ' column rebuild that follows works on the styled list.
        CFormUtility.SetListViewStyle(lstCounter, Nothing, Nothing, False)

        '-------------------------------------------------------------------------
        ' 情報コラム設定
        '-------------------------------------------------------------------------
        Call CDeviceCounterInfo.ResetListColumns(m_ParameterInfo.DeviceCounterInfoColumn, lstCounter)
        ' ResetListColumns builds the columns from the parameter settings. The loop then sums the
        ' width of every column except the last, plus 6 pixels of spacing per column, so the last
        ' column can take the rest of the list width. Example: a 600-wide list whose first three
        ' columns are 150, 100 and 100 uses 350 + 18 = 368, leaving 232 for the last column.
        Dim wColumnWidth As Integer = 0
        ' The upper bound Count - 2 stops before the last column. With a single column the loop
        ' runs zero times, and that column gets the full list width.
        For nIndex As Integer = 0 To Me.lstCounter.Columns.Count - 2
            wColumnWidth += Me.lstCounter.Columns.Item(nIndex).Width + 6
        Next
        Dim nRestWidth As Integer = Me.lstCounter.Width - wColumnWidth
        ' The floor of 20 keeps the last column visible when the other columns already exceed the
        ' list. Example: a 300-wide list with 368 used would otherwise give -68.
        If nRestWidth < 20 Then
            nRestWidth = 20
        End If
        ' Count - 1 is the index written here, so ResetListColumns must leave at least one column.
        Me.lstCounter.Columns.Item(Me.lstCounter.Columns.Count - 1).Width = nRestWidth
    End Sub

#End Region

#Region " イベント処理 "

    ''' <summary>
    ''' UserControlロード時のイベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MfpCounterInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the list once when the control loads. Later updates go through Refrash, which
        ' clears the items first so that rows are not duplicated.
        updateDisplay()
    End Sub

#End Region

#Region " 表示情報更新 "

    ''' <summary>
    ''' 表示情報更新
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub updateDisplay()

        ' Every row has four cells: group caption, sub caption, detail label and value. Caption
        ' cells are left empty on all but the first row of a group, so each group reads as one
        ' block under its heading. The method only appends to lstCounter, so calling it twice
        ' without clearing doubles every row.
        Dim item As ListViewItem

        ' 表示データの取得
        Dim objTotal As Device.AdminInfo.Counter.CTotalCounterInfoList = m_DeviceInfo.AdminDeviceInfo.CounterInfo.TotalCounterInfoList
        ' All lists are taken from the same CounterInfo of the selected device before any row is
        ' built. The three paper sheet lists are read by the same enum types further down, once
        ' per color.
        Dim objBlackInfo As Device.AdminInfo.Counter.CPaperSheetInfoList = m_DeviceInfo.AdminDeviceInfo.CounterInfo.PaperSheetInfo.BlackCounterInfoList
        Dim objFullColorInfo As Device.AdminInfo.Counter.CPaperSheetInfoList = m_DeviceInfo.AdminDeviceInfo.CounterInfo.PaperSheetInfo.FullColorCounterInfoList
        Dim objDoubleColorInfo As Device.AdminInfo.Counter.CPaperSheetInfoList = m_DeviceInfo.AdminDeviceInfo.CounterInfo.PaperSheetInfo.DoubleColorCounterInfoList
        Dim objCopyInfo As Device.AdminInfo.Counter.CCopyCounterInfoList = m_DeviceInfo.AdminDeviceInfo.CounterInfo.CopyCounterInfoList
        Dim objPrintInfo As Device.AdminInfo.Counter.CPrintCounterInfoList = m_DeviceInfo.AdminDeviceInfo.CounterInfo.PrintCounterInfoList
        Dim objScanFaxInfo As Device.AdminInfo.Counter.CScanFaxCounterInfoList = m_DeviceInfo.AdminDeviceInfo.CounterInfo.ScanFaxCounterInfoList
        Dim objModeInfo As Device.AdminInfo.Counter.CModeCounterInfoList = m_DeviceInfo.AdminDeviceInfo.CounterInfo.DetailCounterInfo.ModeCounterInfoList
        Dim objBySizeInfo As Device.AdminInfo.Counter.Parameter.CBySizeCounterInfoList = m_DeviceInfo.AdminDeviceInfo.CounterInfo.DetailCounterInfo.BySizeCounterInfoList
        ' On mono devices the function groups use the shared total labels, and the full color and
        ' double color rows and blocks are skipped.
        Dim bMonoDevice As Boolean = m_DeviceInfo.IsMonoMachine
        Dim sCaptionValue As String
        Dim sTotalValue As String
        Dim sNonAvailableValue As String
        ' Holds each counter read. The function and color loops treat a negative value as not
        ' available and add no row for it.
        Dim nValue As Long
        ' sFirstCaption is shared by the copy, print and scan/fax loops and is blanked after the
        ' first row any of them adds. The function caption therefore appears once, on whichever of
        ' those rows comes first.
        Dim sFirstCaption As String
        Dim sSecondCaption As String
        Dim sThirdCaption As String

        '------------------------------------------------------------------
        ' 「全体合計印字枚数」 追加
        '------------------------------------------------------------------
        sCaptionValue = CResource.GetResource("Message_Counter_TotalCounter", "", "")
        ' The overall total row carries the group caption in the first cell and the total label in
        ' the second.
        sTotalValue = CResource.GetResource("Message_Counter_TotalCounter.Total", "", "")
        ' The dash fills the detail cell of rows that have a sub caption but no further breakdown.
        sNonAvailableValue = "-"

        ' 「全体合計印字枚数」 追加

        item = lstCounter.Items.Add(sCaptionValue)
        item.SubItems.Add(sTotalValue)
        item.SubItems.Add(sNonAvailableValue)
        ' Rows in this totals section are added whatever value GetByType returns. Unlike the loops
        ' further down, a negative count here is displayed as it is.
        nValue = objTotal.GetByType(Device.AdminInfo.Counter.CTotalCounterInfoList.ETotalCounterType2.Total)
        item.SubItems.Add(nValue.ToString)

        ' 「   両面合計印字枚数」 追加
        item = lstCounter.Items.Add("")
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.DuplexTotal", "", ""))
        item.SubItems.Add(sNonAvailableValue)
        ' Duplex total, document count, paper count and print page total all follow the same
        ' pattern. Each row has an empty first cell, its own label, the dash, and a value from
        ' objTotal.
        nValue = objTotal.GetByType(Device.AdminInfo.Counter.CTotalCounterInfoList.ETotalCounterType2.DuplexTotal)
        item.SubItems.Add(nValue.ToString)

        ' 「   文書数」 追加
        item = lstCounter.Items.Add("")
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.Document", "", ""))
        item.SubItems.Add(sNonAvailableValue)
        nValue = objTotal.GetByType(Device.AdminInfo.Counter.CTotalCounterInfoList.ETotalCounterType2.Document)
        item.SubItems.Add(nValue.ToString)

        ' 「   用紙枚数」 追加
        item = lstCounter.Items.Add("")
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.Paper", "", ""))
        item.SubItems.Add(sNonAvailableValue)
        nValue = objTotal.GetByType(Device.AdminInfo.Counter.CTotalCounterInfoList.ETotalCounterType2.Paper)
        item.SubItems.Add(nValue.ToString)

        ' 「     印字枚数合計」 追加
        item = lstCounter.Items.Add("")
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PrintPageTotal", "", ""))
        item.SubItems.Add(sNonAvailableValue)
        nValue = objTotal.GetByType(Device.AdminInfo.Counter.CTotalCounterInfoList.ETotalCounterType2.PrintPageTotal)
        item.SubItems.Add(nValue.ToString)

        ' Devices that are not A4-only list A3, A4 and B4 under the paper size caption. A4-only
        ' devices show a single A4 row, which then carries the paper size caption itself. In both
        ' cases the B5, statement, letter and legal rows follow, and the other-size row closes the
        ' group.
        If m_DeviceInfo.IsA4Device = False Then
            item = lstCounter.Items.Add("")
            item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperSize", "", ""))
            item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperSizeA3", "", ""))
            nValue = objTotal.GetByType(Device.AdminInfo.Counter.CTotalCounterInfoList.ETotalCounterType2.PaperSizeA3)
            item.SubItems.Add(nValue.ToString)

            item = lstCounter.Items.Add("")
            ' Continuation rows of the paper size sub group put a GetResource result with empty
            ' keys in the sub caption cell instead of repeating the paper size caption.
            item.SubItems.Add(CResource.GetResource("", "", ""))
            item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperSizeA4", "", ""))
            nValue = objTotal.GetByType(Device.AdminInfo.Counter.CTotalCounterInfoList.ETotalCounterType2.PaperSizeA4)
            item.SubItems.Add(nValue.ToString)

            item = lstCounter.Items.Add("")
            item.SubItems.Add(CResource.GetResource("", "", ""))
            item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperSizeB4", "", ""))
            nValue = objTotal.GetByType(Device.AdminInfo.Counter.CTotalCounterInfoList.ETotalCounterType2.PaperSizeB4)
            item.SubItems.Add(nValue.ToString)
        Else
            ' For A4-only devices this row opens the paper size sub group, so it carries the
            ' caption that A3 carries in the other branch.
            item = lstCounter.Items.Add("")
            item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperSize", "", ""))
            item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperSizeA4", "", ""))
            nValue = objTotal.GetByType(Device.AdminInfo.Counter.CTotalCounterInfoList.ETotalCounterType2.PaperSizeA4)
            item.SubItems.Add(nValue.ToString)
        End If

        ' B5 is listed for every device, after the size rows chosen above.
        item = lstCounter.Items.Add("")
        item.SubItems.Add(CResource.GetResource("", "", ""))
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperSizeB5", "", ""))
        nValue = objTotal.GetByType(Device.AdminInfo.Counter.CTotalCounterInfoList.ETotalCounterType2.PaperSizeB5)
        item.SubItems.Add(nValue.ToString)

        item = lstCounter.Items.Add("")
        item.SubItems.Add(CResource.GetResource("", "", ""))
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperSizeStatement", "", ""))
        nValue = objTotal.GetByType(Device.AdminInfo.Counter.CTotalCounterInfoList.ETotalCounterType2.PaperSizeStatement)
        item.SubItems.Add(nValue.ToString)

        item = lstCounter.Items.Add("")
        item.SubItems.Add(CResource.GetResource("", "", ""))
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperSizeLetter", "", ""))
        nValue = objTotal.GetByType(Device.AdminInfo.Counter.CTotalCounterInfoList.ETotalCounterType2.PaperSizeLetter)
        item.SubItems.Add(nValue.ToString)

        item = lstCounter.Items.Add("")
        item.SubItems.Add(CResource.GetResource("", "", ""))
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperSizeLegal", "", ""))
        nValue = objTotal.GetByType(Device.AdminInfo.Counter.CTotalCounterInfoList.ETotalCounterType2.PaperSizeLegal)
        item.SubItems.Add(nValue.ToString)
        ' Ledger and long sizes are listed only for devices that are not A4-only, between legal
        ' and other.
        If m_DeviceInfo.IsA4Device = False Then
            item = lstCounter.Items.Add("")
            item.SubItems.Add(CResource.GetResource("", "", ""))
            item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperSizeLedger", "", ""))
            nValue = objTotal.GetByType(Device.AdminInfo.Counter.CTotalCounterInfoList.ETotalCounterType2.PaperSizeLedger)
            item.SubItems.Add(nValue.ToString)

            item = lstCounter.Items.Add("")
            item.SubItems.Add(CResource.GetResource("", "", ""))
            item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperSizeLong", "", ""))
            nValue = objTotal.GetByType(Device.AdminInfo.Counter.CTotalCounterInfoList.ETotalCounterType2.PaperSizeLong)
            item.SubItems.Add(nValue.ToString)
        End If

        ' The other-size row is always the last row of the paper size sub group.
        item = lstCounter.Items.Add("")
        item.SubItems.Add(CResource.GetResource("", "", ""))
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperSizeOther", "", ""))
        nValue = objTotal.GetByType(Device.AdminInfo.Counter.CTotalCounterInfoList.ETotalCounterType2.PaperSizeOther)
        item.SubItems.Add(nValue.ToString)

        item = lstCounter.Items.Add("")
        ' The paper type sub group starts here. Normal, user and other are always listed;
        ' not-duplex is listed only when the device check below passes.
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperType", "", ""))
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperTypeNormal", "", ""))
        nValue = objTotal.GetByType(Device.AdminInfo.Counter.CTotalCounterInfoList.ETotalCounterType2.PaperTypeNormal)
        item.SubItems.Add(nValue.ToString)


        ' The not-duplex paper type row is left out for the Deneb and HeliosRENNEVO device families
        ' tested here. The other paper type rows are always shown.
        If m_DeviceInfo.IsDenebDevice() = False AndAlso m_DeviceInfo.IsHeliosRENNEVO_Device() = False AndAlso m_DeviceInfo.IsHeliosRENNEVO_Other_Device() = False AndAlso m_DeviceInfo.IsHeliosRENNEVO_Chinese_Device() = False Then
            item = lstCounter.Items.Add("")
            item.SubItems.Add(CResource.GetResource("", "", ""))
            item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperTypeNotDuplex", "", ""))

            nValue = objTotal.GetByType(Device.AdminInfo.Counter.CTotalCounterInfoList.ETotalCounterType2.PaperTypeNotDuplex)
            ' The value is added inside the same condition as its row, so the excluded families
            ' get neither the label nor a value.
            item.SubItems.Add(nValue.ToString)

        End If

        item = lstCounter.Items.Add("")
        item.SubItems.Add(CResource.GetResource("", "", ""))
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperTypeUser", "", ""))
        nValue = objTotal.GetByType(Device.AdminInfo.Counter.CTotalCounterInfoList.ETotalCounterType2.PaperTypeUser)
        item.SubItems.Add(nValue.ToString)

        item = lstCounter.Items.Add("")
        item.SubItems.Add(CResource.GetResource("", "", ""))
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperTypeOther", "", ""))
        nValue = objTotal.GetByType(Device.AdminInfo.Counter.CTotalCounterInfoList.ETotalCounterType2.PaperTypeOther)
        item.SubItems.Add(nValue.ToString)

        ' The N-in-1 sub group lists 2in1, 4in1 and other, each read from the totals list like the
        ' rows above.
        item = lstCounter.Items.Add("")
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.Nin1", "", ""))
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.Nin12in1", "", ""))
        nValue = objTotal.GetByType(Device.AdminInfo.Counter.CTotalCounterInfoList.ETotalCounterType2.Nin12in1)
        item.SubItems.Add(nValue.ToString)

        item = lstCounter.Items.Add("")
        item.SubItems.Add(CResource.GetResource("", "", ""))
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.Nin14in1", "", ""))
        nValue = objTotal.GetByType(Device.AdminInfo.Counter.CTotalCounterInfoList.ETotalCounterType2.Nin14in1)
        item.SubItems.Add(nValue.ToString)

        item = lstCounter.Items.Add("")
        item.SubItems.Add(CResource.GetResource("", "", ""))
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.Nin1Other", "", ""))
        nValue = objTotal.GetByType(Device.AdminInfo.Counter.CTotalCounterInfoList.ETotalCounterType2.Nin1Other)
        item.SubItems.Add(nValue.ToString)

        '------------------------------------------------------------------------------------------
        ' 「コピー機能積算枚数」 
        '------------------------------------------------------------------------------------------
        sFirstCaption = CResource.GetResource("Message_Counter_Function", "", "")
        ' The copy group walks every value of ETotalCopyCounterType in Enum.GetValues order. That
        ' order is sorted by the underlying values, not by declaration order, so it also sets the
        ' row order.
        sSecondCaption = CResource.GetResource("Message_Counter_Function.CopyCounter", "", "")
        For Each enType As Device.AdminInfo.Counter.CCopyCounterInfoList.ETotalCopyCounterType In [Enum].GetValues(GetType(Device.AdminInfo.Counter.CCopyCounterInfoList.ETotalCopyCounterType))
            nValue = objCopyInfo.GetByType(enType)
            ' A negative count adds no row. If every copy count is negative, the group adds
            ' nothing and sFirstCaption stays set for the print group.
            If nValue >= 0 Then
                item = lstCounter.Items.Add(sFirstCaption)
                item.SubItems.Add(sSecondCaption)
                ' Both captions are blanked after the first added row, so later copy rows show
                ' only the detail label and the value.
                sFirstCaption = ""
                sSecondCaption = ""
                If bMonoDevice = True Then
                    ' On mono devices, Total and Total_Large use the shared total labels. Every
                    ' other type, and every type on color devices, uses a key built from the enum
                    ' name. Example: Total on a color device looks up
                    ' "Message_Counter_CopyCounter.Total".
                    If enType = Device.AdminInfo.Counter.CCopyCounterInfoList.ETotalCopyCounterType.Total OrElse enType = Device.AdminInfo.Counter.CCopyCounterInfoList.ETotalCopyCounterType.Total_Large Then
                        If enType = Device.AdminInfo.Counter.CCopyCounterInfoList.ETotalCopyCounterType.Total Then
                            item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter_Total", "", ""))
                        Else
                            item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter_TotalLarge", "", ""))
                        End If
                    Else
                        item.SubItems.Add(CResource.GetResource("Message_Counter_CopyCounter." & enType.ToString, "", ""))
                    End If

                Else
                    item.SubItems.Add(CResource.GetResource("Message_Counter_CopyCounter." & enType.ToString, "", ""))
                End If

                ' The value cell is added after the label for both branches, keeping all four
                ' cells in column order.
                item.SubItems.Add(nValue.ToString)
            End If
        Next
        '------------------------------------------------------------------------------------------
        ' 「プリント機能積算枚数」
        '------------------------------------------------------------------------------------------
        sThirdCaption = CResource.GetResource("Message_Counter_Function.PrintCounter", "", "")
        ' Print counters come from one list through two enums. ETotalPrintCounterType with
        ' GetByType serves devices that are not A4-only, and ETotalPrintCounterTypeA4 with
        ' GetByTypeA4 serves A4-only devices. sThirdCaption holds the print sub caption and is
        ' blanked after the first print row.
        If m_DeviceInfo.IsA4Device = False Then
            For Each enType As Device.AdminInfo.Counter.CPrintCounterInfoList.ETotalPrintCounterType In [Enum].GetValues(GetType(Device.AdminInfo.Counter.CPrintCounterInfoList.ETotalPrintCounterType))
                nValue = objPrintInfo.GetByType(enType)
                If nValue >= 0 Then
                    item = lstCounter.Items.Add(sFirstCaption)
                    item.SubItems.Add(sThirdCaption)
                    sFirstCaption = ""
                    sThirdCaption = ""
                    If bMonoDevice = True Then
                        ' The same mono total label rule as in the copy group applies to the print
                        ' Total and Total_Large members.
                        If enType = Device.AdminInfo.Counter.CPrintCounterInfoList.ETotalPrintCounterType.Total OrElse enType = Device.AdminInfo.Counter.CPrintCounterInfoList.ETotalPrintCounterType.Total_Large Then
                            If enType = Device.AdminInfo.Counter.CPrintCounterInfoList.ETotalPrintCounterType.Total Then
                                item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter_Total", "", ""))
                            Else
                                item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter_TotalLarge", "", ""))
                            End If
                        Else
                            item.SubItems.Add(CResource.GetResource("Message_Counter_PrintCounter." & enType.ToString, "", ""))
                        End If
                    Else
                        item.SubItems.Add(CResource.GetResource("Message_Counter_PrintCounter." & enType.ToString, "", ""))
                    End If


                    ' Only rows with a non-negative count reach this point, so every added print
                    ' row has its value cell.
                    item.SubItems.Add(nValue.ToString)
                End If
            Next
        Else
            ' The A4 branch mirrors the loop above line for line, so any change to the row layout
            ' must be made in both branches.
            For Each enType As Device.AdminInfo.Counter.CPrintCounterInfoList.ETotalPrintCounterTypeA4 In [Enum].GetValues(GetType(Device.AdminInfo.Counter.CPrintCounterInfoList.ETotalPrintCounterTypeA4))
                nValue = objPrintInfo.GetByTypeA4(enType)
                If nValue >= 0 Then
                    item = lstCounter.Items.Add(sFirstCaption)
                    item.SubItems.Add(sThirdCaption)
                    sFirstCaption = ""
                    sThirdCaption = ""
                    If bMonoDevice = True Then
                        ' For A4-only mono devices, the A4 enum's Total and Total_Large members
                        ' get the shared total labels. All other members use their own names in
                        ' the key.
                        If enType = Device.AdminInfo.Counter.CPrintCounterInfoList.ETotalPrintCounterTypeA4.Total OrElse enType = Device.AdminInfo.Counter.CPrintCounterInfoList.ETotalPrintCounterTypeA4.Total_Large Then
                            If enType = Device.AdminInfo.Counter.CPrintCounterInfoList.ETotalPrintCounterTypeA4.Total Then
                                item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter_Total", "", ""))
                            Else
                                item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter_TotalLarge", "", ""))
                            End If
                        Else
                            item.SubItems.Add(CResource.GetResource("Message_Counter_PrintCounter." & enType.ToString, "", ""))
                        End If
                    Else
                        item.SubItems.Add(CResource.GetResource("Message_Counter_PrintCounter." & enType.ToString, "", ""))
                    End If


                    ' Each A4 print row ends with its value cell, matching the other branch.
                    item.SubItems.Add(nValue.ToString)
                End If
            Next
        End If

        '------------------------------------------------------------------------------------------
        ' 「スキャン・ファクス機能積算枚数」
        '------------------------------------------------------------------------------------------
        Dim sFourthCaption As String = CResource.GetResource("Message_Counter_Function.ScanFaxCounter", "", "")
        ' Scan/fax rows follow the copy and print pattern, except for the mono total labels. On
        ' mono devices those labels replace Total_Send and Total_Send_Large rather than members
        ' named Total.
        For Each enType As Device.AdminInfo.Counter.CScanFaxCounterInfoList.ETotalScanFaxCounterType In [Enum].GetValues(GetType(Device.AdminInfo.Counter.CScanFaxCounterInfoList.ETotalScanFaxCounterType))
            nValue = objScanFaxInfo.GetByType(enType)
            If nValue >= 0 Then
                item = lstCounter.Items.Add(sFirstCaption)
                item.SubItems.Add(sFourthCaption)
                sFirstCaption = ""
                sFourthCaption = ""
                If bMonoDevice = True Then
                    If enType = Device.AdminInfo.Counter.CScanFaxCounterInfoList.ETotalScanFaxCounterType.Total_Send OrElse enType = Device.AdminInfo.Counter.CScanFaxCounterInfoList.ETotalScanFaxCounterType.Total_Send_Large Then
                        If enType = Device.AdminInfo.Counter.CScanFaxCounterInfoList.ETotalScanFaxCounterType.Total_Send Then
                            item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter_Total", "", ""))
                        Else
                            item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter_TotalLarge", "", ""))
                        End If
                    Else
                        ' Scan/fax detail keys are built from the enum name under the
                        ' ScanFaxCounter prefix.
                        item.SubItems.Add(CResource.GetResource("Message_Counter_ScanFaxCounter." & enType.ToString, "", ""))
                    End If
                Else
                    item.SubItems.Add(CResource.GetResource("Message_Counter_ScanFaxCounter." & enType.ToString, "", ""))
                End If

                ' The value cell completes the scan/fax row. Negative counts were already filtered
                ' out above.
                item.SubItems.Add(nValue.ToString)
            End If
        Next
        '------------------------------------------------------------------------------------------
        ' 「用紙枚数カウンタ」 合計
        '------------------------------------------------------------------------------------------
        sSecondCaption = CResource.GetResource("Message_Counter_PaperSheetCounter", "", "")
        ' The caption variables are reused for the paper sheet totals. sThirdCaption,
        ' sFourthCaption and sFifthCaption now hold the black, full color and double color total
        ' labels.
        sThirdCaption = CResource.GetResource("Message_Counter_PaperSheetCounter.BlackColorCounterTotal", "", "")
        sFourthCaption = CResource.GetResource("Message_Counter_PaperSheetCounter.FullClolrCounterTotal", "", "")
        Dim sFifthCaption As String = CResource.GetResource("Message_Counter_PaperSheetCounter.DoubleColorCounterTotal", "", "")

        ' The paper sheet group caption goes in the first cell of the black total row. Like the
        ' overall totals, these total rows are added regardless of the value.
        item = lstCounter.Items.Add(sSecondCaption)
        item.SubItems.Add(sThirdCaption)
        item.SubItems.Add(sNonAvailableValue)
        nValue = objBlackInfo.GetByType(Device.AdminInfo.Counter.CPaperSheetInfoList.EPaperSheetType.Total)
        item.SubItems.Add(nValue.ToString)

        ' Color devices also get the full color and double color total rows; mono devices show
        ' only the black total.
        If bMonoDevice = False Then
            item = lstCounter.Items.Add("")
            item.SubItems.Add(sFourthCaption)
            item.SubItems.Add(sNonAvailableValue)
            nValue = objFullColorInfo.GetByType(Device.AdminInfo.Counter.CPaperSheetInfoList.EPaperSheetType.Total)
            item.SubItems.Add(nValue.ToString)

            item = lstCounter.Items.Add("")
            item.SubItems.Add(sFifthCaption)
            item.SubItems.Add(sNonAvailableValue)
            nValue = objDoubleColorInfo.GetByType(Device.AdminInfo.Counter.CPaperSheetInfoList.EPaperSheetType.Total)
            item.SubItems.Add(nValue.ToString)
        End If
        '------------------------------------------------------------------------------------------
        ' 「カラー枚数カウンタ」 ２層目、３層目
        '------------------------------------------------------------------------------------------
        Dim sColorCaption As String = CResource.GetResource("Message_Counter_PaperSheetCounter.BlackColorPaper", "", "")

        ' Each breakdown loop starts at index 1 of the Enum.GetValues array, so it leaves out the
        ' first member in that order. The total rows above read EPaperSheetType.Total separately.
        ' The color caption goes in the second cell of the first added row only and is blanked
        ' afterwards.
        If m_DeviceInfo.IsA4Device = False Then
            ' DirectCast succeeds because Enum.GetValues returns an array whose element type is
            ' the enum itself. That lets the loop index it by position.
            Dim arrBlackType As Device.AdminInfo.Counter.CPaperSheetInfoList.EPaperSheetType() = DirectCast([Enum].GetValues(GetType(Device.AdminInfo.Counter.CPaperSheetInfoList.EPaperSheetType)), Device.AdminInfo.Counter.CPaperSheetInfoList.EPaperSheetType())
            ' If the enum had a single member, the range 1 To 0 would run no iterations and the
            ' block would add no rows.
            For nTypeIdx As Integer = 1 To arrBlackType.Length - 1
                Dim enType As Device.AdminInfo.Counter.CPaperSheetInfoList.EPaperSheetType = arrBlackType(nTypeIdx)
                nValue = objBlackInfo.GetByType(enType)
                If nValue >= 0 Then
                    item = lstCounter.Items.Add("")
                    item.SubItems.Add(sColorCaption)
                    sColorCaption = ""
                    ' Detail keys use the BlackColorCounter prefix plus the enum member name.
                    item.SubItems.Add(CResource.GetResource("Message_Counter_BlackColorCounter." & enType.ToString, "", ""))
                    item.SubItems.Add(nValue.ToString)
                End If
            Next
        Else
            ' A4-only devices read the black breakdown through EPaperSheetTypeA4 and GetByTypeA4,
            ' so the resource keys use the A4 enum names.
            Dim arrBlackTypeA4 As Device.AdminInfo.Counter.CPaperSheetInfoList.EPaperSheetTypeA4() = DirectCast([Enum].GetValues(GetType(Device.AdminInfo.Counter.CPaperSheetInfoList.EPaperSheetTypeA4)), Device.AdminInfo.Counter.CPaperSheetInfoList.EPaperSheetTypeA4())
            For nTypeIdx As Integer = 1 To arrBlackTypeA4.Length - 1
                Dim enType As Device.AdminInfo.Counter.CPaperSheetInfoList.EPaperSheetTypeA4 = arrBlackTypeA4(nTypeIdx)
                nValue = objBlackInfo.GetByTypeA4(enType)
                If nValue >= 0 Then
                    item = lstCounter.Items.Add("")
                    item.SubItems.Add(sColorCaption)
                    sColorCaption = ""
                    item.SubItems.Add(CResource.GetResource("Message_Counter_BlackColorCounter." & enType.ToString, "", ""))
                    item.SubItems.Add(nValue.ToString)
                End If
            Next
        End If

        '------------------------------------------------------------------------------------------
        ' 「フルカラー枚数カウンタ」 ２層目、３層目
        '------------------------------------------------------------------------------------------
        If bMonoDevice = False Then
            ' sColorCaption is reloaded for each color block because the block before blanked it
            ' after its first row.
            sColorCaption = CResource.GetResource("Message_Counter_PaperSheetCounter.FullColorPaper", "", "")
            ' The same A4 split as the black block, reading objFullColorInfo and building keys
            ' under the FullColorCounter prefix.
            If m_DeviceInfo.IsA4Device = False Then
                Dim arrFullColorType As Device.AdminInfo.Counter.CPaperSheetInfoList.EPaperSheetType() = DirectCast([Enum].GetValues(GetType(Device.AdminInfo.Counter.CPaperSheetInfoList.EPaperSheetType)), Device.AdminInfo.Counter.CPaperSheetInfoList.EPaperSheetType())
                For nTypeIdx As Integer = 1 To arrFullColorType.Length - 1
                    Dim enType As Device.AdminInfo.Counter.CPaperSheetInfoList.EPaperSheetType = arrFullColorType(nTypeIdx)
                    nValue = objFullColorInfo.GetByType(enType)
                    If nValue >= 0 Then
                        item = lstCounter.Items.Add("")
                        item.SubItems.Add(sColorCaption)
                        sColorCaption = ""
                        item.SubItems.Add(CResource.GetResource("Message_Counter_FullColorCounter." & enType.ToString, "", ""))
                        item.SubItems.Add(nValue.ToString)
                    End If
                Next
            Else
                Dim arrFullColorTypeA4 As Device.AdminInfo.Counter.CPaperSheetInfoList.EPaperSheetTypeA4() = DirectCast([Enum].GetValues(GetType(Device.AdminInfo.Counter.CPaperSheetInfoList.EPaperSheetTypeA4)), Device.AdminInfo.Counter.CPaperSheetInfoList.EPaperSheetTypeA4())
                For nTypeIdx As Integer = 1 To arrFullColorTypeA4.Length - 1
                    Dim enType As Device.AdminInfo.Counter.CPaperSheetInfoList.EPaperSheetTypeA4 = arrFullColorTypeA4(nTypeIdx)
                    ' The A4 variant of the full color breakdown also starts at index 1 and skips
                    ' negative counts.
                    nValue = objFullColorInfo.GetByTypeA4(enType)
                    If nValue >= 0 Then
                        item = lstCounter.Items.Add("")
                        item.SubItems.Add(sColorCaption)
                        sColorCaption = ""
                        item.SubItems.Add(CResource.GetResource("Message_Counter_FullColorCounter." & enType.ToString, "", ""))
                        item.SubItems.Add(nValue.ToString)
                    End If
                Next
            End If
        End If
        '------------------------------------------------------------------------------------------
        ' 「単複色枚数カウンタ」 ２層目、３層目
        '------------------------------------------------------------------------------------------
        If bMonoDevice = False Then
            ' The double color block repeats the full color pattern with objDoubleColorInfo and
            ' the DoubleColorCounter keys. It is skipped entirely on mono devices.
            sColorCaption = CResource.GetResource("Message_Counter_PaperSheetCounter.DoubleColorPaper", "", "")
            If m_DeviceInfo.IsA4Device = False Then
                Dim arrDoubleColorType As Device.AdminInfo.Counter.CPaperSheetInfoList.EPaperSheetType() = DirectCast([Enum].GetValues(GetType(Device.AdminInfo.Counter.CPaperSheetInfoList.EPaperSheetType)), Device.AdminInfo.Counter.CPaperSheetInfoList.EPaperSheetType())
                For nTypeIdx As Integer = 1 To arrDoubleColorType.Length - 1
                    Dim enType As Device.AdminInfo.Counter.CPaperSheetInfoList.EPaperSheetType = arrDoubleColorType(nTypeIdx)
                    nValue = objDoubleColorInfo.GetByType(enType)
                    If nValue >= 0 Then
                        item = lstCounter.Items.Add("")
                        item.SubItems.Add(sColorCaption)
                        sColorCaption = ""
                        item.SubItems.Add(CResource.GetResource("Message_Counter_DoubleColorCounter." & enType.ToString, "", ""))
                        item.SubItems.Add(nValue.ToString)
                    End If
                Next
            Else
                Dim arrDoubleColorTypeA4 As Device.AdminInfo.Counter.CPaperSheetInfoList.EPaperSheetTypeA4() = DirectCast([Enum].GetValues(GetType(Device.AdminInfo.Counter.CPaperSheetInfoList.EPaperSheetTypeA4)), Device.AdminInfo.Counter.CPaperSheetInfoList.EPaperSheetTypeA4())
                For nTypeIdx As Integer = 1 To arrDoubleColorTypeA4.Length - 1
                    Dim enType As Device.AdminInfo.Counter.CPaperSheetInfoList.EPaperSheetTypeA4 = arrDoubleColorTypeA4(nTypeIdx)
                    ' For A4-only devices the double color counts are read through GetByTypeA4,
                    ' the same as the other two colors.
                    nValue = objDoubleColorInfo.GetByTypeA4(enType)
                    If nValue >= 0 Then
                        item = lstCounter.Items.Add("")
                        item.SubItems.Add(sColorCaption)
                        sColorCaption = ""
                        item.SubItems.Add(CResource.GetResource("Message_Counter_DoubleColorCounter." & enType.ToString, "", ""))
                        item.SubItems.Add(nValue.ToString)
                    End If
                Next
            End If
        End If

        '------------------------------------------------------------------------------------------
        ' 「サイズ別カウンタ」
        '------------------------------------------------------------------------------------------
        Dim sCaption As String = CResource.GetResource("Message_Counter_BySizeCounter", "", "")
        ' Walks the by-size entries by index. When Count is zero, no rows are added and the
        ' by-size caption never appears.
        For nIdx As Integer = 0 To objBySizeInfo.Count - 1
            Dim objByPaper As Device.AdminInfo.Counter.Parameter.CBySizeCounterInfo = objBySizeInfo(nIdx)
            ' The size label key is the SizeCode appended to a fixed prefix. The paper type label
            ' comes from SetPaperType, which may return a tray name instead of a resource text.
            Dim sSizeCode As String = CResource.GetResource("Message_Counter_BySize." & objByPaper.SizeCode, "", "")
            Dim sPaperType As String = SetPaperType(objByPaper.PaperType)

            ' An entry is shown only when both labels are not Nothing and neither contains the
            ' plugin namespace text. Entries that fail this test are skipped silently and do not
            ' consume the caption.
            If sSizeCode IsNot Nothing AndAlso sPaperType IsNot Nothing AndAlso sPaperType.IndexOf("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin") < 0 AndAlso sSizeCode.IndexOf("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin") < 0 Then
                item = lstCounter.Items.Add(sCaption)
                ' The caption is blanked only after a row is actually added, so it lands on the
                ' first entry that passes the test.
                sCaption = ""
                item.SubItems.Add(sSizeCode)
                item.SubItems.Add(sPaperType)
                ' No negative check is made here. Every entry that passes the label test is listed
                ' with its own Count.
                item.SubItems.Add(objByPaper.Count)
            End If
        Next

    End Sub

#End Region

#Region " 再読込処理 "

    ''' <summary>
    ''' 再読込処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Refrash()

        '----------------------------------------------------------------------
        ' カウンタ情報　表示領域クリア
        '----------------------------------------------------------------------
        lstCounter.Items.Clear()

        '----------------------------------------------------------------------
        ' カウンタ情報　表示
        '----------------------------------------------------------------------
        Call updateDisplay()

    End Sub

#End Region

#Region " ペーパータイプ変更 "

    ''' <summary>
    ''' Maps a by-size paper type code to display text. "CustomPaperN", for N from 1 to 20, returns
    ''' the Name of TrayList(N - 1); for example, "CustomPaper3" gives the name of TrayList(2), so
    ''' TrayList must hold at least N entries for that code. Any other code becomes a resource
    ''' lookup. Nothing also falls to Case Else, because VB string comparison treats it as empty.
    ''' </summary>
    Private Function SetPaperType(ByVal sPaperType As String) As String

        Select Case sPaperType
            Case "CustomPaper1"
                If sPaperType IsNot Nothing OrElse sPaperType.Length > 0 Then
                    ' Tray names are read from the input unit trays in the device's admin
                    ' settings, indexed from zero by the custom paper number minus one.
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(0).Name
                End If
                Return CResource.GetResource("Message_Counter_PaperType_CustomPaper1", "", "")
            Case "CustomPaper2"
                If sPaperType IsNot Nothing OrElse sPaperType.Length > 0 Then
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(1).Name
                End If
                Return CResource.GetResource("Message_Counter_PaperType_CustomPaper2", "", "")
            Case "CustomPaper3"
                If sPaperType IsNot Nothing OrElse sPaperType.Length > 0 Then
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(2).Name
                End If
                Return CResource.GetResource("Message_Counter_PaperType_CustomPaper3", "", "")
            Case "CustomPaper4"
                If sPaperType IsNot Nothing OrElse sPaperType.Length > 0 Then
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(3).Name
                End If
                Return CResource.GetResource("Message_Counter_PaperType_CustomPaper4", "", "")
            Case "CustomPaper5"
                If sPaperType IsNot Nothing OrElse sPaperType.Length > 0 Then
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(4).Name
                End If
                Return CResource.GetResource("Message_Counter_PaperType_CustomPaper5", "", "")
            Case "CustomPaper6"
                If sPaperType IsNot Nothing OrElse sPaperType.Length > 0 Then
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(5).Name
                End If
                Return CResource.GetResource("Message_Counter_PaperType_CustomPaper6", "", "")
            Case "CustomPaper7"
                If sPaperType IsNot Nothing OrElse sPaperType.Length > 0 Then
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(6).Name
                End If
                Return CResource.GetResource("Message_Counter_PaperType_CustomPaper7", "", "")
            Case "CustomPaper8"
                If sPaperType IsNot Nothing OrElse sPaperType.Length > 0 Then
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(7).Name
                End If
                Return CResource.GetResource("Message_Counter_PaperType_CustomPaper8", "", "")
            Case "CustomPaper9"
                If sPaperType IsNot Nothing OrElse sPaperType.Length > 0 Then
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(8).Name
                End If
                Return CResource.GetResource("Message_Counter_PaperType_CustomPaper9", "", "")
            Case "CustomPaper10"
                If sPaperType IsNot Nothing OrElse sPaperType.Length > 0 Then
                    ' CustomPaper10 and above follow the same rule; CustomPaper10 reads
                    ' TrayList(9).
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(9).Name
                End If
                Return CResource.GetResource("Message_Counter_PaperType_CustomPaper10", "", "")
            Case "CustomPaper11"
                If sPaperType IsNot Nothing OrElse sPaperType.Length > 0 Then
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(10).Name
                End If
                Return CResource.GetResource("Message_Counter_PaperType_CustomPaper11", "", "")
            Case "CustomPaper12"
                If sPaperType IsNot Nothing OrElse sPaperType.Length > 0 Then
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(11).Name
                End If
                Return CResource.GetResource("Message_Counter_PaperType_CustomPaper12", "", "")
            Case "CustomPaper13"
                If sPaperType IsNot Nothing OrElse sPaperType.Length > 0 Then
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(12).Name
                End If
                Return CResource.GetResource("Message_Counter_PaperType_CustomPaper13", "", "")
            Case "CustomPaper14"
                If sPaperType IsNot Nothing OrElse sPaperType.Length > 0 Then
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(13).Name
                End If
                Return CResource.GetResource("Message_Counter_PaperType_CustomPaper14", "", "")
            Case "CustomPaper15"
                If sPaperType IsNot Nothing OrElse sPaperType.Length > 0 Then
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(14).Name
                End If
                Return CResource.GetResource("Message_Counter_PaperType_CustomPaper15", "", "")
            Case "CustomPaper16"
                If sPaperType IsNot Nothing OrElse sPaperType.Length > 0 Then
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(15).Name
                End If
                Return CResource.GetResource("Message_Counter_PaperType_CustomPaper16", "", "")
            Case "CustomPaper17"
                If sPaperType IsNot Nothing OrElse sPaperType.Length > 0 Then
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(16).Name
                End If
                Return CResource.GetResource("Message_Counter_PaperType_CustomPaper17", "", "")
            Case "CustomPaper18"
                If sPaperType IsNot Nothing OrElse sPaperType.Length > 0 Then
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(17).Name
                End If
                Return CResource.GetResource("Message_Counter_PaperType_CustomPaper18", "", "")
            Case "CustomPaper19"
                If sPaperType IsNot Nothing OrElse sPaperType.Length > 0 Then
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(18).Name
                End If
                Return CResource.GetResource("Message_Counter_PaperType_CustomPaper19", "", "")
            Case "CustomPaper20"
                If sPaperType IsNot Nothing OrElse sPaperType.Length > 0 Then
                    ' CustomPaper20 reads TrayList(19), the highest index any case reads.
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(19).Name
                End If
                Return CResource.GetResource("Message_Counter_PaperType_CustomPaper20", "", "")
            Case Else

                ' The key is the fixed prefix plus the raw code, so a code X looks up
                ' "Message_Counter_PaperType.X". A Nothing code yields the prefix ending in the
                ' dot.
                Return CResource.GetResource("Message_Counter_PaperType." & sPaperType, "", "")
        End Select

    End Function

#End Region

End Class
End Namespace
