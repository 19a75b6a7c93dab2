' A Windows Forms user control that lists either subject or content entries and lets the user mark
' exactly one of them as the chosen entry. One of the two SetData overloads fills the list with
' the entries flagged IsEntry and marks the row whose number matches the given one. The chosen
' number lives in mySelectedNo, with "0" meaning nothing is marked, and every lookup goes through
' PickUpSelectData, which matches row Tags against it. The select and unselect buttons, and their
' context-menu twins, move that mark and raise DataChanged. Callers then read the result through
' GetData, GetValue or GetText.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter

Namespace GUI.Setting.Address.UserControl

Public Class UCtlDetailSelect
    Inherits System.Windows.Forms.UserControl

#Region "Enum定義"
    ''' <summary>
    ''' Chooses which header the name column gets in InitListView. Each SetData overload sets it
    ''' before building the list.
    ''' </summary>
    Public Enum ListType
        Subject = 0
        Contents
    End Enum
#End Region


#Region "イベント"
    ''' <summary>
    ''' Raised after every click of either button, including clicks forwarded from the context menu,
    ''' whether or not the mark actually moved.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
#End Region

#Region "フィールド"
    ''' <summary>
    ''' Which SetData overload ran last.
    ''' </summary>
    Private myListType As ListType
    ''' <summary>
    ''' Marker text written into the select column of the marked row. It is loaded once in the
    ''' constructor.
    ''' </summary>
    Private mySelect As String
    ''' <summary>
    ''' Tag value of the marked row, or "0" when no row is marked. Rows are matched against it by
    ''' string comparison.
    ''' </summary>
    Private mySelectedNo As String

    ''' <summary>
    ''' Subitem indices in the order InitListView adds the columns. Subitem 0 is the item's own
    ''' text.
    ''' </summary>
    Private Const COLUMN_SELECT As Integer = 0 '選択
    Private Const COLUMN_NO As Integer = 1 'No
    Private Const COLUMN_NAME As Integer = 2  '名称
#End Region

    Public Sub New()
        InitializeComponent()
        myInit()
    End Sub

#Region "初期化処理"

    ''' <summary>
    ''' Must run after InitializeComponent, because SetData and the select button both use mySelect
    ''' as the marker.
    ''' </summary>
    Private Sub myInit()
        mySelect = GetResource("EditMode_Select")
    End Sub

    ''' <summary>
    ''' Rebuilds the columns to fit the current control width. It removes 22 pixels from the width
    ''' and gives 10% each to the select and No columns, and the rest to the name column. For
    ''' example, a width of 222 gives 200 to share out: 20, 20 and 160.
    ''' </summary>
    Private Sub InitListView()
        '全幅を取得
        Const StandardWidth As Integer = &H16
        Dim iWidth As Double = Convert.ToDouble(Me.lstView.Width - StandardWidth)

        '各カラム幅の設定
        Dim iColumnWidth_Select As Integer = Convert.ToInt32(iWidth * 0.1)
        Dim iColumnWidth_No As Integer = Convert.ToInt32(iWidth * 0.1)
        Dim iColumnWidth_Name As Integer = Convert.ToInt32(iWidth) - (iColumnWidth_Select + iColumnWidth_No)

        '一旦クリア
        Me.lstView.BeginUpdate()
        ' Clear drops both the columns and the items, so each SetData starts from an empty list.
        Me.lstView.Clear()

        'リストの各設定
        Me.lstView.View = View.Details
        Me.lstView.MultiSelect = False
        Me.lstView.GridLines = True
        Me.lstView.CheckBoxes = False
        Me.lstView.HideSelection = False
        Me.lstView.HeaderStyle = ColumnHeaderStyle.Nonclickable
        Me.lstView.FullRowSelect = True
        Me.lstView.HoverSelection = False
        Me.lstView.ContextMenu = Me.mnuContext

        '列の設定
        Me.lstView.Columns.Add(GetResource("ListColumn_Select"), iColumnWidth_Select, HorizontalAlignment.Center) '選択
        Me.lstView.Columns.Add(GetResource("ColumnName_Number"), iColumnWidth_No, HorizontalAlignment.Center) '登録No
        ' myListType must already be set, or the name header matches the previous data set.
        Select Case myListType
            Case ListType.Subject
                Me.lstView.Columns.Add(GetResource("ColumnName_EmailSubjectName"), iColumnWidth_Name, HorizontalAlignment.Left) '件名名
            Case ListType.Contents
                Me.lstView.Columns.Add(GetResource("ColumnName_EmailContentsName"), iColumnWidth_Name, HorizontalAlignment.Left) '内容名
        End Select

        Me.lstView.EndUpdate()
    End Sub
#End Region

#Region "リソースを取得"
    Private Function GetResource(ByVal strResource As String) As String
        Return Library.CResource.GetResource(strResource, "", "")
    End Function
#End Region

#Region "プロパティ"
    Public Property TitleText() As String
        Get
            Return lblTitle_Acs.Text
        End Get
        Set(ByVal Value As String)
            lblTitle_Acs.Text = Value
        End Set
    End Property


    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get
        Set(ByVal Value As String)
            lblDetail.Text = Value
        End Set
    End Property

    Public Property SelectButtonText() As String
        Get
            Return btnSelect_Acs.Text()
        End Get
        Set(ByVal Value As String)
            btnSelect_Acs.Text = Value
        End Set
    End Property

    Public Property UnSelectButtonText() As String
        Get
            Return btnUnSelect_Acs.Text()
        End Get
        Set(ByVal Value As String)
            btnUnSelect_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Besides enabling the list, it switches the colours so a disabled, empty list looks greyed
    ''' out.
    ''' </summary>
    Private Property EnabledList() As Boolean
        Get
            Return lstView.Enabled
        End Get
        Set(ByVal Value As Boolean)
            lstView.Enabled = Value
            If Value Then
                lstView.BackColor = SystemColors.Window
                lstView.ForeColor = SystemColors.WindowText
            Else
                lstView.BackColor = SystemColors.Control
                lstView.ForeColor = SystemColors.ControlDark
            End If
        End Set
    End Property

    ''' <summary>
    ''' Keeps the button and its context-menu item in step; EnabledUnSelect does the same for the
    ''' unselect pair.
    ''' </summary>
    Private Property EnabledSelect() As Boolean
        Get
            Return btnSelect_Acs.Enabled
        End Get
        Set(ByVal value As Boolean)
            btnSelect_Acs.Enabled = value
            mnuSelect.Enabled = value
        End Set
    End Property

    Private Property EnabledUnSelect() As Boolean
        Get
            Return btnUnSelect_Acs.Enabled
        End Get
        Set(ByVal value As Boolean)
            btnUnSelect_Acs.Enabled = value
            mnuUnSelect.Enabled = value
        End Set
    End Property

    ''' <summary>
    ''' Runs after loading. An empty list disables everything. Otherwise it highlights the marked
    ''' row, or row 0 when none is marked, and enables only the button that applies to that row.
    ''' </summary>
    Private Sub SetEnabled()
        If lstView.Items.Count = 0 Then
            EnabledList = False
            EnabledSelect = False
            EnabledUnSelect = False
        Else
            EnabledList = True

            Dim sNo As String = ""
            Dim sName As String = ""
            Dim iIndex As Integer = 0
            PickUpSelectData(sNo, sName, iIndex)

            If iIndex < 0 Then
                lstView.Items(0).Selected = True
                EnabledSelect = True
                EnabledUnSelect = False
            Else
                lstView.Items(iIndex).Selected = True
                EnabledSelect = False
                EnabledUnSelect = True
            End If
        End If
    End Sub

#End Region

#Region "データの設定、取得"
    ''' <summary>
    ''' Only entries with IsEntry set become rows. If no entry's number equals _SubjectNo,
    ''' mySelectedNo stays "0" and no row carries the marker.
    ''' </summary>
    Public Sub SetData(ByVal _SubjectNo As String, ByVal _SubjectSettingCollection As CSubjectSettingCollection)
        myListType = ListType.Subject

        '一覧の初期化
        InitListView()

        'データの設定
        mySelectedNo = "0"
        Dim strSelect As String
        For Each item As CSubjectSetting In _SubjectSettingCollection
            If item.IsEntry = True Then
                If _SubjectNo = item.SubjectNo Then
                    mySelectedNo = item.SubjectNo
                    strSelect = mySelect
                Else
                    strSelect = ""
                End If

                Dim objLI As ListViewItem = lstView.Items.Add(strSelect)
                objLI.SubItems.Add(item.SubjectNo)
                objLI.SubItems.Add(item.SubjectTitle)

                ' The number is also kept in Tag, which PickUpSelectData and SetEnabledButton
                ' compare with mySelectedNo.
                objLI.Tag = item.SubjectNo
            End If
        Next

        SetEnabled()
    End Sub

    ''' <summary>
    ''' Mirrors the subject overload, using content numbers and the Content text.
    ''' </summary>
    Public Sub SetData(ByVal _ContectsNo As String, ByVal _ContentSettingCollection As CContentSettingCollection)
        myListType = ListType.Contents

        '一覧の初期化
        InitListView()

        'データの設定
        mySelectedNo = "0"
        Dim strSelect As String
        For Each item As CContentSetting In _ContentSettingCollection
            If item.IsEntry = True Then
                If _ContectsNo = item.ContentNo Then
                    mySelectedNo = item.ContentNo
                    strSelect = mySelect
                Else
                    strSelect = ""
                End If

                Dim objLI As ListViewItem = lstView.Items.Add(strSelect)
                objLI.SubItems.Add(item.ContentNo)
                objLI.SubItems.Add(item.Content)

                objLI.Tag = item.ContentNo
            End If
        Next

        SetEnabled()
    End Sub

    ''' <summary>
    ''' Scans the rows in order and stops at the first row whose Tag equals mySelectedNo, returning
    ''' its number, name and index. When no row matches it returns "0", "" and -1.
    ''' </summary>
    Private Sub PickUpSelectData(ByRef strNo As String, ByRef strName As String, ByRef intIndex As Integer)
        strNo = "0"
        strName = ""
        intIndex = -1

        Dim i As Integer = 0
        For Each objLI As ListViewItem In lstView.Items
            If Convert.ToString(objLI.Tag) = mySelectedNo Then
                intIndex = i
                strNo = objLI.SubItems(COLUMN_NO).Text
                strName = objLI.SubItems(COLUMN_NAME).Text
                Exit For
            Else
                i = i + 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Hands back the marked number through _Value, or "0" when nothing is marked.
    ''' </summary>
    Public Sub GetData(ByRef _Value As String)
        Dim strNo As String = ""
        Dim strName As String = ""
        Dim iIndex As Integer = 0
        PickUpSelectData(strNo, strName, iIndex)

        _Value = strNo
    End Sub

    ''' <summary>
    ''' Name of the marked row, or "" when nothing is marked.
    ''' </summary>
    Public Function GetText() As String
        Dim strNo As String = ""
        Dim strName As String = ""
        Dim iIndex As Integer = 0
        PickUpSelectData(strNo, strName, iIndex)

        Return strName
    End Function

    Public Function GetValue() As String
        Dim strNo As String = ""
        Dim strName As String = ""
        Dim iIndex As Integer = 0
        PickUpSelectData(strNo, strName, iIndex)

        Return strNo
    End Function

#End Region

    ''' <summary>
    ''' Compares the highlighted row with the marked one: if it is already marked, only unselect is
    ''' enabled, otherwise only select. With no row highlighted, the buttons keep their current
    ''' state.
    ''' </summary>
    Private Sub SetEnabledButton()
        If lstView.SelectedItems.Count > 0 Then
            If Convert.ToString(lstView.SelectedItems(0).Tag) = mySelectedNo Then
                EnabledSelect = False
            Else
                EnabledSelect = True
            End If
            EnabledUnSelect = Not EnabledSelect
        End If
    End Sub

#Region "イベントメソッド"
    ''' <summary>
    ''' Keyboard and mouse moves change the highlighted row, so the buttons are re-evaluated after
    ''' each one.
    ''' </summary>
    Private Sub lstView_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstView.KeyUp
        SetEnabledButton()
    End Sub

    Private Sub lstView_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstView.MouseUp
        SetEnabledButton()
    End Sub

    ''' <summary>
    ''' Removes the marker from whichever row holds it and resets mySelectedNo to "0".
    ''' </summary>
    Private Sub DoUnSelect()
        Dim strNo As String = ""
        Dim strName As String = ""
        Dim iIndex As Integer = 0
        PickUpSelectData(strNo, strName, iIndex)

        If iIndex <> -1 Then
            lstView.Items(iIndex).SubItems(COLUMN_SELECT).Text = ""
        End If

        mySelectedNo = "0"
    End Sub

    Private Sub btnSelect_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect_Acs.Click
        If lstView.SelectedItems.Count > 0 Then
            ' The old mark is cleared first, so only one row ever shows the marker.
            DoUnSelect()

            mySelectedNo = Convert.ToString(lstView.SelectedItems(0).Tag)
            lstView.SelectedItems(0).SubItems(COLUMN_SELECT).Text = mySelect

            SetEnabledButton()
        End If

        SetEnabledButton()

        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' DoUnSelect clears the marked row found through mySelectedNo, not the highlighted row. It
    ''' only runs when some row is highlighted.
    ''' </summary>
    Private Sub btnUnSelect_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUnSelect_Acs.Click
        If lstView.SelectedItems.Count > 0 Then
            DoUnSelect()
        End If

        SetEnabledButton()

        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' Forwards to the button so the menu follows the same path and raises the same event.
    ''' </summary>
    Private Sub mnuSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSelect.Click
        btnSelect_Acs.PerformClick()
    End Sub

    Private Sub mnuUnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuUnSelect.Click
        btnUnSelect_Acs.PerformClick()
    End Sub

    Public Sub InitControl()
    End Sub

#End Region

End Class

End Namespace
