' Holds the settings and shared state of CParameterInfo behind properties. Callers may only read
' the folder paths and the message box title, and may only write the selected function tree node
' and the MFP views. The admin error list and one column-definition collection per list view can
' be both read and written. Apart from the FDeviceView setter, each accessor reads or writes a
' single backing field with no validation, so the last assignment wins. The FDeviceView setter
' also takes the Load and Write buttons from the new view and then calls
' SetEnabledWriteButton(False). The admin error and edited flags are read-only here, so only code
' inside the class can change them.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Main
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common

Namespace GUI
    Partial Public Class CParameterInfo
        ' メッセージボックスタイトル
        ' データフォルダパス
        ' ヘルプフォルダパス
        ' 機能ツリーで選択された機能
        ' 各機能で表示するビュー
        ' MFPデバイスビュー
        ' Loadボタン
        ' Writeボタン
        ' 連携ユーザー一覧のカラム定義

        ' サーバーグループ情報一覧のカラム定義

        ' ユーザー一覧のカラム定義

        ' 短縮番号一覧のカラム定義

        ' グループ短縮番号一覧のカラム定義

        ' プログラムキー一覧のカラム定義

        ' ユーザーVLAN設定のカラム定義

        ' 接頭語・接尾語一覧のカラム定義

        ' 件名一覧のカラム定義

        ' コンテンツ情報一覧のカラム定義

        ' BOX情報一覧のカラム定義

        ' デバイス基本情報一覧のカラム定義

        ' デバイス最終アクセス情報一覧のカラム定義

        ' デバイスステータス情報一覧のカラム定義

        ' デバイストオプション情報一覧のカラム定義

        ' デバイスFWバージョン情報一覧のカラム定義

        ' デバイストカウンター情報一覧のカラム定義
        ' 指静脈認証複数対応一覧のカラム定義

        ' ドメイン名一覧のカラム定義

        ' ICCサーバーグループ情報一覧のカラム定義

        ' ICCサーバーグループサーバー情報一覧のカラム定義

        ' 簡易サーバーグループ情報一覧のカラム定義

        ' 簡易サーバーグループサーバー情報一覧のカラム定義

        ' サーバーグループ情報一覧のカラム定義

        ' ページ一覧のカラム定義
        ' 禁止URL情報一覧のカラム定義
        ' アドレス範囲一覧のカラム定義
        ' 管理者設定時のエラーリスト
        ' 日付時刻設定のカラム定義
        ' 管理者メインシーケンスで読み込み／編集されたか
        ' 管理者設定時にエラーが起こったか
        ' Run Settingピッカーで表示している年
        ' Run Settingピッカーで表示している月
        ' SSFC選択フラグ
        ' 検索キーワード

        ''' <summary>
        ''' 管理者設定編集エラーリストへのアクセスプロパティ
        ''' </summary>
        Public Property AdminErrorList As ErrorList.CErrorItemCollection
            Get
                ' Hands back whatever collection was last stored, whether it was set through this
                ' property or directly on the field by other members of the class.
                Return myAdminErrorList
            End Get
            Set(ByVal value As ErrorList.CErrorItemCollection)
                ' Replaces the whole collection; the previous list is neither merged nor cleared,
                ' and Nothing is stored as given.
                myAdminErrorList = value
            End Set
        End Property

        ''' <summary>
        ''' メッセージボックスタイトルへのアクセスプロパティ
        ''' </summary>
        Public ReadOnly Property MessageBoxTitle() As String
            Get
                ' There is no setter, so the title can only be changed by code inside
                ' CParameterInfo.
                Return myMessageBoxTitle
            End Get
        End Property

        ''' <summary>
        ''' データフォルダパスへのアクセスプロパティ
        ''' </summary>
        Public ReadOnly Property DataFolderPath() As String
            Get
                ' Like the help path below, this path has no public setter, so callers cannot
                ' change it through this property.
                Return myDataFolderPath
            End Get
        End Property

        ''' <summary>
        ''' ヘルプフォルダパスへのアクセスプロパティ
        ''' </summary>
        Public ReadOnly Property HelpFolderPath() As String
            Get
                ' Returned exactly as stored; no trailing separator is added or checked here, so
                ' callers that join file names onto it must handle that themselves.
                Return myHelpFolderPath
            End Get
        End Property

        ''' <summary>
        ''' 機能ツリーで選択された機能設定
        ''' </summary>
        Public WriteOnly Property SelectedFunction() As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType
            Set(ByVal value As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType)
                ' The property is write-only: the chosen node type is kept for use inside the
                ' class, and outside code cannot read it back through this property.
                mySelectedFunction = value
            End Set
        End Property

        ''' <summary>
        ''' AbstractMfpView設定
        ''' </summary>
        Public WriteOnly Property AbstractMfpView() As AbstractMfpView()
            Set(ByVal value As AbstractMfpView())
                ' Arrays are reference types, so the field holds the caller's own array and later
                ' changes to its elements are seen here; like SelectedFunction, this property is
                ' write-only.
                myAbstractMfpView = value
            End Set
        End Property

        ''' <summary>
        ''' MFPデバイスビューの参照
        ''' </summary>
        Public Property FDeviceView() As FDeviceView
            Get
                ' Returns the view last given to the setter; the view is not looked up again.
                Return myFDeviceView
            End Get
            Set(ByVal value As FDeviceView)
                ' The view is stored before its buttons are read. If Nothing is passed, the field
                ' becomes Nothing and the btnLoad_AcsD access then throws NullReferenceException,
                ' before the button fields change. Both button fields are filled before
                ' SetEnabledWriteButton runs, so that call comes after the new view's buttons are
                ' in place. Every successful assignment of a view therefore ends with
                ' SetEnabledWriteButton(False).
                myFDeviceView = value

                ' Loadボタン
                myLoadButton = value.btnLoad_AcsD
                ' Writeボタン
                myWriteButton = value.btnWrite_AcsD
                ' Writeボタン非表示
                Me.SetEnabledWriteButton(False)
            End Set
        End Property

        ''' <summary>
        ''' 検索キーワード指定
        ''' </summary>
        Public Property FindKeyWord As String
            Get
                ' Returns the keyword as it was last set, with no trimming or case folding.
                Return myFindKeyWord
            End Get
            Set(value As String)
                ' Any string, Nothing included, is stored unchanged, and setting it starts no
                ' search.
                myFindKeyWord = value
            End Set
        End Property

        ''' <summary>
        ''' アドレス範囲一覧のカラム定義
        ''' </summary>
        Public Property AddressRangeColumn() As CListView.CListColumnCollection
            Get
                ' The address range columns are kept in their own field, independent of every
                ' other column collection in this class.
                Return myAddressRangeListColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                ' Assigning replaces the definition outright; nothing here checks the column count
                ' or order.
                myAddressRangeListColumn = value
            End Set
        End Property

        ''' <summary>
        ''' 連携ユーザー一覧のカラム定義取得/設定
        ''' </summary>
        Public Property TrackListColumn() As CListView.CListColumnCollection
            Get
                Return myTrackListColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                myTrackListColumn = value
            End Set
        End Property


        ''' <summary>
        ''' サーバーグループ情報一覧のカラム定義取得/設定
        ''' </summary>
        Public Property ServerGroupInfoColumn() As CListView.CListColumnCollection
            Get
                ' ServerGroupInfoColumn and ServerGroupInfoListColumn, further down, share a
                ' description but read separate fields, so setting one leaves the other unchanged.
                Return myServerGroupInfoColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                ' Stored only in this field; ServerGroupInfoListColumn keeps its own value.
                myServerGroupInfoColumn = value
            End Set
        End Property

        ''' <summary>
        ''' ユーザー一覧のカラム定義取得/設定
        ''' </summary>
        Public Property UserListColumn() As CListView.CListColumnCollection
            Get
                Return myUserListColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                myUserListColumn = value
            End Set
        End Property

        ''' <summary>
        ''' 短縮番号一覧のカラム定義取得/設定
        ''' </summary>
        Public Property AbbrListColumn() As CListView.CListColumnCollection
            Get
                Return myAbbrListColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                ' Like the other column setters, this one accepts Nothing and does not validate
                ' the collection.
                myAbbrListColumn = value
            End Set
        End Property

        ''' <summary>
        ''' グループ短縮番号一覧のカラム定義取得/設定
        ''' </summary>
        Public Property GroupAbbrListColumn() As CListView.CListColumnCollection
            Get
                Return myGroupAbbrListColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                ' The group list has its own field, separate from AbbrListColumn, so the two lists
                ' can be given different columns.
                myGroupAbbrListColumn = value
            End Set
        End Property

        ''' <summary>
        ''' プログラムキー一覧のカラム定義取得/設定
        ''' </summary>
        Public Property ProgramKeyListColumn() As CListView.CListColumnCollection
            Get
                Return myProgramKeyListColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                myProgramKeyListColumn = value
            End Set
        End Property

        ''' <summary>
        ''' ユーザーVLAN設定のカラム定義取得/設定
        ''' </summary>
        Public Property UserVLANListColumn() As CListView.CListColumnCollection
            Get
                Return myUserVLANListColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                ' Stored as given, with no link to the user list columns above.
                myUserVLANListColumn = value
            End Set
        End Property

        ''' <summary>
        ''' 接頭語・接尾語一覧のカラム定義取得/設定
        ''' </summary>
        Public Property PrefixSuffixListColumn() As CListView.CListColumnCollection
            Get
                Return myPrefixSuffixListColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                myPrefixSuffixListColumn = value
            End Set
        End Property


        ''' <summary>
        ''' 件名一覧のカラム定義取得/設定
        ''' </summary>
        Public Property SubjectListColumn() As CListView.CListColumnCollection
            Get
                Return mySubjectListColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                mySubjectListColumn = value
            End Set
        End Property


        ''' <summary>
        ''' ページ一覧のカラム定義取得/設定
        ''' </summary>
        Public Property PageNameListColumn() As CListView.CListColumnCollection
            Get
                Return myPageNameListColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                myPageNameListColumn = value
            End Set
        End Property


        ''' <summary>
        ''' 禁止URL情報一覧のカラム定義取得/設定
        ''' </summary>
        Public Property ProhibitionListColumn() As CListView.CListColumnCollection
            Get
                Return myProhibitionListColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                ' Only the field changes; this setter neither rebuilds nor notifies any list view.
                myProhibitionListColumn = value
            End Set
        End Property

        ''' <summary>
        ''' コンテンツ情報一覧のカラム定義取得/設定
        ''' </summary>
        Public Property ContentListColumn() As CListView.CListColumnCollection
            Get
                Return myContentListColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                myContentListColumn = value
            End Set
        End Property

        ''' <summary>
        ''' BOX情報一覧のカラム定義取得/設定
        ''' </summary>
        Public Property BoxListColumn() As CListView.CListColumnCollection
            Get
                Return myBoxListColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                myBoxListColumn = value
            End Set
        End Property


        ''' <summary>
        ''' デバイス基本情報一覧のカラム定義取得/設定
        ''' </summary>
        Public Property DeviceBasicInfoColumn() As CListView.CListColumnCollection
            Get
                Return myDeviceBasicInfoColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                ' The device basic info, last access, status, option, FW version and counter
                ' columns each have a separate field, so each device list keeps its own layout.
                myDeviceBasicInfoColumn = value
            End Set
        End Property


        ''' <summary>
        ''' デバイス最終アクセス情報一覧のカラム定義取得/設定
        ''' </summary>
        Public Property DeviceLastAccessInfoColumn() As CListView.CListColumnCollection
            Get
                Return myDeviceLastAccessInfoColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                myDeviceLastAccessInfoColumn = value
            End Set
        End Property


        ''' <summary>
        ''' デバイスステータス情報一覧のカラム定義取得/設定
        ''' </summary>
        Public Property DeviceStatusInfoColumn() As CListView.CListColumnCollection
            Get
                Return myDeviceStatusInfoColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                myDeviceStatusInfoColumn = value
            End Set
        End Property


        ''' <summary>
        ''' デバイストオプション情報一覧のカラム定義取得/設定
        ''' </summary>
        Public Property DeviceOptionInfoColumn() As CListView.CListColumnCollection
            Get
                Return myDeviceOptionInfoColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                myDeviceOptionInfoColumn = value
            End Set
        End Property

        ''' <summary>
        ''' デバイスFWバージョン情報一覧のカラム定義取得/設定
        ''' </summary>
        Public Property DeviceFWVersionInfoColumn() As CListView.CListColumnCollection
            Get
                Return myDeviceFWVersionInfoColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                myDeviceFWVersionInfoColumn = value
            End Set
        End Property


        ''' <summary>
        ''' デバイストカウンター情報一覧のカラム定義取得/設定
        ''' </summary>
        Public Property DeviceCounterInfoColumn() As CListView.CListColumnCollection
            Get
                Return myDeviceCounterInfoColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                ' Replacing the counter columns touches no other device column collection.
                myDeviceCounterInfoColumn = value
            End Set
        End Property

        ''' <summary>
        ''' 日付時刻設定のカラム定義取得/設定
        ''' </summary>
        Public Property RunSettingColumn() As CListView.CListColumnCollection
            Get
                ' This holds a column layout and is unrelated to RunSettingDispYear and
                ' RunSettingDispMonth, which hold the year and month shown in the picker.
                Return myRunSettingColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                myRunSettingColumn = value
            End Set
        End Property


        ''' <summary>
        ''' ドメイン名一覧のカラム定義取得/設定
        ''' </summary>
        Public Property DomainNameListColumn() As CListView.CListColumnCollection
            Get
                Return myDomainNameListColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                myDomainNameListColumn = value
            End Set
        End Property


        ''' <summary>
        ''' ICCサーバーグループ情報一覧のカラム定義取得/設定
        ''' </summary>
        Public Property ICCServerGroupInfoListColumn() As CListView.CListColumnCollection
            Get
                Return myICCServerGroupInfoListColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                ' This follows the pattern of the other server group column properties: the ICC,
                ' simple and plain server group lists, and their server sub-lists, each read and
                ' write a separate field.
                myICCServerGroupInfoListColumn = value
            End Set
        End Property


        ''' <summary>
        ''' 簡易サーバーグループ情報一覧のカラム定義取得/設定
        ''' </summary>
        Public Property SimpleServerGroupInfoListColumn() As CListView.CListColumnCollection
            Get
                Return mySimpleServerGroupInfoListColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                mySimpleServerGroupInfoListColumn = value
            End Set
        End Property


        ''' <summary>
        ''' 簡易サーバーグループサーバー情報一覧のカラム定義取得/設定
        ''' </summary>
        Public Property SimpleServerGroupServerInfoListColumn() As CListView.CListColumnCollection
            Get
                Return mySimpleServerGroupServerInfoListColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                ' Stored only here; the simple group list above keeps its own definition.
                mySimpleServerGroupServerInfoListColumn = value
            End Set
        End Property


        ''' <summary>
        ''' サーバーグループ情報一覧のカラム定義取得/設定
        ''' </summary>
        Public Property ServerGroupInfoListColumn() As CListView.CListColumnCollection
            Get
                Return myServerGroupInfoListColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                ' This is the second server group column property; its backing field is distinct
                ' from the one behind ServerGroupInfoColumn.
                myServerGroupInfoListColumn = value
            End Set
        End Property


        ''' <summary>
        ''' ICCサーバーグループサーバー情報一覧のカラム定義取得/設定
        ''' </summary>
        Public Property ICCServerGroupServerInfoListColumn() As CListView.CListColumnCollection
            Get
                Return myICCServerGroupServerInfoListColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                ' Independent of ICCServerGroupInfoListColumn; the group list and its server list
                ' are set separately.
                myICCServerGroupServerInfoListColumn = value
            End Set
        End Property


        ''' <summary>
        ''' 指静脈認証複数対応一覧のカラム定義取得/設定
        ''' </summary>
        Public Property FingerVeinColumn() As CListView.CListColumnCollection
            Get
                Return myFingerVeinColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                ' Accepts any collection, or Nothing, with no check.
                myFingerVeinColumn = value
            End Set
        End Property


        ''' <summary>
        ''' 管理者メニュー操作時にエラーが起こったかを返す
        ''' </summary>
        Public ReadOnly Property AdminSettingOnError() As Boolean
            Get
                ' There is no setter, so outside code can only observe this flag; it changes only
                ' through code within CParameterInfo.
                Return myAdminSettingOnError
            End Get
        End Property

        ''' <summary>
        ''' 管理者設定が読み込み／編集されたかを返す
        ''' </summary>
        Public ReadOnly Property AdminSettingOnEdited() As Boolean
            Get
                ' The backing field is named myAdminSettingEdited, unlike the property, so
                ' searches for its assignments should use that field name.
                Return myAdminSettingEdited
            End Get

        End Property

        ''' <summary>
        ''' Run Settingピッカーで表示している年を要求/設定
        ''' </summary>
        Public Property RunSettingDispYear() As Integer
            Get
                ' The year is kept as a plain Integer with no range check, and it is stored
                ' independently of the month.
                Return myRunSettingDispYear
            End Get
            Set(ByVal value As Integer)
                myRunSettingDispYear = value
            End Set
        End Property

        ''' <summary>
        ''' Run Settingピッカーで表示している月を要求/設定
        ''' </summary>
        Public Property RunSettingDispMonth() As Integer
            Get
                Return myRunSettingDispMonth
            End Get
            Set(ByVal value As Integer)
                ' There is no range check, so a month of 0 or 13 is stored as given; setting the
                ' month does not adjust RunSettingDispYear.
                myRunSettingDispMonth = value
            End Set
        End Property

        ''' <summary>
        ''' SSFC選択フラグを要求/設定
        ''' </summary>
        Public Property IsSelectSsfc() As Boolean
            Get
                Return myIsSelectSsfc
            End Get
            Set(ByVal value As Boolean)
                ' A plain flag; setting it runs no other code.
                myIsSelectSsfc = value
            End Set
        End Property
    End Class
End Namespace
