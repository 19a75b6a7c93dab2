' Keeps a CheckedListBox of send-mode filters in step with two hashtables keyed by send mode: one
' holds each item's display text, the other its checked state. The constructor stores the list
' box, and Initialize must run before the other methods, because SetFilterItem indexes into the
' array that Initialize saves. Initialize rebuilds everything with all items checked. The form's
' ItemCheck handler feeds SetFilterItem, and display code asks IsCheckSendMode whether rows of a
' given mode should be shown.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Main


Namespace GUI.Common
Public Class CFilter

    Private myParameterInfo As CParameterInfo
    Private myFilterList As CheckedListBox
    Private myComModeHash As System.Collections.Hashtable
    Private myFilterHash As System.Collections.Hashtable
    Private mySendModeList As String()

    Public Sub New(ByVal objFilterList As CheckedListBox, ByVal objParameterInfo As CParameterInfo)
        myParameterInfo = objParameterInfo
        myFilterList = objFilterList
        myComModeHash = New System.Collections.Hashtable
        myFilterHash = New System.Collections.Hashtable
    End Sub

    '項目を初期化する
    Public Sub Initialize(ByVal strSendModeList As String(), ByVal enmAbbrType As CParameterInfo.AbbrType)

        'フィルター一覧をクリア
        ClearItem()

        mySendModeList = strSendModeList

        'フィルタリストにテキストを追加
        For i As Integer = 0 To strSendModeList.GetUpperBound(0) - 1
            AddItem(strSendModeList(i), myParameterInfo.GetSendModeName(strSendModeList(i), enmAbbrType, True))
        Next
        '未登録モード対応
        AddItem(strSendModeList(strSendModeList.GetUpperBound(0)), CResource.GetResource("EditMode_Unregistered", "", ""))

    End Sub

    'フィルター一覧をクリアする
    Private Sub ClearItem()
        myFilterList.Items.Clear()
        myComModeHash = New System.Collections.Hashtable()
        myFilterHash = New System.Collections.Hashtable()
    End Sub

    'フィルター一覧に項目を追加する
    Private Sub AddItem(ByVal strKey As String, ByVal strData As String)

        myFilterList.Items.Add(strData, True)
        myComModeHash.Add(strKey, strData)
        myFilterHash.Add(strKey, True)

    End Sub

    '送信元の型がチェックされているか調べる
    Public Function IsCheckSendMode(ByVal strSendMode As String) As Boolean

        If myComModeHash.ContainsKey(strSendMode) = True AndAlso _
           System.Convert.ToBoolean(myFilterHash(strSendMode)) = True Then
            Return True
        End If

        Return False

    End Function

    'フィルター項目を設定する
    Public Sub SetFilterItem(ByVal objEventArgs As ItemCheckEventArgs)

        Dim intIndex As Integer = myFilterList.SelectedIndex
        Dim strKey As String = mySendModeList(intIndex)

        If objEventArgs.NewValue = CheckState.Checked Then
            myFilterHash(strKey) = True
        Else
            myFilterHash(strKey) = False
        End If

    End Sub

End Class
End Namespace
