' Shows a checked list of permission items, each keyed by a resource name and displayed with its
' localized text and a three-state check. Callers clear it with BeginUpdate, add rows with
' SetData, then call EndUpdate to start tracking user clicks. GetData reads a row's current state
' back into a CCheckBox and a Boolean. Two hashtables are shared: myItemIndex maps each row
' position to its key, and myItemState maps each key to its CheckState.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.Setting.Authentication.UserControl
Public Class UCtlCheckList
#Region "定数"
    ''' <summary>
    ''' Each constant is both the key passed to SetData and GetData and the resource name used for
    ''' the row text.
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
    Public Const ITEM_ScanAddressManualInput As String = "ListColumn_ScanAddressManualInput"
    Public Const ITEM_MobilePrint As String = "ListColumn_MobilePrint"
    Public Const ITEM_EnableWebBrowser As String = "ListColumn_EnableWebBrowser"
    Public Const ITEM_EnableAuthDevice As String = "ListColumn_EnableAuthDevice"
    Public Const ITEM_EnableUsbRead As String = "ListColumn_EnableUSBtoBox"
    Public Const ITEM_EnableFileUpload As String = "ListColumn_EnableFileUpload"
    Public Const ITEM_EnableFileDownload As String = "ListColumn_EnableFileDownload"
#End Region

    Private myItemIndex As New Hashtable()
    Private myItemState As New Hashtable()

    Public Sub New()

        MyBase.New()

        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The rows and the two tables are cleared here, so the same keys can be given to SetData again.
    ''' </summary>
    Public Sub BeginUpdate()
        clbList.BeginUpdate()
        clbList.Items.Clear()
        myItemIndex.Clear()
        myItemState.Clear()
        clbList.EndUpdate()
    End Sub

    ''' <summary>
    ''' ItemCheck changes are recorded into myItemState only after this handler is attached, so it
    ''' is called once the rows are in place.
    ''' </summary>
    Public Sub EndUpdate()
        AddHandler clbList.ItemCheck, New System.Windows.Forms.ItemCheckEventHandler(AddressOf Me.clbList_ItemCheck)
    End Sub

    Public Sub SetData(ByVal strItem As String, ByVal blnEnable As Boolean, ByVal objCheckBox As CCheckBox)
        ' The count before adding becomes this row's position, so keys map to 0, 1, 2 in call
        ' order, matching the row order in clbList. Giving the same key twice makes Hashtable.Add
        ' throw an ArgumentException.
        Dim intItemCount As Integer = myItemState.Count

        myItemIndex.Add(intItemCount, strItem)
        ' An indeterminate checkbox keeps its mixed state. Otherwise blnEnable alone decides
        ' between Checked and Unchecked.
        If objCheckBox.CheckState = CheckState.Indeterminate Then
            myItemState.Add(strItem, objCheckBox.CheckState)
        Else
            If blnEnable Then
                myItemState.Add(strItem, CheckState.Checked)
            Else
                myItemState.Add(strItem, CheckState.Unchecked)
            End If
        End If

        clbList.Items.Add(CResource.GetResource(strItem, "", ""), _
                          CType(myItemState(strItem), CheckState))
    End Sub

    Public Sub GetData(ByVal strItem As String, ByRef blnEnable As Boolean, ByRef objCheckBox As CCheckBox)
        ' Both Indeterminate and Unchecked give blnEnable False, and only the checkbox keeps the
        ' difference between them.
        objCheckBox.CheckState = CType(myItemState(strItem), CheckState)

        Select Case objCheckBox.CheckState
            Case CheckState.Checked
                blnEnable = True
            Case CheckState.Indeterminate
                blnEnable = False
            Case CheckState.Unchecked
                blnEnable = False
        End Select
    End Sub

    Private Sub clbList_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs)
        ' The selected position is turned into its key through myItemIndex, and the incoming new
        ' state is stored under that key.
        myItemState.Item(Convert.ToString(myItemIndex(clbList.SelectedIndex))) = e.NewValue
    End Sub
End Class
End Namespace
