Option Explicit On
Option Strict On

Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library

Namespace GUI.Common

    ''' <summary>
    ''' 送信モードフィルタクラス
    ''' </summary>
    ''' <remarks></remarks>
    ''' <History Date="2009/08/04">
    ''' 新規作成
    ''' </History>
    Public Class CFilter

        '#Region "プライベート変数定義"

        ''' <summary>
        ''' パラメータ関連情報
        ''' </summary>
        ''' <remarks></remarks>
        ''' <History Date="2010/10/26">
        ''' </History>
        Private myParameterInfo As CParameterInfo

        ''' <summary>
        ''' 送信モードフィルタ用チェックリストボックス
        ''' </summary>
        ''' <remarks></remarks>
        ''' <History Date="2009/08/04">
        ''' 新規作成
        ''' </History>
        Private myFilterList As CheckedListBox

        ''' <summary>
        ''' 送信モードフィルタハッシュテーブル
        ''' </summary>
        ''' <remarks></remarks>
        ''' <History Date="2009/08/04">
        ''' 新規作成
        ''' </History>
        Private myComModeHash As Hashtable

        ''' <summary>
        ''' チェックフィルタ用　ハッシュテーブル
        ''' </summary>
        ''' <remarks></remarks>
        ''' <History Date="2009/08/04">
        ''' 変数名を変更
        ''' </History>
        Private myFilterHash As Hashtable

        ''' <summary>
        ''' 送信モードリスト
        ''' </summary>
        ''' <remarks></remarks>
        ''' <History Date="2009/08/04">
        ''' </History>
        Private mySendModeList() As String                              '2009.08.04 追加

        '#End Region

        '#Region "コンストラクタ/デストラクタの定義"

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <param name="objFilterList">送信モードフィルタ用チェックリストボックス</param>
        ''' <param name="objParameterInfo">パラメータ関連情報</param>
        ''' <remarks></remarks>
        ''' <History Date="2009/08/04">
        ''' パラメータ関連情報を引数に追加
        ''' </History>
        Public Sub New(ByVal objFilterList As CheckedListBox, _
                       ByVal objParameterInfo As CParameterInfo)        '2009.08.04 変更

            ' Must be set before Initialize runs, because Initialize uses it to look up the
            ' display name for each send mode.
            myParameterInfo = objParameterInfo                          '2009.08.04 追加

            myFilterList = objFilterList
            myComModeHash = New Hashtable
            myFilterHash = New Hashtable                                '2009.08.04 追加
        End Sub

        '#End Region

        '#Region "パブリックメソッドの定義"

        ''' <summary>
        ''' フィルタの初期化処理
        ''' </summary>
        ''' <param name="strSendModeList">機能単位リスト</param>
        ''' <remarks></remarks>
        ''' <History Date="2009/08/04">
        ''' '登録外機能単位を表示(フェードアウト削除)
        ''' </History>
        Public Sub Initialize(ByVal strSendModeList() As String, _
                              ByVal enmAbbrType As CParameterInfo.AbbrType)

            ' Both tables are rebuilt before items are added. Hashtable.Add throws on a key that
            ' is already present, so a second Initialize without this step would fail.
            ClearItem()

            ' Kept so SetFilterItem can map a list position back to its send-mode key. This works
            ' only because items are added in array order.
            mySendModeList = strSendModeList                            '2009.08.04 追加

            ' Every entry except the last gets its name from GetSendModeName. The last entry is
            ' always shown as the unregistered text. With 4 entries, indexes 0 to 2 get mode names
            ' and index 3 gets "EditMode_Unregistered". The array must hold at least one entry. If
            ' it is empty, the line after the loop reads index -1 and throws.
            For intCnt As Integer = 0 To strSendModeList.GetUpperBound(0) - 1
                AddItem(strSendModeList(intCnt), _
                        myParameterInfo.GetSendModeName(strSendModeList(intCnt), _
                                                        enmAbbrType, True))
            Next

            '登録外機能単位を表示(フェードアウト削除)
            AddItem(strSendModeList(strSendModeList.GetUpperBound(0)), _
                    CResource.GetResource("EditMode_Unregistered"))

        End Sub

        '#End Region

        '#Region "プライベートメソッドの定義"

        ''' <summary>
        ''' 全項目削除処理
        ''' </summary>
        ''' <remarks></remarks>
        ''' <History Date="2009/08/04">
        ''' 新規作成
        ''' </History>
        Private Sub ClearItem()
            myFilterList.Items.Clear()
            myComModeHash = New Hashtable
            myFilterHash = New Hashtable
        End Sub

        ''' <summary>
        ''' 項目追加処理
        ''' </summary>
        ''' <param name="strKey">SendModeのデータ</param>
        ''' <param name="strData">SendModeの表示名</param>
        ''' <remarks></remarks>
        ''' <History Date="2009/08/04">
        ''' 変数名を変更
        ''' </History>
        Private Sub AddItem(ByVal strKey As String, _
                            ByVal strData As String)

            ' Each item starts ticked, matching the True stored in myFilterHash, so the list and
            ' the table agree from the start. Keys must be unique; a repeated key makes Add throw.
            myFilterList.Items.Add(strData, True)
            myComModeHash.Add(strKey, strData)
            myFilterHash.Add(strKey, True)                              'フィルタのチェック状態を格納

        End Sub

        '#End Region


        '#Region "プロパティの定義"


        ''' <summary>
        ''' チェックフィルタ用
        ''' </summary>
        ''' <param name="strSendMode">送信機能</param>
        ''' <value>送信機能</value>
        ''' <remarks></remarks>
        ''' <History Date="2009/08/04">
        ''' 変数名を変更
        ''' </History>
        Public Function IsCheckSendMode(ByVal strSendMode As String) As Boolean
            ' A send mode that was never added returns False. Both tables are filled together in
            ' AddItem, so checking one key and reading the other stays consistent.
            Return ((myComModeHash.ContainsKey(strSendMode) AndAlso _
                   System.Convert.ToBoolean(myFilterHash.Item(strSendMode))))
        End Function


        '#End Region

        '#Region "パブリックメソッドの定義"

        ''' <summary>
        ''' フィルタリングリストチェック時の処理
        ''' </summary>
        ''' <param name="objEventArgs">ItemCheckEventArgsオブジェクト</param>
        ''' <remarks></remarks>
        ''' <History Date="2009/08/04">
        ''' 変数名を変更
        ''' </History>
        Public Sub SetFilterItem(ByVal objEventArgs As System.Windows.Forms.ItemCheckEventArgs)
            ' The index comes from the event, so it is the row being ticked. This assumes row
            ' positions match mySendModeList.
            Dim index As Integer = objEventArgs.Index                   'クリックされたフィルタ項目のインデックス
            Dim strSendMode As String                                   'クリックされたフィルタ項目の書誌単位
            Dim blnCheckOnOff As Boolean                                'クリックしたフィルタのチェック状態

            strSendMode = mySendModeList(index)                         '2009.08.04 追加

            ' ItemCheck is raised before the list changes its own state, so NewValue is the state
            ' to store. Indeterminate counts as unticked.
            If objEventArgs.NewValue = CheckState.Checked Then
                blnCheckOnOff = True
            Else
                blnCheckOnOff = False
            End If

            ' The key always comes from the list, so this overwrites an existing entry and does
            ' not add a new one.
            myFilterHash.Item(strSendMode) = blnCheckOnOff              '2009.08.04 変更

        End Sub


        '#End Region

    End Class

End Namespace
