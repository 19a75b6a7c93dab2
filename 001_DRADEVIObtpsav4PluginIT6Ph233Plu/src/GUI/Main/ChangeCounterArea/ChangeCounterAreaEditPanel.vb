' Lets the user split one total registration capacity between users and tracks with a slider.
' Assigning WizardSetting fills the labels from the device data and sets the slider bounds. The
' "before" counts come from DeviceDataB02 and the "after" counts from DeviceData. Moving the
' slider clamps it, updates the "after" labels, and recomputes whether Next is enabled. Reading
' WizardSetting first writes the slider value back into AssignedAuthUser, so the setter must have
' run before the getter or the slider handler.
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth
Namespace GUI.Main.ChangeCounterArea
Public Class ChangeCounterAreaEditPanel
    Implements IWizardPanel

    Private m_WizardSetting As ChangeAuthMode.CWizardSetting

    ''' <summary>
    ''' m_Min and m_Max bound the user count on the slider. m_maxEntry is the total shared by users
    ''' and tracks, so whatever users do not take goes to tracks.
    ''' </summary>
    Private m_Min As Integer
    Private m_Max As Integer
    Private m_maxEntry As Integer

    ''' <summary>
    ''' Read by EnableNext. It is recomputed on each slider change and stays False until the first
    ''' change.
    ''' </summary>
    Private m_NextButtonEnable As Boolean

    '**********************<Constructor>**********************

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        InitControl()
    End Sub

    Private Sub InitControl()
        'コントロールの見た目を設定する
        Library.CFormUtility.SetControlStyle(Me, ToolTip1)

    End Sub
    '**********************************************************

    '**********************<Begin PropertyC>**********************

    ''' <summary>
    ''' キャンセルボタンのキャプション
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property CaptionCancel() As String Implements IWizardPanel.CaptionCancel
        Get
            Return ""
        End Get
    End Property

    ''' <summary>
    ''' 次のページへボタンのキャプション
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property CaptionNext() As String Implements IWizardPanel.CaptionNext
        Get
            Return ""
        End Get
    End Property

    ''' <summary>
    ''' 戻るボタンの活性可否
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property EnableBack() As Boolean Implements IWizardPanel.EnableBack
        Get
            Return True
        End Get
    End Property

    ''' <summary>
    ''' キャンセルボタンの活性可否
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property EnableCancel() As Boolean Implements IWizardPanel.EnableCancel
        Get
            Return True
        End Get
    End Property

    ''' <summary>
    ''' 次のページへボタンの活性可否
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property EnableNext() As Boolean Implements IWizardPanel.EnableNext
        Get
            Return m_NextButtonEnable
        End Get
    End Property

    ''' <summary>
    ''' 次のページへボタンに関連するイベント
    ''' </summary>
    ''' <remarks></remarks>
    Public Event OnNextEvent() Implements IWizardPanel.OnNextEvent


    Private Property WizardSetting() As ChangeAuthMode.CWizardSetting Implements IWizardPanel.WizardSetting
        Set(ByVal setting As ChangeAuthMode.CWizardSetting)
            Me.m_WizardSetting = setting

            updateToDisplay()

        End Set
        Get
            ' Reading the setting writes the slider value back first, so callers receive the
            ' user's current choice.
            Me.updateToData()

            Return (Me.m_WizardSetting)
        End Get
    End Property

    Private Sub updateToDisplay()
        Dim userCount As Integer
        Dim trackCount As Integer

        m_maxEntry = Convert.ToInt32(m_WizardSetting.Device.DeviceDataB02.Authentication.AuthCapability.MaxEntry)
        userCount = m_WizardSetting.Device.DeviceDataB02.Authentication.UserCollection.GetEntryCount()
        trackCount = m_WizardSetting.Device.DeviceDataB02.Authentication.TrackCollection.GetEntryCount()

        '全登録可能数の表示
        lblMaxEntryCount_No.Text = m_maxEntry.ToString()

        '変更前
        lblUserBeforeCount_No.Text = m_WizardSetting.Device.DeviceDataB02.Authentication.GetUserMaxEntryCount().ToString()
        lblTrackBeforeCount_No.Text = m_WizardSetting.Device.DeviceDataB02.Authentication.GetTrackMaxEntryCount().ToString()

        '変更後
        lblUserAfterCount_No.Text = m_WizardSetting.Device.DeviceData.Authentication.GetUserMaxEntryCount().ToString()
        lblTrackAfterCount_No.Text = m_WizardSetting.Device.DeviceData.Authentication.GetTrackMaxEntryCount().ToString()

        ' Users may not go below the number already registered, or below 1 when none are
        ' registered. Example: maxEntry 1000, 10 users and 20 tracks give m_Min 10 and m_Max 980.
        If userCount > 0 Then
            m_Min = userCount
        Else
            m_Min = 1
        End If


        ' The user ceiling leaves room for every registered track, or for at least one track when
        ' none are registered.
        If trackCount > 0 Then
            m_Max = m_maxEntry - trackCount
        Else
            m_Max = m_maxEntry - 1
        End If

        ' When MaxEntry comes out negative, the ceiling and the total fall back to 500 under
        ' SECURITY_PRT and to 1000 otherwise. The ceiling also has the registered tracks
        ' subtracted.
        If CAuthSetting.EAuthModeSimple.SECURITY_PRT.Equals(m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode) Then

            If m_Max < 0 Then
                m_Max = 500 - trackCount
            End If

            If m_maxEntry < 0 Then
                m_maxEntry = 500
            End If
        Else
            If m_Max < 0 Then
                m_Max = 1000 - trackCount
            End If

            If m_maxEntry < 0 Then
                m_maxEntry = 1000
            End If
        End If

        lblUserCountRange_No.Text = String.Format("({0}-{1})", m_Min, m_Max)

        ' The track range mirrors the user range: with a total of 1000 and users 10-980, tracks
        ' show 20-990.
        lblTrackCountRange_No.Text = String.Format("({0}-{1})", m_maxEntry - m_Max, m_maxEntry - m_Min)

        lblUserMinValue_No.Text = m_Min.ToString
        lblUserMaxValue_No.Text = m_Max.ToString
        ' Minimum is set before Maximum and Value is set last. TrackBar throws if the count read
        ' from DeviceData lies outside m_Min..m_Max.
        trbChangeArea.Minimum = m_Min
        trbChangeArea.Maximum = m_Max
        trbChangeArea.Value = m_WizardSetting.Device.DeviceData.Authentication.GetUserMaxEntryCount()

    End Sub

    Private Sub updateToData()
        ' The chosen user count is stored as text in AssignedAuthUser. The track share is not
        ' written here and stays derived from the total.
        m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = trbChangeArea.Value.ToString()


    End Sub


    Private Sub trbChangeArea_ValueChanged(sender As Object, e As EventArgs)

        Dim trb As TrackBar
        trb = CType(sender, TrackBar)
        Dim btnResult As Integer
        btnResult = trb.Value

        ' Detached while the clamp assigns trb.Value so that the assignment does not re-enter this
        ' handler, then reattached below.
        RemoveHandler trbChangeArea.ValueChanged, AddressOf trbChangeArea_ValueChanged

        If btnResult < m_Min Then
            btnResult = m_Min
            trb.Value = btnResult
        ElseIf btnResult > m_Max Then
            btnResult = m_Max
            trb.Value = btnResult
        End If


        lblUserAfterCount_No.Text = trbChangeArea.Value.ToString()
        ' The track count is whatever remains of the shared total after the users.
        lblTrackAfterCount_No.Text = (m_maxEntry - trbChangeArea.Value).ToString()


        AddHandler trbChangeArea.ValueChanged, AddressOf trbChangeArea_ValueChanged

        ' Next is enabled only when the new user count differs from the count before the change;
        ' the two are compared as label text.
        m_NextButtonEnable = Not lblUserBeforeCount_No.Text.Equals(lblUserAfterCount_No.Text)

        RaiseEvent OnButtonEnableChanged()
    End Sub

    ''' <summary>
    ''' ボタンの活性関連イベント
    ''' </summary>
    ''' <remarks></remarks>
    Public Event OnButtonEnableChanged() Implements IWizardPanel.OnButtonEnableChanged
End Class
End Namespace
