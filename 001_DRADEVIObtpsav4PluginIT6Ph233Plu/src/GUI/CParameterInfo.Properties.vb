' Exposes the shared parameter object's state as properties: the admin error list, folder paths
' and message title, the attached device view with its load and write buttons, the search keyword,
' the column layouts for the settings lists, and the edit and display flags used by the settings
' screens. Most accessors pass a value straight to or from its backing field without checks, so
' callers read back exactly what was last assigned. The device view setter is the one accessor
' with side effects: it also captures that view's load and write buttons and switches writing off.
' Read-only members can only change from inside the class, and write-only members let outside code
' push selection and view state in without reading it back.
Option Explicit On
Option Strict On

Imports System.Drawing
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.UserSetting.Others
Namespace GUI
    Partial Public Class CParameterInfo

#Region " フィールド "

#End Region

#Region " プロパティ "

        ''' <summary>エラーリストコレクション</summary>
        Public Property AdminErrorList() As MdiChild.AdminSetting.Common.ErrorList.CErrorItemCollection
            Get
                ' Returns the collection last assigned through the setter; nothing is filtered or
                ' rebuilt on the way out.
                Return myAdminErrorList
            End Get
            Set(ByVal Value As MdiChild.AdminSetting.Common.ErrorList.CErrorItemCollection)
                ' Replaces the stored list outright rather than merging entries into it, so any
                ' items in the previous collection are no longer reachable through this property.
                myAdminErrorList = Value
            End Set
        End Property

        ''' <summary>メッセージボックスタイトル(IT6)</summary>
        Public ReadOnly Property MessageBoxTitle() As String
            Get
                ' Read-only from outside: the title can only change through code inside the class
                ' that writes the field directly.
                Return myMessageBoxTitle
            End Get
        End Property

        ''' <summary>データ保存先のルートフォルダパス</summary>
        Public ReadOnly Property DataFolderPath() As String
            Get
                ' Same pattern as the title: callers get the stored root path exactly as held,
                ' with no separator appended and no normalization applied here.
                Return myDataFolderPath
            End Get
        End Property

        ''' <summary>ヘルプフォルダパス</summary>
        Public ReadOnly Property HelpFolderPath() As String
            Get
                ' Returned unchanged; combining it with file names is left to whoever reads it.
                Return myHelpFolderPath
            End Get
        End Property

        ''' <summary>[CONTROL]選択されている機能項目</summary>
        Public WriteOnly Property SelectedFunction() As CIT6Ph233PluginTypes.FunctionTreeNodeType
            Set(ByVal Value As CIT6Ph233PluginTypes.FunctionTreeNodeType)
                ' Write-only: outside code can push the selected function node type in but cannot
                ' read it back through this property, so only members of the class see the stored
                ' value.
                mySelectedFunction = Value
            End Set
        End Property

        ''' <summary>[CONTROL]メインメニューにある情報を示すView</summary>
        Public WriteOnly Property AbstractMfpView() As MdiChild.AbstractMfpView()
            Set(ByVal Value As MdiChild.AbstractMfpView())
                ' Arrays are reference types, so this keeps the caller's array itself; later
                ' changes the caller makes to its elements are visible through the stored field.
                myAbstractMfpView = Value
            End Set
        End Property

#Region "IT6Ph2標準"
        ''' <summary>
        ''' Unlike the other accessors, assigning a view does more than store it: it rebinds the
        ''' cached load and write buttons to that view and resets writing to disabled.
        ''' </summary>
        Public Property FDeviceView() As Main.FDeviceView
            Get
                ' Returns the view last attached; the cached buttons are refreshed only by the
                ' setter, never by this getter.
                Return myFDeviceView
            End Get
            Set(ByVal Value As Main.FDeviceView)
                myFDeviceView = Value
                ' Value must not be Nothing: reading its button members dereferences it, so a
                ' Nothing view raises NullReferenceException after the view field has already been
                ' overwritten with Nothing.
                myLoadButton = Value.btnLoad_AcsD
                myWriteButton = Value.btnWrite_AcsD
                ' Runs after both button fields are updated, so if it works through the cached
                ' write button it acts on the new view's button; each time a view is attached,
                ' writing starts out disabled, e.g. swapping in a second view leaves its write
                ' button off until something enables it.
                SetEnabledWriteButton(False)

            End Set
        End Property
        ''' <summary>検索キーワード</summary>
        Public Property FindKeyWord() As String
            Get
                ' Plain storage of the search text; an empty string or Nothing is kept as given,
                ' with no trimming or case folding.
                Return myFindKeyWord
            End Get
            Set(ByVal value As String)
                myFindKeyWord = value
            End Set
        End Property

#End Region

#Region "Itaku"

        ''' <summary>[Model]アドレスレンジリストのカラムリスト</summary>
        Public Property AddressRangeColumn() As MainControl.CListView.CListColumnCollection
            Get
                ' Every column-list property in this region follows one pattern: the getter
                ' returns the last collection assigned and the setter overwrites it without
                ' validating the columns it contains.
                Return myAddressRangeListColumn
            End Get
            Set(ByVal Value As MainControl.CListView.CListColumnCollection)
                myAddressRangeListColumn = Value
            End Set
        End Property

        ''' <summary>トラックリストのカラムリスト</summary>
        Public Property TrackListColumn() As MainControl.CListView.CListColumnCollection
            Get
                ' Backed by its own field, so a layout stored here is independent of the address
                ' range columns above.
                Return myTrackListColumn
            End Get
            Set(ByVal Value As MainControl.CListView.CListColumnCollection)
                myTrackListColumn = Value
            End Set
        End Property

        ''' <summary>[Model]サーバーグループリストのカラムリスト</summary>
        Public Property ServerGroupInfoColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myServerGroupInfoColumn
            End Get
            Set(ByVal Value As MainControl.CListView.CListColumnCollection)
                myServerGroupInfoColumn = Value
            End Set
        End Property
        ''' <summary>[Model]ユーザーリストのカラムリスト</summary>
        Public Property UserListColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myUserListColumn
            End Get
            Set(ByVal Value As MainControl.CListView.CListColumnCollection)
                myUserListColumn = Value
            End Set
        End Property
        ''' <summary>[Model]アブリビエーションリストのカラムリスト</summary>
        Public Property AbbrListColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myAbbrListColumn
            End Get
            Set(ByVal Value As MainControl.CListView.CListColumnCollection)
                myAbbrListColumn = Value
            End Set
        End Property
        ''' <summary>[Model]グループアブリビエーションリストのカラムリスト</summary>
        Public Property GroupAbbrListColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myGroupAbbrListColumn
            End Get
            Set(ByVal Value As MainControl.CListView.CListColumnCollection)
                myGroupAbbrListColumn = Value
            End Set
        End Property
        ''' <summary>[Model]プログラムキーリストのカラムリスト</summary>
        Public Property ProgramKeyListColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myProgramKeyListColumn
            End Get
            Set(ByVal Value As MainControl.CListView.CListColumnCollection)
                myProgramKeyListColumn = Value
            End Set
        End Property
        ''' <summary>[Model]ユーザーVLANリストのカラムリスト</summary>
        Public Property UserVLANListColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myUserVLANListColumn
            End Get
            Set(ByVal Value As MainControl.CListView.CListColumnCollection)
                myUserVLANListColumn = Value
            End Set
        End Property
        ''' <summary>[Model]接頭辞・接尾語リストのカラムリスト</summary>
        Public Property PrefixSuffixListColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myPrefixSuffixListColumn
            End Get
            Set(ByVal Value As MainControl.CListView.CListColumnCollection)
                myPrefixSuffixListColumn = Value
            End Set
        End Property
        ''' <summary>[Model]件名リストのカラムリスト</summary>
        Public Property SubjectListColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return mySubjectListColumn
            End Get
            Set(ByVal Value As MainControl.CListView.CListColumnCollection)
                mySubjectListColumn = Value
            End Set
        End Property

        ''' <summary>[Model]ページ名リストのカラムリスト</summary>
        Public Property PageNameListColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myPageNameListColumn
            End Get
            Set(ByVal Value As MainControl.CListView.CListColumnCollection)
                myPageNameListColumn = Value
            End Set
        End Property
        ''' <summary>[Model]禁止リストのカラムリスト</summary>
        Public Property ProhibitionListColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myProhibitionListColumn
            End Get
            Set(ByVal Value As MainControl.CListView.CListColumnCollection)
                myProhibitionListColumn = Value
            End Set
        End Property

        ''' <summary>[Model]内容リストのカラムリスト</summary>
        Public Property ContentListColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myContentListColumn
            End Get
            Set(ByVal Value As MainControl.CListView.CListColumnCollection)
                myContentListColumn = Value
            End Set
        End Property
        ''' <summary>[Model]ボックスリストのカラムリスト</summary>
        Public Property BoxListColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myBoxListColumn
            End Get
            Set(ByVal Value As MainControl.CListView.CListColumnCollection)
                myBoxListColumn = Value
            End Set
        End Property


        ''' <summary>
        ''' Each device info column property from here down has its own field, so setting one layout
        ''' leaves the basic, last access, status, option, firmware and counter layouts untouched.
        ''' </summary>
        Public Property DeviceBasicInfoColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myDeviceBasicInfoColumn
            End Get
            Set(ByVal Value As MainControl.CListView.CListColumnCollection)
                myDeviceBasicInfoColumn = Value
            End Set
        End Property
        Public Property DeviceLastAccessInfoColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myDeviceLastAccessInfoColumn
            End Get
            Set(ByVal Value As MainControl.CListView.CListColumnCollection)
                myDeviceLastAccessInfoColumn = Value
            End Set
        End Property
        Public Property DeviceStatusInfoColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myDeviceStatusInfoColumn
            End Get
            Set(ByVal Value As MainControl.CListView.CListColumnCollection)
                myDeviceStatusInfoColumn = Value
            End Set
        End Property
        Public Property DeviceOptionInfoColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myDeviceOptionInfoColumn
            End Get
            Set(ByVal Value As MainControl.CListView.CListColumnCollection)
                myDeviceOptionInfoColumn = Value
            End Set
        End Property
        Public Property DeviceFWVersionInfoColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myDeviceFWVersionInfoColumn
            End Get
            Set(ByVal Value As MainControl.CListView.CListColumnCollection)
                myDeviceFWVersionInfoColumn = Value
            End Set
        End Property
        Public Property DeviceCounterInfoColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myDeviceCounterInfoColumn
            End Get
            Set(ByVal Value As MainControl.CListView.CListColumnCollection)
                myDeviceCounterInfoColumn = Value
            End Set
        End Property

        ''' <summary>
        ''' Column layout for the run settings list, stored independently of the displayed year and
        ''' month held further down.
        ''' </summary>
        Public Property RunSettingColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myRunSettingColumn
            End Get
            Set(ByVal Value As MainControl.CListView.CListColumnCollection)
                myRunSettingColumn = Value
            End Set
        End Property
        ''' <summary>[Model]URLリストのカラムリスト</summary>
        Public Property DomainNameListColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myDomainNameListColumn
            End Get
            Set(ByVal Value As MainControl.CListView.CListColumnCollection)
                myDomainNameListColumn = Value
            End Set
        End Property

        ''' <summary>ICC-サーバーグループ情報リストのカラムリスト</summary>
        Public Property ICCServerGroupInfoListColumn() As MainControl.CListView.CListColumnCollection
            Get
                ' The ICC and simple server group lists each keep separate layouts for group info
                ' and for server info, so a layout assigned to one of them never shows up in the
                ' other.
                Return myICCServerGroupInfoListColumn
            End Get
            Set(ByVal Value As MainControl.CListView.CListColumnCollection)
                myICCServerGroupInfoListColumn = Value
            End Set
        End Property

        ''' <summary>簡易サーバーグループ情報リストのカラムリスト</summary>
        Public Property SimpleServerGroupInfoListColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return mySimpleServerGroupInfoListColumn
            End Get
            Set(ByVal Value As MainControl.CListView.CListColumnCollection)
                mySimpleServerGroupInfoListColumn = Value
            End Set
        End Property

        ''' <summary>簡易サーバーグループサーバー情報リストのカラムリスト</summary>
        Public Property SimpleServerGroupServerInfoListColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return mySimpleServerGroupServerInfoListColumn
            End Get
            Set(ByVal Value As MainControl.CListView.CListColumnCollection)
                mySimpleServerGroupServerInfoListColumn = Value
            End Set
        End Property

        ''' <summary>サーバーグループ情報リストのカラムリスト</summary>
        Public Property ServerGroupInfoListColumn() As MainControl.CListView.CListColumnCollection
            Get
                ' Uses a different field from ServerGroupInfoColumn above, so the two properties
                ' can hold different layouts even though their names are close.
                Return myServerGroupInfoListColumn
            End Get
            Set(ByVal Value As MainControl.CListView.CListColumnCollection)
                myServerGroupInfoListColumn = Value
            End Set
        End Property

        ''' <summary>ICC-サーバーグループサーバー情報リストのカラムリスト</summary>
        Public Property ICCServerGroupServerInfoListColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myICCServerGroupServerInfoListColumn
            End Get
            Set(ByVal Value As MainControl.CListView.CListColumnCollection)
                myICCServerGroupServerInfoListColumn = Value
            End Set
        End Property

        ''' <summary>
        ''' Last of the column-list accessors; like the rest it performs no check that the assigned
        ''' collection matches the list it is named for.
        ''' </summary>
        Public Property FingerVeinColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myFingerVeinColumn
            End Get
            Set(ByVal Value As MainControl.CListView.CListColumnCollection)
                myFingerVeinColumn = Value
            End Set
        End Property

#End Region
        ''' <summary>[CONTROL]エラーが発生したのち一度もEditモードにならずに運用アカウントを読み込んだか否か</summary>
        Public ReadOnly Property AdminSettingOnError() As Boolean
            Get
                ' Exposes the error flag without a setter, so only code inside the class can raise
                ' or clear it.
                Return myAdminSettingOnError
            End Get
        End Property

        ''' <summary>
        ''' [CONTROL]Editモードになっているか否か
        ''' </summary>
        Public ReadOnly Property AdminSettingOnEdited() As Boolean
            Get
                ' Reads myAdminSettingEdited, whose name differs from the property name; being
                ' read-only, edit mode can only be toggled from inside the class.
                Return myAdminSettingEdited
            End Get
        End Property

        ''' <summary>[CONTROL]表示されている精算の年情報</summary>
        Public Property RunSettingDispYear() As Integer
            Get
                ' No range check: any integer is stored, so a caller that sets 0 or a negative
                ' year gets it back unchanged.
                Return myRunSettingDispYear
            End Get
            Set(ByVal value As Integer)
                myRunSettingDispYear = value
            End Set
        End Property

        ''' <summary>[CONTROL]表示されている精算の月情報</summary>
        Public Property RunSettingDispMonth() As Integer
            Get
                ' Also unchecked: a month of 13 or 0 is stored and returned as is, so callers that
                ' need a value from 1 to 12 must enforce it themselves.
                Return myRunSettingDispMonth
            End Get
            Set(ByVal value As Integer)
                myRunSettingDispMonth = value
            End Set
        End Property

        ''' <summary>[CONTROL]Update時表示していたか否か?</summary>
        Public Property IsSelectSsfc() As Boolean
            Get
                ' Stores the flag without side effects; setting it does not touch the run setting
                ' year or month or any other state.
                Return myIsSelectSsfc
            End Get
            Set(ByVal value As Boolean)
                myIsSelectSsfc = value
            End Set
        End Property
#End Region

    End Class

End Namespace
