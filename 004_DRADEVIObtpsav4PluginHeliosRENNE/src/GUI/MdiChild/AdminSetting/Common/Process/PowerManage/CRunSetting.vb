Option Explicit On
Option Strict On

Imports DRADEVIO.bt.psa.v4.DataObjectV719

Namespace GUI.MdiChild.AdminSetting.Common.Process.PowerManage
    ''' <summary>
    ''' [IP-1.aプラグイン化]実行設定管理情報出力クラス
    '''   コントロール群ではなく、単一のコントロールに対するクラス変更を行う
    ''' [Ver4.0]
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CRunSetting

        ''' <summary>
        ''' Casts without a type check. Anything other than an MfpRunSetting throws
        ''' InvalidCastException. Nothing passes through unchanged, so the caller's first member
        ''' access then fails.
        ''' </summary>
        Private Shared Function GetControlType(ByVal objControl As Windows.Forms.Control) As AdminSetting.PowerManage.MfpRunSetting
            Return DirectCast(objControl, AdminSetting.PowerManage.MfpRunSetting)
        End Function

        ''' <summary>
        ''' [IP-1.aプラグイン化]表示用の値を取得
        ''' </summary>
        ''' <param name="objControl">コントロール</param>
        ''' <param name="enmType">実行設定未使用コントロールの判断</param>
        ''' <returns>表示用の値</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayData(ByVal objControl As Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String

            Dim strResult As String = ""
            '未使用
            Return strResult

        End Function

        ''' <summary>
        ''' [IP-1.aプラグイン化]表示用テキストを取得
        ''' </summary>
        ''' <param name="objControl">コントロール</param>
        ''' <param name="enmType">実行設定未使用コントロールの判断</param>
        ''' <returns>表示用テキスト</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayValue(ByVal objControl As Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String

            Dim strResult As String = ""
            '未使用
            Return strResult

        End Function

        ''' <summary>
        ''' [IP-1.aプラグイン化]コントロール取得
        ''' </summary>
        ''' <param name="objControl">対象コントロール</param>
        ''' <param name="enmType">コントロール識別用</param>
        ''' <returns>取得コントロール</returns>
        ''' <remarks></remarks>
        Public Shared Function GetControl(ByVal objControl As Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As Windows.Forms.Control
            '未使用
            Return Nothing
        End Function

        ''' <summary>
        ''' [IP-1.aプラグイン化]デフォルト値取得
        ''' </summary>
        ''' <param name="objOriginalDeviceAdminSetting">比較用オブジェクト</param>
        ''' <param name="enmType">実行設定未使用コントロールの判断</param>
        ''' <param name="objControl">コントロール</param>
        ''' <returns>デフォルトの値</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting _
                                                , ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As Windows.Forms.Control) As String

            Dim strResult As String = ""
            '未使用
            Return strResult
        End Function

        ''' <summary>
        ''' [IP-1.aプラグイン化]表示項目
        ''' </summary>
        ''' <param name="objControl">対象オブジェクト</param>
        ''' <param name="enmType">実行設定未使用コントロールの判断</param>
        ''' <remarks></remarks>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting)

            '未使用

        End Sub

        ''' <summary>
        ''' [IP-1.aプラグイン化]GUI level to Object level
        ''' </summary>
        ''' <param name="objControl">設定対象コントロール</param>
        ''' <param name="objDeviceAdminSetting">値を格納するオブジェクト</param>
        ''' <remarks></remarks>
        Public Shared Sub GUIToObject(ByVal objControl As Windows.Forms.Control _
                                                  , ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)

            ' The run setting's values reach objDeviceAdminSetting through this method.
            Dim objRunSetting As AdminSetting.PowerManage.MfpRunSetting = GetControlType(objControl)
            ' The control writes its whole state into objDeviceAdminSetting in one call. No
            ' enmType is involved, so all run setting fields are written together.
            objRunSetting.GUIToObject(objDeviceAdminSetting)

        End Sub

        ''' <summary>
        ''' [IP-1.aプラグイン化]コントロール初期化
        ''' </summary>
        ''' <param name="objControl">初期設定対象コントロール</param>
        ''' <param name="objParameterInfo">上位インタフェース情報</param>
        ''' <remarks></remarks>
        Public Shared Sub InitControl(ByVal objControl As Windows.Forms.Control _
                                      , ByVal objParameterInfo As CParameterInfo)

        End Sub

        ''' <summary>
        ''' [IP-1.aプラグイン化]電力管理実行設定の入力チェック設定取得
        ''' </summary>
        ''' <param name="enmType">実行設定未使用コントロールの判断</param>
        ''' <returns>電力管理実行設定の場合、CDefineItemオブジェクト</returns>
        ''' <remarks></remarks>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem

            '未使用

            Return Nothing
        End Function
    End Class
End Namespace
