' Builds a read-only counter report for one multifunction device in a WinForms list view. The
' constructor passes the device objects to the base view, builds the controls and sizes the list
' columns. updateDisplay then reads every counter group from m_DeviceInfo: totals, copy, print,
' scan/fax, black and color sheets, and counts by size. It appends them as four-column rows of
' group heading, item, sub-item and value, and each heading text is printed only on the first row
' of its group. Two flags, A4 model and monochrome, decide which enums, lookups and rows appear;
' Refrash empties the list and rebuilds it the same way.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter
Imports DRADEVIO.bt.psa.v4.DataObjectV719

Namespace GUI.MdiChild.DeviceInfo
''' <summary>
''' A view with no fields of its own; every row is rebuilt from m_DeviceInfo and m_ParameterInfo
''' each time updateDisplay runs.
''' </summary>
Public Class MfpCounterInfo
    Inherits AbstractMfpView

#Region "#2  Windows Form Defined Code"

#Region "コンストラクタ"
    '''-----------------------------------------------------------------------------
    '''<summary>
    '''  コンストラクタ
    '''</summary>
    '''-----------------------------------------------------------------------------
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
        ' The base constructor receives all three objects first, so anything set up there is ready
        ' before this view builds its controls or reads column settings.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' Must run before myInit, because myInit styles lstCounter and resizes its columns, and
        ' those controls exist only after the designer code has created them.
        Me.InitializeComponent()

        ' Only styling and column layout happen here; no counter rows are added until the load
        ' handler or Refrash calls updateDisplay.
        Call myInit()
    End Sub
#End Region

#End Region

#Region "Eventハンドラ"

#Region "myInit"
    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   自クラスのコントロールの初期化処理
    ''' </summary>
    '''-----------------------------------------------------------------------------
    Private Sub myInit()
        ' Shared styling is applied to the whole form and its tooltip before the list gets its own
        ' list-view style and columns.
        Call CFormUtility.SetControlStyle(Me, Me.ToolTip1)
        Call CFormUtility.SetListViewStyle(Me.lstCounter, Nothing, Nothing, False)
        ' Rebuilds the list columns from the parameter settings. The width loop below depends on
        ' this, because it reads the column count and widths that this call leaves in place.
        Call CDeviceCounterInfo.ResetListColumns(m_ParameterInfo.DeviceCounterInfoColumn, Me.lstCounter)
        '--------------------------------------------------
        'リストビューの幅制御 2005.04.08
        '--------------------------------------------------
        '先頭の列を固定幅で使用している為、Gridレイアウトの様な使いっ
        '手となっている。（この時、１列目の幅が他のカラムに影響を与
        'る。そこで下記処理を施す事により対応。）
        '------------------------------------------------------------------
        'ビューカウント
        Dim iTotal As Integer = 0
        'ビューカウント
        For iNumber As Integer = 0 To Me.lstCounter.Columns.Count - 2
            ' Every column except the last adds its width plus 6 to the running total. Example:
            ' three leading columns of 100, 120 and 80 give 106 + 126 + 86 = 318, so a list 500
            ' wide leaves 182 for the last column. With a single column the loop does not run, and
            ' that column takes the whole list width.
            iTotal = iTotal + Me.lstCounter.Columns.Item(iNumber).Width + 6
        Next
        '最終ビューのサイズを更新
        Dim finalWidth As Integer = Me.lstCounter.Width - iTotal
        ' If the leading columns already fill the list, the remainder can be zero or negative. A
        ' 300-wide list with the total above gives -18, which is raised to 20 so the last column
        ' stays visible.
        If 20 > finalWidth Then
            finalWidth = 20
        End If
        ' Indexes the last column as Count - 1, so at least one column must exist after
        ' ResetListColumns. With no columns the index would be -1.
        Me.lstCounter.Columns.Item(Me.lstCounter.Columns.Count - 1).Width = finalWidth
    End Sub
#End Region


#Region "MfpCounterInfo_Load"
    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   フォームが読み込まれるときの処理
    ''' </summary>
    '''-----------------------------------------------------------------------------
    Private Sub MfpCounterInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Fills the list once when the form loads. Later refreshes go through Refrash, which
        ' clears the list first because updateDisplay only appends.
        Call updateDisplay()
    End Sub
#End Region

#End Region

#Region "Function"

#Region "画面表示更新処理"
    ''' <summary>
    ''' Appends every counter row to lstCounter and never clears it, so calling it twice without
    ''' Refrash shows each row twice. Row order follows the code order: totals, copy, print,
    ''' scan/fax, sheet summaries, black, full-color and double-color sheet details, then counts by
    ''' size.
    ''' </summary>
    Private Sub updateDisplay()
        Dim item As ListViewItem

        ' Every counter collection is fetched once up front. The variable named
        ' colorCounterInfoList holds the CCopyCounterInfoList that feeds the copy loop.
        Dim totalCounterInfoList As CTotalCounterInfoList = m_DeviceInfo.AdminDeviceInfo.CounterInfo.TotalCounterInfoList
        Dim blackCounterInfoList As CPaperSheetInfoList = m_DeviceInfo.AdminDeviceInfo.CounterInfo.PaperSheetInfo.BlackCounterInfoList
        Dim fullColorCounterInfoList As CPaperSheetInfoList = m_DeviceInfo.AdminDeviceInfo.CounterInfo.PaperSheetInfo.FullColorCounterInfoList
        Dim doubleColorCounterInfoList As CPaperSheetInfoList = m_DeviceInfo.AdminDeviceInfo.CounterInfo.PaperSheetInfo.DoubleColorCounterInfoList

        Dim colorCounterInfoList As CCopyCounterInfoList = m_DeviceInfo.AdminDeviceInfo.CounterInfo.CopyCounterInfoList
        Dim printCounterInfoList As CPrintCounterInfoList = m_DeviceInfo.AdminDeviceInfo.CounterInfo.PrintCounterInfoList
        Dim scanFaxCounterInfoList As CScanFaxCounterInfoList = m_DeviceInfo.AdminDeviceInfo.CounterInfo.ScanFaxCounterInfoList
        Dim modeCounterInfoList As CModeCounterInfoList = m_DeviceInfo.AdminDeviceInfo.CounterInfo.DetailCounterInfo.ModeCounterInfoList
        Dim bySizeCounterInfoList As CBySizeCounterInfoList = m_DeviceInfo.AdminDeviceInfo.CounterInfo.DetailCounterInfo.BySizeCounterInfoList

        ' The monochrome flag changes three things later: the labels for the Total and TotalLarge
        ' rows, whether the color sheet summary rows appear, and whether the full-color and
        ' double-color detail loops run.
        Dim isMono As Boolean = m_DeviceInfo.IsMonoMachine

        '合計カウンタ
        Dim resourceTotalCounter As String = CResource.GetResource("Message_Counter_TotalCounter", "", "")
        Dim resourcePrintTotalCounterOnly As String = CResource.GetResource("Message_Counter_TotalCounter.Total", "", "")
        ' The dash fills the sub-item column of rows that have an item label but no second-level
        ' label, so the value always lands in the fourth column.
        Dim temp_str As String = "-"

        ' Only this first total row carries the group heading; the later rows in the group pass an
        ' empty first column. Unlike the loops further down, the total rows show the value
        ' GetByType returns without checking for negatives.
        item = Me.lstCounter.Items.Add(resourceTotalCounter)
        item.SubItems.Add(resourcePrintTotalCounterOnly)
        item.SubItems.Add(temp_str)
        item.SubItems.Add(totalCounterInfoList.GetByType(CTotalCounterInfoList.ETotalCounterType2.Print).ToString)

        ' Each row is built the same way: Items.Add sets column one, then three SubItems.Add calls
        ' fill the item, sub-item and value columns in that order.
        item = Me.lstCounter.Items.Add("")
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.DuplexTotal", "", ""))
        item.SubItems.Add(temp_str)
        item.SubItems.Add(totalCounterInfoList.GetByType(CTotalCounterInfoList.ETotalCounterType2.DuplexCount).ToString)

        item = Me.lstCounter.Items.Add("")
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.Document", "", ""))
        item.SubItems.Add(temp_str)
        item.SubItems.Add(totalCounterInfoList.GetByType(CTotalCounterInfoList.ETotalCounterType2.OriginalCount).ToString)

        item = Me.lstCounter.Items.Add("")
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.Paper", "", ""))
        item.SubItems.Add(temp_str)
        item.SubItems.Add(totalCounterInfoList.GetByType(CTotalCounterInfoList.ETotalCounterType2.PaperCount).ToString)

        item = Me.lstCounter.Items.Add("")
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PrintPageTotal", "", ""))
        item.SubItems.Add(temp_str)
        item.SubItems.Add(totalCounterInfoList.GetByType(CTotalCounterInfoList.ETotalCounterType2.PrintPageTotal).ToString)

        ' On non-A4 models the paper-size heading goes on the A3 row, followed by A4 and B4 rows.
        ' On A4 models the heading moves to a single A4 row, and A3 and B4 are not shown at all.
        If m_DeviceInfo.IsA4Device = False Then
            'A3 機種の場合
            item = Me.lstCounter.Items.Add("")
            item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperSize", "", ""))
            item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperSizeA3", "", ""))
            item.SubItems.Add(totalCounterInfoList.GetByType(CTotalCounterInfoList.ETotalCounterType2.PaperSizeA3).ToString)

            item = Me.lstCounter.Items.Add("")
            item.SubItems.Add(CResource.GetResource("", "", ""))
            item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperSizeA4", "", ""))
            item.SubItems.Add(totalCounterInfoList.GetByType(CTotalCounterInfoList.ETotalCounterType2.PaperSizeA4).ToString)

            item = Me.lstCounter.Items.Add("")
            item.SubItems.Add(CResource.GetResource("", "", ""))
            item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperSizeB4", "", ""))
            item.SubItems.Add(totalCounterInfoList.GetByType(CTotalCounterInfoList.ETotalCounterType2.PaperSizeB4).ToString)
        Else
            'A4 機種の場合
            item = Me.lstCounter.Items.Add("")
            item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperSize", "", ""))
            item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperSizeA4", "", ""))
            item.SubItems.Add(totalCounterInfoList.GetByType(CTotalCounterInfoList.ETotalCounterType2.PaperSizeA4).ToString)
        End If

        ' The B5, Statement, Letter and Legal rows are added for both model kinds, as continuation
        ' rows under whichever paper-size row came first.
        item = Me.lstCounter.Items.Add("")
        item.SubItems.Add(CResource.GetResource("", "", ""))
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperSizeB5", "", ""))
        item.SubItems.Add(totalCounterInfoList.GetByType(CTotalCounterInfoList.ETotalCounterType2.PaperSizeB5).ToString)

        item = Me.lstCounter.Items.Add("")
        item.SubItems.Add(CResource.GetResource("", "", ""))
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperSizeStatement", "", ""))
        item.SubItems.Add(totalCounterInfoList.GetByType(CTotalCounterInfoList.ETotalCounterType2.PaperSizeStatement).ToString)

        item = Me.lstCounter.Items.Add("")
        item.SubItems.Add(CResource.GetResource("", "", ""))
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperSizeLetter", "", ""))
        item.SubItems.Add(totalCounterInfoList.GetByType(CTotalCounterInfoList.ETotalCounterType2.PaperSizeLetter).ToString)

        item = Me.lstCounter.Items.Add("")
        item.SubItems.Add(CResource.GetResource("", "", ""))
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperSizeLegal", "", ""))
        item.SubItems.Add(totalCounterInfoList.GetByType(CTotalCounterInfoList.ETotalCounterType2.PaperSizeLegal).ToString)

        ' Ledger and Long are shown only on non-A4 models; Other follows for both kinds, so the
        ' last row of the size group is the same either way.
        If m_DeviceInfo.IsA4Device = False Then
            'A3 機種の場合
            item = Me.lstCounter.Items.Add("")
            item.SubItems.Add(CResource.GetResource("", "", ""))
            item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperSizeLedger", "", ""))
            item.SubItems.Add(totalCounterInfoList.GetByType(CTotalCounterInfoList.ETotalCounterType2.PaperSizeLedger).ToString)

            item = Me.lstCounter.Items.Add("")
            item.SubItems.Add(CResource.GetResource("", "", ""))
            item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperSizeLong", "", ""))
            item.SubItems.Add(totalCounterInfoList.GetByType(CTotalCounterInfoList.ETotalCounterType2.PaperSizeLong).ToString)
        End If

        item = Me.lstCounter.Items.Add("")
        item.SubItems.Add(CResource.GetResource("", "", ""))
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperSizeOther", "", ""))
        item.SubItems.Add(totalCounterInfoList.GetByType(CTotalCounterInfoList.ETotalCounterType2.PaperSizeOther).ToString)

        item = Me.lstCounter.Items.Add("")
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperType", "", ""))
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperTypeNormal", "", ""))
        item.SubItems.Add(totalCounterInfoList.GetByType(CTotalCounterInfoList.ETotalCounterType2.PaperTypeNormal).ToString)

        item = Me.lstCounter.Items.Add("")
        item.SubItems.Add(CResource.GetResource("", "", ""))
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperTypeUser", "", ""))
        item.SubItems.Add(totalCounterInfoList.GetByType(CTotalCounterInfoList.ETotalCounterType2.PaperTypeUser).ToString)

        item = Me.lstCounter.Items.Add("")
        item.SubItems.Add(CResource.GetResource("", "", ""))
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.PaperTypeOther", "", ""))
        item.SubItems.Add(totalCounterInfoList.GetByType(CTotalCounterInfoList.ETotalCounterType2.PaperTypeOther).ToString)

        ' The N-in-1 group starts a new heading in the item column, with 2in1, 4in1 and Other rows
        ' beneath it.
        item = Me.lstCounter.Items.Add("")
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.Nin1", "", ""))
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.Nin12in1", "", ""))
        item.SubItems.Add(totalCounterInfoList.GetByType(CTotalCounterInfoList.ETotalCounterType2.Nin1_2In1).ToString)

        item = Me.lstCounter.Items.Add("")
        item.SubItems.Add(CResource.GetResource("", "", ""))
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.Nin14in1", "", ""))
        item.SubItems.Add(totalCounterInfoList.GetByType(CTotalCounterInfoList.ETotalCounterType2.Nin1_4In1).ToString)

        item = Me.lstCounter.Items.Add("")
        item.SubItems.Add(CResource.GetResource("", "", ""))
        item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter.Nin1Other", "", ""))
        item.SubItems.Add(totalCounterInfoList.GetByType(CTotalCounterInfoList.ETotalCounterType2.Nin1Other).ToString)

        ' 機能別カウンタ - コピー - ここから
        Dim resourceFunction As String = CResource.GetResource("Message_Counter_Function", "", "")
        ' resourceFunction is set to an empty string after the first row any of the copy, print or
        ' scan/fax loops writes. Example: if every copy counter is negative, the first print row
        ' with a value carries the function heading instead.
        Dim resourceCopyCounter As String = CResource.GetResource("Message_Counter_Function.CopyCounter", "", "")
        Dim tempCopyCount As Long
        ' Enum.GetValues gives every member of the copy counter enum, sorted by underlying value.
        ' Each member is looked up in turn, so adding a member adds a possible row without any
        ' other change.
        Dim copyCounterTypeArray As CCopyCounterInfoList.ETotalCopyCounterType() = DirectCast([Enum].GetValues(GetType(CCopyCounterInfoList.ETotalCopyCounterType)), CCopyCounterInfoList.ETotalCopyCounterType())

        For iCnt As Integer = 0 To copyCounterTypeArray.Length - 1
            Dim copyCounterType As CCopyCounterInfoList.ETotalCopyCounterType = copyCounterTypeArray(iCnt)
            tempCopyCount = colorCounterInfoList.GetByType(copyCounterType)

            ' A negative count means that counter gets no row at all. Zero still produces a row,
            ' so a counter that exists but has not counted anything shows 0.
            If tempCopyCount >= 0 Then
                ' The first column takes the current heading text, which is blank after the first
                ' row; the copy sub-heading is cleared the same way so it appears only once.
                item = Me.lstCounter.Items.Add(resourceFunction)
                item.SubItems.Add(resourceCopyCounter)
                resourceFunction = ""
                resourceCopyCounter = ""

                ' On monochrome devices, Total and TotalLarge use the shared total labels rather
                ' than the copy-specific ones. Every other member is labeled by appending its enum
                ' name to the copy resource prefix, so renaming an enum member also changes the
                ' resource key.
                If isMono Then
                    If copyCounterType = CCopyCounterInfoList.ETotalCopyCounterType.Total Or copyCounterType = CCopyCounterInfoList.ETotalCopyCounterType.TotalLarge Then
                        If copyCounterType = CCopyCounterInfoList.ETotalCopyCounterType.Total Then
                            item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter_Total", "", ""))
                        Else
                            item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter_TotalLarge", "", ""))
                        End If
                    Else
                        item.SubItems.Add(CResource.GetResource("Message_Counter_CopyCounter." & copyCounterType.ToString, "", ""))
                    End If
                Else
                    item.SubItems.Add(CResource.GetResource("Message_Counter_CopyCounter." & copyCounterType.ToString, "", ""))
                End If

                ' The count is written as its Long text, so large counters appear unformatted,
                ' with no digit grouping.
                item.SubItems.Add(tempCopyCount.ToString)
            End If
        Next
        ' 機能別カウンタ - コピー - ここまで

        ' 機能別カウンタ - プリント - ここから
        Dim resourcePrintCounter As String = CResource.GetResource("Message_Counter_Function.PrintCounter", "", "")

        ' Print counters come from two different enums and lookups by model. Non-A4 models use
        ' ETotalPrintCounterType with GetByType, and A4 models use ETotalPrintCounterTypeA4 with
        ' GetByTypeA4. Both branches filter and label rows exactly as the copy loop does.
        If m_DeviceInfo.IsA4Device = False Then
            'A3 機種の場合
            Dim tempPrintCount As Long
            Dim printCounterTypeArray As CPrintCounterInfoList.ETotalPrintCounterType() = DirectCast([Enum].GetValues(GetType(CPrintCounterInfoList.ETotalPrintCounterType)), CPrintCounterInfoList.ETotalPrintCounterType())

            For iCnt As Integer = 0 To printCounterTypeArray.Length - 1
                Dim printCounterType As CPrintCounterInfoList.ETotalPrintCounterType = printCounterTypeArray(iCnt)
                tempPrintCount = printCounterInfoList.GetByType(printCounterType)

                If tempPrintCount >= 0 Then
                    item = Me.lstCounter.Items.Add(resourceFunction)
                    item.SubItems.Add(resourcePrintCounter)
                    resourceFunction = ""
                    resourcePrintCounter = ""

                    If isMono Then
                        If printCounterType = CPrintCounterInfoList.ETotalPrintCounterType.Total Or printCounterType = CPrintCounterInfoList.ETotalPrintCounterType.TotalLarge Then
                            If printCounterType = CPrintCounterInfoList.ETotalPrintCounterType.Total Then
                                item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter_Total", "", ""))
                            Else
                                item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter_TotalLarge", "", ""))
                            End If
                        Else
                            item.SubItems.Add(CResource.GetResource("Message_Counter_PrintCounter." & printCounterType.ToString, "", ""))
                        End If
                    Else
                        item.SubItems.Add(CResource.GetResource("Message_Counter_PrintCounter." & printCounterType.ToString, "", ""))
                    End If

                    item.SubItems.Add(tempPrintCount.ToString)
                End If
            Next
        Else
            'A4 機種の場合
            Dim tempPrintCount As Long
            ' The A4 enum's member names become resource key suffixes, so A4 and non-A4 rows share
            ' a label wherever their member names match.
            Dim printCounterTypeArray As CPrintCounterInfoList.ETotalPrintCounterTypeA4() = DirectCast([Enum].GetValues(GetType(CPrintCounterInfoList.ETotalPrintCounterTypeA4)), CPrintCounterInfoList.ETotalPrintCounterTypeA4())

            For iCnt As Integer = 0 To printCounterTypeArray.Length - 1
                Dim printCounterType As CPrintCounterInfoList.ETotalPrintCounterTypeA4 = printCounterTypeArray(iCnt)
                tempPrintCount = printCounterInfoList.GetByTypeA4(printCounterType)

                If tempPrintCount >= 0 Then
                    item = Me.lstCounter.Items.Add(resourceFunction)
                    item.SubItems.Add(resourcePrintCounter)
                    resourceFunction = ""
                    resourcePrintCounter = ""

                    If isMono Then
                        If printCounterType = CPrintCounterInfoList.ETotalPrintCounterTypeA4.Total Or printCounterType = CPrintCounterInfoList.ETotalPrintCounterTypeA4.TotalLarge Then
                            If printCounterType = CPrintCounterInfoList.ETotalPrintCounterTypeA4.Total Then
                                item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter_Total", "", ""))
                            Else
                                item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter_TotalLarge", "", ""))
                            End If
                        Else
                            item.SubItems.Add(CResource.GetResource("Message_Counter_PrintCounter." & printCounterType.ToString, "", ""))
                        End If
                    Else
                        item.SubItems.Add(CResource.GetResource("Message_Counter_PrintCounter." & printCounterType.ToString, "", ""))
                    End If

                    item.SubItems.Add(tempPrintCount.ToString)
                End If
            Next
        End If
        ' 機能別カウンタ - プリント - ここまで

        ' 機能別カウンタ - SCAN・FAX - ここから
        Dim resourceScanFaxCounter As String = CResource.GetResource("Message_Counter_Function.ScanFaxCounter", "", "")
        ' Scan/fax counters use one enum for both model kinds. Rows follow the same rules as copy
        ' and print: skip negatives, print each heading once, and use special total labels on
        ' monochrome devices.
        Dim tempScanFaxCount As Long
        Dim scanFaxCounterTypeArray As CScanFaxCounterInfoList.ETotalScanFaxCounterType() = DirectCast(System.Enum.GetValues(GetType(CScanFaxCounterInfoList.ETotalScanFaxCounterType)), CScanFaxCounterInfoList.ETotalScanFaxCounterType())

        For iCnt As Integer = 0 To scanFaxCounterTypeArray.Length - 1
            Dim scanFaxCounterType As CScanFaxCounterInfoList.ETotalScanFaxCounterType = scanFaxCounterTypeArray(iCnt)
            tempScanFaxCount = scanFaxCounterInfoList.GetByType(scanFaxCounterType)

            ' If no earlier function row was written, this is where the function heading finally
            ' appears. If this loop also writes nothing, the heading never appears.
            If tempScanFaxCount >= 0 Then
                item = Me.lstCounter.Items.Add(resourceFunction)
                item.SubItems.Add(resourceScanFaxCounter)
                resourceFunction = ""
                resourceScanFaxCounter = ""

                If isMono Then
                    If scanFaxCounterType = CScanFaxCounterInfoList.ETotalScanFaxCounterType.Total Or scanFaxCounterType = CScanFaxCounterInfoList.ETotalScanFaxCounterType.TotalLarge Then
                        If scanFaxCounterType = CScanFaxCounterInfoList.ETotalScanFaxCounterType.Total Then
                            item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter_Total", "", ""))
                        Else
                            item.SubItems.Add(CResource.GetResource("Message_Counter_TotalCounter_TotalLarge", "", ""))
                        End If
                    Else
                        item.SubItems.Add(CResource.GetResource("Message_Counter_ScanFaxCounter." & scanFaxCounterType.ToString, "", ""))
                    End If
                Else
                    item.SubItems.Add(CResource.GetResource("Message_Counter_ScanFaxCounter." & scanFaxCounterType.ToString, "", ""))
                End If

                item.SubItems.Add(tempScanFaxCount.ToString)
            End If
        Next
        ' 機能別カウンタ - SCAN・FAX - ここまで

        Dim resourcePaperSheetCounter As String = CResource.GetResource("Message_Counter_PaperSheetCounter", "", "")
        Dim resourceBlackPaperSheetCounter As String = CResource.GetResource("Message_Counter_PaperSheetCounter.BlackColorCounterTotal", "", "")
        Dim resourceColorPaperSheetCounter As String = CResource.GetResource("Message_Counter_PaperSheetCounter.FullClolrCounterTotal", "", "")
        Dim resourcedoubleColorPaperSheetCounter As String = CResource.GetResource("Message_Counter_PaperSheetCounter.DoubleColorCounterTotal", "", "")

        ' The sheet-summary group always shows the black total. Its value comes from the Total
        ' member of the sheet enum, with the dash as sub-item.
        item = Me.lstCounter.Items.Add(resourcePaperSheetCounter)
        item.SubItems.Add(resourceBlackPaperSheetCounter)
        item.SubItems.Add(temp_str)
        item.SubItems.Add(blackCounterInfoList.GetByType(CPaperSheetInfoList.EPaperSheetType.Total).ToString)
        'モノクロ機の場合は、カラーシート数のカウントが存在しないため
        '表示を行わない。
        If isMono = False Then
            ' Full-color and double-color totals are added only on color devices, matching the
            ' isMono checks around the detail loops below.
            item = Me.lstCounter.Items.Add("")
            item.SubItems.Add(resourceColorPaperSheetCounter)
            item.SubItems.Add(temp_str)
            item.SubItems.Add(fullColorCounterInfoList.GetByType(CPaperSheetInfoList.EPaperSheetType.Total).ToString)

            item = Me.lstCounter.Items.Add("")
            item.SubItems.Add(resourcedoubleColorPaperSheetCounter)
            item.SubItems.Add(temp_str)
            item.SubItems.Add(doubleColorCounterInfoList.GetByType(CPaperSheetInfoList.EPaperSheetType.Total).ToString)
        End If

        'BlackPaperSheetInfoの展開
        Dim resourceBlackColorPaperSheetInfo As String = CResource.GetResource("Message_Counter_PaperSheetCounter.BlackColorPaper", "", "")

        ' Black sheet details pick their enum by model: EPaperSheetType with GetByType for non-A4,
        ' EPaperSheetTypeA4 with GetByTypeA4 for A4. The first column is blank because the sheet
        ' heading was already written on the summary row.
        If Not (m_DeviceInfo.IsA4Device) Then
            Dim tempBlackPaperSheetCount As Long
            Dim blackSheetCounterInfoTypeArray As CPaperSheetInfoList.EPaperSheetType() = DirectCast(System.Enum.GetValues(GetType(CPaperSheetInfoList.EPaperSheetType)), CPaperSheetInfoList.EPaperSheetType())

            ' The loop starts at 1, so it skips the member Enum.GetValues puts first, which is the
            ' one with the smallest underlying value. Any member added with a value below the
            ' current first would take that slot and be skipped.
            For iCnt As Integer = 1 To blackSheetCounterInfoTypeArray.Length - 1
                Dim blackSheetCounterInfoType As CPaperSheetInfoList.EPaperSheetType = blackSheetCounterInfoTypeArray(iCnt)
                tempBlackPaperSheetCount = blackCounterInfoList.GetByType(blackSheetCounterInfoType)

                If tempBlackPaperSheetCount >= 0 Then
                    item = Me.lstCounter.Items.Add("")
                    item.SubItems.Add(resourceBlackColorPaperSheetInfo)
                    ' The black-sheet sub-heading is blanked after its first row, so it labels
                    ' only the top row of the detail block.
                    resourceBlackColorPaperSheetInfo = ""
                    item.SubItems.Add(CResource.GetResource("Message_Counter_BlackColorCounter." & blackSheetCounterInfoType.ToString, "", ""))
                    item.SubItems.Add(tempBlackPaperSheetCount.ToString)
                End If
            Next
        Else
            Dim tempBlackPaperSheetCount As Long
            Dim blackSheetCounterInfoTypeArray As CPaperSheetInfoList.EPaperSheetTypeA4() = DirectCast(System.Enum.GetValues(GetType(CPaperSheetInfoList.EPaperSheetTypeA4)), CPaperSheetInfoList.EPaperSheetTypeA4())

            ' The A4 loop also starts at 1, skipping the lowest-valued member of EPaperSheetTypeA4
            ' in the same way.
            For iCnt As Integer = 1 To blackSheetCounterInfoTypeArray.Length - 1
                Dim blackSheetCounterInfoType As CPaperSheetInfoList.EPaperSheetTypeA4 = blackSheetCounterInfoTypeArray(iCnt)
                tempBlackPaperSheetCount = blackCounterInfoList.GetByTypeA4(blackSheetCounterInfoType)

                If tempBlackPaperSheetCount >= 0 Then
                    item = Me.lstCounter.Items.Add("")
                    item.SubItems.Add(resourceBlackColorPaperSheetInfo)
                    resourceBlackColorPaperSheetInfo = ""
                    item.SubItems.Add(CResource.GetResource("Message_Counter_BlackColorCounter." & blackSheetCounterInfoType.ToString, "", ""))
                    item.SubItems.Add(tempBlackPaperSheetCount.ToString)
                End If
            Next
        End If


        'フルカラーのシート用カウンター処理
        If isMono = False Then
            ' Full-color details run only on color devices and repeat the black-sheet pattern,
            ' with their own resource prefix and sub-heading.
            Dim resourceFullColorPaperSheetInfo As String = CResource.GetResource("Message_Counter_PaperSheetCounter.FullColorPaper", "", "")

            If Not (m_DeviceInfo.IsA4Device) Then
                Dim tempColorPaperSheetCount As Long
                Dim colorSheetCounterInfoTypeArray As CPaperSheetInfoList.EPaperSheetType() = DirectCast(System.Enum.GetValues(GetType(CPaperSheetInfoList.EPaperSheetType)), CPaperSheetInfoList.EPaperSheetType())

                ' Starts at index 1 like the black loop, so the same lowest-valued sheet member is
                ' left out of the full-color detail rows too.
                For iCnt As Integer = 1 To colorSheetCounterInfoTypeArray.Length - 1
                    Dim colorSheetCounterInfoType As CPaperSheetInfoList.EPaperSheetType = colorSheetCounterInfoTypeArray(iCnt)
                    tempColorPaperSheetCount = fullColorCounterInfoList.GetByType(colorSheetCounterInfoType)

                    If tempColorPaperSheetCount >= 0 Then
                        item = Me.lstCounter.Items.Add("")
                        item.SubItems.Add(resourceFullColorPaperSheetInfo)
                        resourceFullColorPaperSheetInfo = ""
                        item.SubItems.Add(CResource.GetResource("Message_Counter_FullColorCounter." & colorSheetCounterInfoType.ToString, "", ""))
                        item.SubItems.Add(tempColorPaperSheetCount.ToString)
                    End If
                Next
            Else
                Dim tempColorPaperSheetCount As Long
                Dim colorSheetCounterInfoTypeArray As CPaperSheetInfoList.EPaperSheetTypeA4() = DirectCast(System.Enum.GetValues(GetType(CPaperSheetInfoList.EPaperSheetTypeA4)), CPaperSheetInfoList.EPaperSheetTypeA4())

                For iCnt As Integer = 1 To colorSheetCounterInfoTypeArray.Length - 1
                    Dim colorSheetCounterInfoType As CPaperSheetInfoList.EPaperSheetTypeA4 = colorSheetCounterInfoTypeArray(iCnt)
                    tempColorPaperSheetCount = fullColorCounterInfoList.GetByTypeA4(colorSheetCounterInfoType)

                    If tempColorPaperSheetCount >= 0 Then
                        item = Me.lstCounter.Items.Add("")
                        item.SubItems.Add(resourceFullColorPaperSheetInfo)
                        resourceFullColorPaperSheetInfo = ""
                        item.SubItems.Add(CResource.GetResource("Message_Counter_FullColorCounter." & colorSheetCounterInfoType.ToString, "", ""))
                        item.SubItems.Add(tempColorPaperSheetCount.ToString)
                    End If
                Next
            End If
        End If

        ' Double-color details follow the full-color block exactly, reading
        ' doubleColorCounterInfoList and using the double-color resource prefix.
        If isMono = False Then
            Dim resourceDoubleColorPaperSheetInfo As String = CResource.GetResource("Message_Counter_PaperSheetCounter.DoubleColorPaper", "", "")

            If Not (m_DeviceInfo.IsA4Device) Then
                Dim tempDoubleColorPaperSheetCount As Long
                Dim doubleColorSheetCounterInfoTypeArray As CPaperSheetInfoList.EPaperSheetType() = DirectCast(System.Enum.GetValues(GetType(CPaperSheetInfoList.EPaperSheetType)), CPaperSheetInfoList.EPaperSheetType())

                For iCnt As Integer = 1 To doubleColorSheetCounterInfoTypeArray.Length - 1
                    Dim doubleColorSheetCounterInfoType As CPaperSheetInfoList.EPaperSheetType = doubleColorSheetCounterInfoTypeArray(iCnt)
                    tempDoubleColorPaperSheetCount = doubleColorCounterInfoList.GetByType(doubleColorSheetCounterInfoType)

                    If tempDoubleColorPaperSheetCount >= 0 Then
                        item = Me.lstCounter.Items.Add("")
                        item.SubItems.Add(resourceDoubleColorPaperSheetInfo)
                        resourceDoubleColorPaperSheetInfo = ""
                        item.SubItems.Add(CResource.GetResource("Message_Counter_DoubleColorCounter." & doubleColorSheetCounterInfoType.ToString, "", ""))
                        item.SubItems.Add(tempDoubleColorPaperSheetCount.ToString)
                    End If
                Next
            Else
                Dim tempDoubleColorPaperSheetCount As Long
                Dim doubleColorSheetCounterInfoTypeArray As CPaperSheetInfoList.EPaperSheetTypeA4() = DirectCast(System.Enum.GetValues(GetType(CPaperSheetInfoList.EPaperSheetTypeA4)), CPaperSheetInfoList.EPaperSheetTypeA4())

                For iCnt As Integer = 1 To doubleColorSheetCounterInfoTypeArray.Length - 1
                    Dim doubleColorSheetCounterInfoType As CPaperSheetInfoList.EPaperSheetTypeA4 = doubleColorSheetCounterInfoTypeArray(iCnt)
                    tempDoubleColorPaperSheetCount = doubleColorCounterInfoList.GetByTypeA4(doubleColorSheetCounterInfoType)

                    If tempDoubleColorPaperSheetCount >= 0 Then
                        item = Me.lstCounter.Items.Add("")
                        item.SubItems.Add(resourceDoubleColorPaperSheetInfo)
                        resourceDoubleColorPaperSheetInfo = ""
                        item.SubItems.Add(CResource.GetResource("Message_Counter_DoubleColorCounter." & doubleColorSheetCounterInfoType.ToString, "", ""))
                        item.SubItems.Add(tempDoubleColorPaperSheetCount.ToString)
                    End If
                Next
            End If
        End If

        ' The by-size heading is printed on the first row that passes the filter below, then
        ' blanked.
        Dim resourceBySizeCounter As String = CResource.GetResource("Message_Counter_BySizeCounter", "", "")

        Dim Size As String
        Dim PaperType As String

        For iCnt As Integer = 0 To bySizeCounterInfoList.Count - 1
            Dim bySizeCounterInfo As CBySizeCounterInfo = bySizeCounterInfoList.Item(iCnt)
            ' The size label is looked up by appending the entry's SizeCode to a fixed resource
            ' prefix, while the paper-type text goes through SetPaperType.
            Size = CResource.GetResource("Message_Counter_BySize." & bySizeCounterInfo.SizeCode, "", "")
            PaperType = SetPaperType(bySizeCounterInfo.PaperType)

            ' A row is added only when both texts exist and neither contains the plugin namespace
            ' string. Entries that fail the test are dropped silently, and the heading then moves
            ' to the next entry that passes.
            If Not Size Is Nothing AndAlso Not PaperType Is Nothing _
            AndAlso (PaperType.IndexOf("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin") < 0) _
            AndAlso (Size.IndexOf("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin") < 0) Then
                item = Me.lstCounter.Items.Add(resourceBySizeCounter)
                resourceBySizeCounter = ""
                item.SubItems.Add(Size)
                item.SubItems.Add(PaperType)
                ' Column order here is heading, size, paper type, count, unlike the other groups,
                ' which put the group label in the second column.
                item.SubItems.Add(bySizeCounterInfo.Count)
            End If

        Next

    End Sub
#End Region

#End Region

    ''' <summary>
    ''' Clears the list before rebuilding it. Without the clear, every refresh would append a second
    ''' full copy of all rows, because updateDisplay never removes any.
    ''' </summary>
    Public Sub Refrash()

        '更新前にクリア
        Me.lstCounter.Items.Clear()

        Call updateDisplay()

    End Sub

#Region "PaperType省略名から正しい名前に変更・PrivateSort"
    ''' <summary>
    ''' Turns a paper-type code into display text. The codes CustomPaper1 through CustomPaper20 map
    ''' to the name of tray N-1 in the device's input unit, and any other code maps to a resource
    ''' keyed on the code.
    ''' </summary>
    Private Function SetPaperType(ByVal sPaperType As String) As String
        Select Case sPaperType
            ' The case has already matched a non-empty literal, so the inner Nothing/empty test is
            ' false and the tray name is returned. Example: "CustomPaper3" returns
            ' TrayList(2).Name, so TrayList needs at least N entries for code CustomPaperN.
            Case "CustomPaper1"
                If sPaperType Is Nothing OrElse sPaperType.Length <= 0 Then
                    Return CResource.GetResource("Message_Counter_PaperType_CustomPaper1", "", "")
                Else
                    '●V3対応
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(0).Name    'V3
                End If
            Case "CustomPaper2"
                If sPaperType Is Nothing OrElse sPaperType.Length <= 0 Then
                    Return CResource.GetResource("Message_Counter_PaperType_CustomPaper2", "", "")
                Else
                    '●V3対応
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(1).Name    'V3
                End If
            Case "CustomPaper3"
                If sPaperType Is Nothing OrElse sPaperType.Length <= 0 Then
                    Return CResource.GetResource("Message_Counter_PaperType_CustomPaper3", "", "")
                Else
                    '●V3対応
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(2).Name    'V3
                End If
            Case "CustomPaper4"
                If sPaperType Is Nothing OrElse sPaperType.Length <= 0 Then
                    Return CResource.GetResource("Message_Counter_PaperType_CustomPaper4", "", "")
                Else
                    '●V3対応
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(3).Name    'V3
                End If
            Case "CustomPaper5"
                If sPaperType Is Nothing OrElse sPaperType.Length <= 0 Then
                    Return CResource.GetResource("Message_Counter_PaperType_CustomPaper5", "", "")
                Else
                    '●V3対応
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(4).Name    'V3
                End If
            Case "CustomPaper6"
                If sPaperType Is Nothing OrElse sPaperType.Length <= 0 Then
                    Return CResource.GetResource("Message_Counter_PaperType_CustomPaper6", "", "")
                Else
                    '●V3対応
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(5).Name    'V3
                End If
            Case "CustomPaper7"
                If sPaperType Is Nothing OrElse sPaperType.Length <= 0 Then
                    Return CResource.GetResource("Message_Counter_PaperType_CustomPaper7", "", "")
                Else
                    '●V3対応
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(6).Name    'V3
                End If
            Case "CustomPaper8"
                If sPaperType Is Nothing OrElse sPaperType.Length <= 0 Then
                    Return CResource.GetResource("Message_Counter_PaperType_CustomPaper8", "", "")
                Else
                    '●V3対応
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(7).Name    'V3
                End If
            Case "CustomPaper9"
                If sPaperType Is Nothing OrElse sPaperType.Length <= 0 Then
                    Return CResource.GetResource("Message_Counter_PaperType_CustomPaper9", "", "")
                Else
                    '●V3対応
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(8).Name    'V3
                End If
            Case "CustomPaper10"
                If sPaperType Is Nothing OrElse sPaperType.Length <= 0 Then
                    Return CResource.GetResource("Message_Counter_PaperType_CustomPaper10", "", "")
                Else
                    '●V3対応
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(9).Name    'V3
                End If
            Case "CustomPaper11"
                If sPaperType Is Nothing OrElse sPaperType.Length <= 0 Then
                    Return CResource.GetResource("Message_Counter_PaperType_CustomPaper11", "", "")
                Else
                    '●V3対応
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(10).Name   'V3
                End If
            Case "CustomPaper12"
                If sPaperType Is Nothing OrElse sPaperType.Length <= 0 Then
                    Return CResource.GetResource("Message_Counter_PaperType_CustomPaper12", "", "")
                Else
                    '●V3対応
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(11).Name   'V3
                End If
            Case "CustomPaper13"
                If sPaperType Is Nothing OrElse sPaperType.Length <= 0 Then
                    Return CResource.GetResource("Message_Counter_PaperType_CustomPaper13", "", "")
                Else
                    '●V3対応
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(12).Name   'V3
                End If
            Case "CustomPaper14"
                If sPaperType Is Nothing OrElse sPaperType.Length <= 0 Then
                    Return CResource.GetResource("Message_Counter_PaperType_CustomPaper14", "", "")
                Else
                    '●V3対応
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(13).Name   'V3
                End If
            Case "CustomPaper15"
                If sPaperType Is Nothing OrElse sPaperType.Length <= 0 Then
                    Return CResource.GetResource("Message_Counter_PaperType_CustomPaper15", "", "")
                Else
                    '●V3対応
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(14).Name   'V3
                End If
            Case "CustomPaper16"
                If sPaperType Is Nothing OrElse sPaperType.Length <= 0 Then
                    Return CResource.GetResource("Message_Counter_PaperType_CustomPaper16", "", "")
                Else
                    '●V3対応
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(15).Name    'V3
                End If
            Case "CustomPaper17"
                If sPaperType Is Nothing OrElse sPaperType.Length <= 0 Then
                    Return CResource.GetResource("Message_Counter_PaperType_CustomPaper17", "", "")
                Else
                    '●V3対応
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(16).Name    'V3
                End If
            Case "CustomPaper18"
                If sPaperType Is Nothing OrElse sPaperType.Length <= 0 Then
                    Return CResource.GetResource("Message_Counter_PaperType_CustomPaper18", "", "")
                Else
                    '●V3対応
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(17).Name    'V3
                End If
            Case "CustomPaper19"
                If sPaperType Is Nothing OrElse sPaperType.Length <= 0 Then
                    Return CResource.GetResource("Message_Counter_PaperType_CustomPaper19", "", "")
                Else
                    '●V3対応
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(18).Name    'V3
                End If
            Case "CustomPaper20"
                If sPaperType Is Nothing OrElse sPaperType.Length <= 0 Then
                    Return CResource.GetResource("Message_Counter_PaperType_CustomPaper20", "", "")
                Else
                    '●V3対応
                    Return m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.InputUnit.TrayList(19).Name    'V3
                End If
            Case Else
                ' Every other code is appended to the paper-type resource prefix. A Nothing code
                ' matches no literal case, lands here, and is concatenated as an empty string.
                Return CResource.GetResource("Message_Counter_PaperType." & sPaperType, "", "")
        End Select
    End Function
#End Region

End Class
End Namespace
