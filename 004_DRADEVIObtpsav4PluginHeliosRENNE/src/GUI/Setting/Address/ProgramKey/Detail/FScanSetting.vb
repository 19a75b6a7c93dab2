' A Windows Forms dialog for scan settings, declared in two partial blocks of FScanSetting. The
' first block declares the controls: a ListView, one detail user control per setting, a TextBox
' for combination errors with a splitter, and OK, Cancel and help controls. The second block holds
' zero-based column positions, references to program key, parameter and device objects, a list
' index and two change flags. The constructor builds the controls first and then hands the parent
' form, parameter info and device info to myInit, and Dispose releases the designer container
' before the base form.
Imports System.ComponentModel
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.Setting.Address.ProgramKey.Detail
	Partial Public Class FScanSetting
		Inherits Form
        ''' <summary>
        ''' Designer container freed in Dispose together with the components it holds.
        ''' </summary>
        Private components As IContainer
        ''' <summary>
        ''' Because these fields are declared WithEvents, any handler with a Handles clause on a
        ''' field attaches when the field is assigned and detaches when it is reassigned. Replacing
        ''' a control at run time by assigning a new instance therefore moves its handlers to the
        ''' new instance.
        ''' </summary>
        Friend WithEvents hlpComSetting As HelpProvider
        Friend WithEvents ttpComSetting As ToolTip
        ''' <summary>
        ''' Each panel here has its own field, so resizing or docking one panel in code does not
        ''' affect the others unless they are nested in the designer.
        ''' </summary>
        Friend WithEvents pnlBottom_No As Panel
        Friend WithEvents lnkHelp As LinkLabel
        Friend WithEvents btnCancel As Button
        Friend WithEvents btnOK As Button
        Friend WithEvents pnlHeader As Panel
        Friend WithEvents lblComSetting As Label
        Friend WithEvents rdoEntryFalse_Acs As RadioButton
        Friend WithEvents rdoEntryOn_Acs As RadioButton
        Friend WithEvents pnlLeft As Panel
        Friend WithEvents pnlRight As Panel
        Friend WithEvents pnlMain As Panel
        Friend WithEvents lblTitle As Label
        Friend WithEvents Splitter1 As Splitter
        Friend WithEvents pnlSetting As Panel
        Friend WithEvents lstSetting As ListView
        ''' <summary>
        ''' Many fields share the UCtlDetailCombo type, so a single handler may list several of them
        ''' in its Handles clause. Changing one field's type breaks any handler signature that
        ''' expects the shared type.
        ''' </summary>
        Friend WithEvents ctlOriginalImage As UCtlDetailCombo
        Friend WithEvents ctlBrightness As UCtlDetailCombo
        Friend WithEvents ctlZoom As UCtlDetailZoom
        Friend WithEvents ctlSize As UCtlDetailSize
        Friend WithEvents ctlErase As UCtlDetailErase
        Friend WithEvents ctlBookCopy As UCtlDetailBookCopy
        ''' <summary>
        ''' The UCtlDetailCheck fields are separate instances of one type, so a change to that
        ''' control's behaviour reaches all of them at once.
        ''' </summary>
        Friend WithEvents ctlFillImage As UCtlDetailCheck
        Friend WithEvents ctlThick As UCtlDetailCheck
        Friend WithEvents ctlDividedReading As UCtlDetailCheck
        Friend WithEvents ctlNegPosReverse As UCtlDetailCheck
        Friend WithEvents ctlNoImageAreaErase As UCtlDetailCheck
        Friend WithEvents ctlStamp As UCtlDetailCheck
        Friend WithEvents ctlAutoColor As UCtlDetailCheckCombo
        Friend WithEvents ctlPageCopy As UCtlDetailPageCopy
        Friend WithEvents ctlOrientation As UCtlDetailOrientation
        Friend WithEvents ctlBindDirection As UCtlDetailBindDirection
        Friend WithEvents ctlDensity As UCtlDetailCombo
        Friend WithEvents ctlResolution As UCtlDetailCombo
        Friend WithEvents ctlFileFormat As UCtlDetailFileFormat
        Friend WithEvents ctlBackDensity As UCtlDetailRadioCheck
        Friend WithEvents ctlDuplexMode As UCtlDetailDuplex
        Friend WithEvents txtCombiErrorList As TextBox
        Friend WithEvents Splitter2 As Splitter
        ''' <summary>
        ''' The overlay fields form three parallel groups, _D, _P and _S. Each group has a
        ''' UCtlDetailCheck field, a set of UCtlDetailCombo fields, and a pair of UCtlDetailRange
        ''' fields for LR and TB. A field added to one group is not mirrored in the others
        ''' automatically.
        ''' </summary>
        Friend WithEvents ctlOverLay_D As UCtlDetailCheck
        Friend WithEvents ctlOverLay_D_DateFormat As UCtlDetailCombo
        Friend WithEvents ctlOverLay_D_TimeFormat As UCtlDetailCombo
        Friend WithEvents ctlOverLay_D_PrintPage As UCtlDetailCombo
        Friend WithEvents ctlOverLay_D_Color As UCtlDetailCombo
        Friend WithEvents ctlOverLay_D_FontSize As UCtlDetailCombo
        Friend WithEvents ctlOverLay_D_PrintPos As UCtlDetailCombo
        Friend WithEvents ctlOverLay_D_SetAdjustLR As UCtlDetailCombo
        Friend WithEvents ctlOverLay_D_SetAdjustTB As UCtlDetailCombo
        Friend WithEvents ctlOverLay_P As UCtlDetailCheck
        Friend WithEvents ctlOverLay_P_PageKind As UCtlDetailCombo
        Friend WithEvents ctlOverLay_P_CoverPos As UCtlDetailCombo
        Friend WithEvents ctlOverLay_P_CopyIntrpt As UCtlDetailCombo
        Friend WithEvents ctlOverLay_P_Color As UCtlDetailCombo
        Friend WithEvents ctlOverLay_P_FontSize As UCtlDetailCombo
        Friend WithEvents ctlOverLay_P_PrintPos As UCtlDetailCombo
        Friend WithEvents ctlOverLay_P_SetAdjustLR As UCtlDetailCombo
        Friend WithEvents ctlOverLay_P_SetAdjustTB As UCtlDetailCombo
        Friend WithEvents ctlOverLay_S As UCtlDetailCheck
        Friend WithEvents ctlOverLay_S_Color As UCtlDetailCombo
        Friend WithEvents ctlOverLay_S_StampType As UCtlDetailCombo
        Friend WithEvents ctlOverLay_S_PrintPage As UCtlDetailCombo
        Friend WithEvents ctlOverLay_S_FontSize As UCtlDetailCombo
        Friend WithEvents ctlOverLay_S_PrintPos As UCtlDetailCombo
        Friend WithEvents ctlOverLay_S_SetAdjustLR As UCtlDetailCombo
        Friend WithEvents ctlOverLay_S_SetAdjustTB As UCtlDetailCombo
        ''' <summary>
        ''' These six range fields pair up by group, with an LR field and a TB field each for _D, _P
        ''' and _S. Code that walks the groups must keep the pairs together.
        ''' </summary>
        Friend WithEvents ctlOverLay_D_AmountAdjustLR As UCtlDetailRange
        Friend WithEvents ctlOverLay_D_AmountAdjustTB As UCtlDetailRange
        Friend WithEvents ctlOverLay_P_AmountAdjustLR As UCtlDetailRange
        Friend WithEvents ctlOverLay_P_AmountAdjustTB As UCtlDetailRange
        Friend WithEvents ctlOverLay_S_AmountAdjustLR As UCtlDetailRange
        Friend WithEvents ctlOverLay_S_AmountAdjustTB As UCtlDetailRange
        ''' <summary>
        ''' Only the _P group declares UCtlDetailText fields, so any loop over the three groups
        ''' cannot treat them uniformly here.
        ''' </summary>
        Friend WithEvents ctlOverLay_P_StartPage As UCtlDetailText
        Friend WithEvents ctlOverLay_P_StartChapter As UCtlDetailText
        Friend WithEvents ctlSpecial_R1 As UCtlDetailRdoSelect_2item
        Friend WithEvents ctlSpecial As UCtlDetailSpecial
        Friend WithEvents ctlStampComposit As UCtlDetailCombo
        Friend WithEvents ctlOverLay_S_TypeSelect As UCtlDetailCombo
        Friend WithEvents ctlOverLay_S_StampTypeUser As UCtlDetailCombo
        Friend WithEvents ctlHeaderFooter As UCtlDetailHeaderFooter
        Friend WithEvents ctlOverLay_D_FontType As UCtlDetailCombo
        Friend WithEvents ctlOverLay_P_FontType As UCtlDetailCombo
        Friend WithEvents ctlSearchablepdf As UCtlDetailSearchablepdf
        Friend WithEvents ctlLinearizedPdf As UCtlDetailCheck
        Friend WithEvents ctlPdf_A As UCtlDetailCombo
        Friend WithEvents ctlWhitePaperRemoval As UCtlDetailCheck
        Friend WithEvents ctlFaxResolution As UCtlDetailCombo
        Friend WithEvents ctlDespeckleOriginMode As UCtlDetailCheck
        Friend WithEvents ctlThinPaperOriginMode As UCtlDetailCheck
        Friend WithEvents ctlOfficeOpenXml As UCtlOfficeOpenXml
        Friend WithEvents ctlSignatureSetting As UCtlDetailCombo
        Friend WithEvents lblNecessary As Label
    End Class
End Namespace


Namespace GUI.Setting.Address.ProgramKey.Detail
	Partial Public Class FScanSetting

		'2013/09/12 遠隔対応 ここから
		Private Const SCROLLBAR_WIDTH As Integer = 22	'スクロールバー幅
		'2013/09/12 遠隔対応 ここまで
		Private Const COLUMN_STATUS As Integer = 0
		''' <summary>
		''' Zero-based column positions, 0 to 4 with no gaps. Each value must stay in step with the
		''' real column order, or text is written into the wrong column.
		''' </summary>
		Private Const COLUMN_SUBJECT As Integer = 1
		''' <summary>
		''' With COLUMN_RESULT at 4, any row addressed by these positions needs five entries,
		''' indices 0 to 4. Reading index 4 from a shorter row fails.
		''' </summary>
		Private Const COLUMN_ITEM As Integer = 2
		Private Const COLUMN_VALUE As Integer = 3
		Private Const COLUMN_RESULT As Integer = 4

		''' <summary>
		''' Both CProgramKey fields start as Nothing, as reference fields do in VB. Any code that
		''' reads them before they are assigned must allow for that.
		''' </summary>
		Private myEditProgramKey As CProgramKey
		Private myOriginalProgramKey As CProgramKey
		''' <summary>
		''' The parameter info and device info references are declared here and start as Nothing.
		''' The constructor receives matching arguments and passes them on to myInit.
		''' </summary>
		Private myParameterInfo As CParameterInfo
		Private myDeviceInfo As CDevice
		''' <summary>
		''' An Integer field starts at 0, which is also a valid list position. A value of 0 alone
		''' therefore does not show that no entry has been chosen.
		''' </summary>
		Private myListIndex As Integer

		''' <summary>
		''' This field holds a single CMessageBox reference and is Nothing until assigned.
		''' </summary>
		Private myMessageBox As CMessageBox

		'Resolution が変わった場合のフラグ
		Private myFlagResoulution As Integer
		'File Format が変わった場合のフラグ
		Private myFlagFileFormat As Integer

        ''' <summary>
        ''' InitializeComponent must run first: it assigns the WithEvents control fields, so myInit
        ''' would see them as Nothing if the order were swapped.
        ''' </summary>
        Public Sub New(_Parent As Form, _ParameterInfo As CParameterInfo, _DeviceInfo As CDevice)
            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            ' InitializeComponent() 呼び出しの後で初期化を追加します。
            myInit(_Parent, _ParameterInfo, _DeviceInfo)
        End Sub

        ''' <summary>
        ''' When _Disposing is False the call comes from the finalizer, so managed objects such as
        ''' components must not be touched then; only the base class is released.
        ''' </summary>
        Protected Overrides Sub Dispose(_Disposing As Boolean)
            ' components can be Nothing if the designer added no component that needs a container,
            ' so it is checked before Dispose.
            If _Disposing AndAlso components IsNot Nothing Then
                ' Disposing the container disposes each component that was added to it. Components
                ' not added to it must be freed separately.
                components.Dispose()
            End If
            ' Always runs, even when components is Nothing, so the form's window handle and child
            ' controls are still released.
            MyBase.Dispose(_Disposing)
        End Sub

    End Class
End Namespace
