' Builds five label and text-box rows in code, stacked 28 pixels apart, with a help label
' underneath. SetData stores the loaded strings as a baseline and fills the boxes. GetData,
' GetValue and GetText all read through CurrentValues, which takes the boxes while the control is
' enabled and the baseline while it is disabled. Any text change in any box is raised again as
' DataChanged with this control as sender. InitControl sets up each box from its define item and
' supplies the parameter info and spread option that GetText reads.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.UserControl

    ''' <summary>
    ''' Edits the device's DNS names in one editor: host name, default domain name and three search
    ''' domains, each a text box with its label. Listed as the five values joined, as CDnsSetting
    ''' builds the loaded value with CreateValueList.
    ''' </summary>
    Public Class UCtlAdminDnsHost
        Inherits System.Windows.Forms.UserControl

        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        ''' <summary>
        ''' Every array and loop here depends on this count. Index positions 0 to 4 are, in order,
        ''' host name, default domain and search domains 1 to 3, matching the argument order of
        ''' SetData, GetData and CreateValueList.
        ''' </summary>
        Private Const ITEM_COUNT As Integer = 5

        Friend lblTitle(ITEM_COUNT - 1) As Label
        Friend txtData(ITEM_COUNT - 1) As PsaInputText
        Friend lblDetail As Label

        Private myParameterInfo As CParameterInfo
        Private myDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes
        ''' <summary>
        ''' One baseline value per row, initialised to empty strings in the constructor and replaced
        ''' by SetData.
        ''' </summary>
        Private myOriginal(ITEM_COUNT - 1) As String

        Public Sub New()
            MyBase.New()
            Me.SuspendLayout()
            For intIndex As Integer = 0 To ITEM_COUNT - 1
                lblTitle(intIndex) = New Label()
                lblTitle(intIndex).Name = "lblTitle" & intIndex.ToString() & "_Acs"
                ' Rows are 28 pixels apart. Row 2 puts its label at y = 4 + 2 * 28 = 60 and its
                ' box at y = 58. The help label then lands at y = 144 and the control is 180
                ' pixels high.
                lblTitle(intIndex).SetBounds(0, 4 + intIndex * 28, 180, 20)
                txtData(intIndex) = New PsaInputText()
                txtData(intIndex).Name = "txtData" & intIndex.ToString()
                txtData(intIndex).Location = New Drawing.Point(184, 2 + intIndex * 28)
                ' The handler is attached at construction, before any data is loaded, so the text
                ' assignments in SetData can also raise DataChanged.
                AddHandler txtData(intIndex).TextChanged, AddressOf txtData_TextChanged
                Me.Controls.Add(lblTitle(intIndex))
                Me.Controls.Add(txtData(intIndex))
                myOriginal(intIndex) = ""
            Next
            lblDetail = New Label()
            lblDetail.Name = "lblDetail"
            lblDetail.SetBounds(0, 4 + ITEM_COUNT * 28, 400, 28)
            Me.Controls.Add(lblDetail)
            Me.Size = New Drawing.Size(404, 40 + ITEM_COUNT * 28)
            Me.ResumeLayout(False)
        End Sub

#Region "外部で使用するプロパティ"
        Public Property TitleTextHostName() As String
            Get
                Return lblTitle(0).Text
            End Get
            Set(ByVal Value As String)
                lblTitle(0).Text = Value
            End Set
        End Property

        Public Property TitleTextDefaultDomain() As String
            Get
                Return lblTitle(1).Text
            End Get
            Set(ByVal Value As String)
                lblTitle(1).Text = Value
            End Set
        End Property

        Public Property TitleTextSearchDomain1() As String
            Get
                Return lblTitle(2).Text
            End Get
            Set(ByVal Value As String)
                lblTitle(2).Text = Value
            End Set
        End Property

        Public Property TitleTextSearchDomain2() As String
            Get
                Return lblTitle(3).Text
            End Get
            Set(ByVal Value As String)
                lblTitle(3).Text = Value
            End Set
        End Property

        Public Property TitleTextSearchDomain3() As String
            Get
                Return lblTitle(4).Text
            End Get
            Set(ByVal Value As String)
                lblTitle(4).Text = Value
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
#End Region

#Region "データセット・ゲット"
        Public Sub SetData(ByVal _HostName As String, ByVal _DomainName As String, ByVal _Search1 As String, ByVal _Search2 As String, ByVal _Search3 As String)
            Dim aryValue() As String = {_HostName, _DomainName, _Search1, _Search2, _Search3}
            For intIndex As Integer = 0 To ITEM_COUNT - 1
                ' A Nothing argument is stored as an empty string, so neither the baseline nor the
                ' boxes ever hold Nothing.
                myOriginal(intIndex) = If(aryValue(intIndex), "")
                txtData(intIndex).Text = myOriginal(intIndex)
            Next
        End Sub

        ''' <summary>While disabled, the values given to SetData.</summary>
        Public Sub GetData(ByRef _HostName As String, ByRef _DomainName As String, ByRef _Search1 As String, ByRef _Search2 As String, ByRef _Search3 As String)
            Dim aryValue() As String = CurrentValues()
            _HostName = aryValue(0)
            _DomainName = aryValue(1)
            _Search1 = aryValue(2)
            _Search2 = aryValue(3)
            _Search3 = aryValue(4)
        End Sub

        Public Function CreateValueList(ByVal _HostName As String, ByVal _DomainName As String, ByVal _Search1 As String, ByVal _Search2 As String, ByVal _Search3 As String) As String
            ' Empty values are kept in place, so the list always has five fields. For example,
            ' "a", "b", "", "", "" still yields four separators.
            Return String.Join(GUI.Common.CConst.DATA_SEPARATER, New String() {_HostName, _DomainName, _Search1, _Search2, _Search3})
        End Function

        Public Function GetValue() As String
            Dim aryValue() As String = CurrentValues()
            Return CreateValueList(aryValue(0), aryValue(1), aryValue(2), aryValue(3), aryValue(4))
        End Function

        Public Function GetText() As String
            ' OrElse skips the spread check when the control is enabled. A disabled control still
            ' shows its baseline values when the spread option allows.
            If Me.Enabled OrElse Common.CConst.GetDoDispValueOnSpread(myDispSpread) Then
                Dim aryValue() As String = CurrentValues()
                Dim lstShown As New List(Of String)
                ' Empty entries are dropped from the display text only. For example, host "srv"
                ' with only search domain 1 set to "x" shows two entries joined by one separator.
                For Each strValue As String In aryValue
                    If strValue <> "" Then lstShown.Add(strValue)
                Next
                Return String.Join(GUI.Common.CConst.DISP_SEPARATER, lstShown.ToArray())
            End If
            ' Before InitControl has run, a disabled control with spread display off returns an
            ' empty string instead of the no-setting message.
            If myParameterInfo Is Nothing Then Return ""
            Return myParameterInfo.GetNoSettingMessage()
        End Function
#End Region

        Private Function CurrentValues() As String()
            Dim aryValue(ITEM_COUNT - 1) As String
            For intIndex As Integer = 0 To ITEM_COUNT - 1
                ' Enabled is read on each call, so disabling the control makes every reader fall
                ' back to the SetData values without clearing the boxes.
                aryValue(intIndex) = If(Me.Enabled, txtData(intIndex).Text, myOriginal(intIndex))
            Next
            Return aryValue
        End Function

        Private Sub txtData_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            RaiseEvent DataChanged(Me, e)
        End Sub

#Region "初期化"
        Public Sub InitControl(ByVal objDefineHostName As Define.Objects.Defines.Parameter.CDefineItem, _
                               ByVal objDefineDomainName As Define.Objects.Defines.Parameter.CDefineItem, _
                               ByVal objDefineSearch1 As Define.Objects.Defines.Parameter.CDefineItem, _
                               ByVal objDefineSearch2 As Define.Objects.Defines.Parameter.CDefineItem, _
                               ByVal objDefineSearch3 As Define.Objects.Defines.Parameter.CDefineItem, _
                               ByRef objToolTip As ToolTip, _
                               ByVal objParameterInfo As CParameterInfo, _
                               Optional ByVal enmDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes)
            myParameterInfo = objParameterInfo
            myDispSpread = enmDispSpread
            Dim aryDefine() As Define.Objects.Defines.Parameter.CDefineItem = {objDefineHostName, objDefineDomainName, objDefineSearch1, objDefineSearch2, objDefineSearch3}
            For intIndex As Integer = 0 To ITEM_COUNT - 1
                ' Each box is linked to its own row label, and all five accept the same
                ' alphanumeric input type.
                txtData(intIndex).InitControl(aryDefine(intIndex), PsaInputText.ControlType.AlphabetAndNumeric, lblTitle(intIndex), Nothing, objToolTip)
            Next
        End Sub
#End Region

    End Class

End Namespace
