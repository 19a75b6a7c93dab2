' Lets an administrator turn a custom icon on or off and pick the icon image, with a preview in a
' picture box, and returns the setting as a flag, icon data and a format. Icon data is kept as a
' string: raw SVG text when the format is "SVG", otherwise Base64 of PNG or BMP bytes. SetData
' loads a stored value and snapshots it, and the file dialog replaces the current data. GetData,
' GetValue and GetText read the edited state, or the snapshot when the control is disabled.
' InitControl must run first so that messages, parameter info and the spread mode are set before
' GetText or the dialog use them.
Imports System.IO
Imports System.Text
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common.CConst
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports System.Drawing.Imaging

Namespace GUI.MdiChild.AdminSetting.UserControl
    ''' <summary>
    ''' Two sets of state are kept. The live edit is the checkbox, myIconData, myIconDataFormat and
    ''' myIconDataBin. The snapshot from SetData is myInitCheck, myInitValue and
    ''' myInitIconDataFormat. Me.Enabled decides which set GetData and GetValue report.
    ''' </summary>
    Public Class UCtlAdminRegAppIconSetting
        Inherits System.Windows.Forms.UserControl

#Region " ﾌｨｰﾙﾄﾞ定義 "

        ''' <summary>ユーザーコントロール用パラメータ情報</summary>
        Private myParameterInfo As CParameterInfo

        ''' <summary>表示メッセージ(有効)</summary>
        Private myEnableMessage As String = ""

        ''' <summary>表示メッセージ(無効)</summary>
        Private myDisableMessage As String = ""

        ''' <summary>表示メッセージ(ファイル形式)</summary>
        Private myIconDataFormat As String = ""

        ''' <summary>アイコンデータサイズ過大メッセージ</summary>
        Private mySizeOverErrMessage As String = ""

        ''' <summary>アウトオブメモリーメッセージ</summary>
        Private myOutMemErrMessage As String = ""

        ''' <summary>選択アイコンファイルダウンロード時のファイルフォーマット</summary>
        Private myFilter As String = ""

        ''' <summary>選択アイコンファイルダウンロード時の初期表示フィルタ位置</summary>
        Private myFilterIndex As String = "2"

        ''' <summary>SVGデータサイズ過大メッセージ</summary>
        Private mySizeOverErrMessageSVG As String = ""

        ''' <summary>スプレッド表示区分</summary>
        Private myDispSpread As GUI.MdiChild.AdminSetting.Common.CConst.DoDispValueOnSpread

        ''' <summary>初期表示時アイコンデータフォーマット</summary>
        Private myInitIconDataFormat As String

        ''' <summary>アイコンデータ</summary>
        Private myIconData As String

        ''' <summary>初期表示時カスタムアイコンを使用する</summary>
        Private myInitCheck As Boolean

        ''' <summary>初期表示時カスタムアイコンデータ</summary>
        Private myInitValue As String

        ''' <summary>アイコンデータ</summary>
        Private myIconDataBin As MemoryStream

        ''' <summary>
        ''' データ変更イベント
        ''' </summary>
        Public Event DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

#End Region

        Public Sub New()
            InitializeComponent()
        End Sub

#Region " プロパティ "

        ''' <summary>
        ''' チェックボックス名
        ''' </summary>
        Public Property TitleText() As String
            Get
                Return Me.chkCustomIcon_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.chkCustomIcon_Acs.Text = Value
            End Set
        End Property

        ''' <summary>
        ''' 詳細テキスト
        ''' </summary>
        Public Property HelpText() As String
            Get
                Return Me.lblDetail.Text
            End Get
            Set(ByVal Value As String)
                Me.lblDetail.Text = Value
            End Set
        End Property

#End Region

#Region " IAdminSetting実装 "

        ''' <summary>
        ''' 設定値表示
        ''' </summary>
        ''' <param name="_Checked">カスタムアイコンを使用する</param>
        ''' <param name="_Value">アイコンデータ</param>
        ''' <param name="_IconFormat">アイコンデータフォーマット</param>
        ''' <param name="blnError">エラー判定</param>
        ''' <remarks>
        ''' - 引数の値を コントロールに格納します。
        ''' </remarks>
        Public Sub SetData(ByVal _Checked As Boolean, ByVal _Value As String, ByVal _IconFormat As String, ByRef blnError As Boolean)
            ' blnError starts False so that only a failed decode in the Try below reports an
            ' error; an empty or Nothing value is not an error.
            blnError = False

            ' Setting Checked can fire CheckedChanged, which runs SetEnable and raises DataChanged
            ' before the new icon is loaded; the SetEnable call at the end brings the controls and
            ' preview in line with the new data.
            Me.chkCustomIcon_Acs.Checked = _Checked
            'アイコンデータ有(非空)の場合
            If _Value IsNot Nothing AndAlso _Value.Length > 0 Then
                Try
                    'アイコンデータの拡張子がsvgのとき
                    If "SVG".Equals(_IconFormat) Then
                        ' SVG data is the markup itself, which is parsed and rendered to a bitmap
                        ' for the preview.
                        Dim doc As Svg.SvgDocument = Svg.SvgDocument.FromSvg(Of Svg.SvgDocument)(_Value)
                        Me.IconPictureBox.Image = doc.Draw
                        myIconDataFormat = "SVG"
                    Else
                        ' Other formats are Base64 image bytes. The stream is kept in
                        ' myIconDataBin because Image.FromStream needs its stream to stay open for
                        ' as long as the image is used.
                        myIconDataBin = New MemoryStream(System.Convert.FromBase64String(_Value))
                        Me.IconPictureBox.Image = Image.FromStream(myIconDataBin)
                        ' An empty format marks Base64 image data, which SetEnable uses to choose
                        ' Base64 decoding over SVG parsing.
                        myIconDataFormat = ""
                    End If
                    myIconData = _Value
                Catch
                    ' On a decode or parse failure the live icon is cleared and blnError tells the
                    ' caller. The snapshot below still records the original _Value and format, so
                    ' a disabled control reports the stored value unchanged.
                    myIconDataBin = New MemoryStream()
                    Me.IconPictureBox.Image = Nothing
                    myIconData = ""
                    blnError = True
                End Try
            Else
                '空の場合、myIconDataをそのまま代入する
                myIconData = _Value
            End If

            ' 初期表示時の値を保持
            myInitCheck = _Checked
            ' These snapshot values are what GetData and GetValue return while the control is
            ' disabled, whatever was edited since.
            myInitValue = _Value
            myInitIconDataFormat = _IconFormat
            ' SetEnable runs last so the button, group box and preview match the final checkbox
            ' state and the newly loaded data.
            SetEnable()
        End Sub

        ''' <summary>
        ''' 設定値取得
        ''' </summary>
        ''' <param name="_Checked">カスタムアイコンを使用する</param>
        ''' <param name="_Value">アイコンデータ</param>
        ''' <param name="_IconFormat">アイコンデータのフォーマット</param>
        ''' <remarks> - コントロールに格納されている値を、引数に格納します。</remarks>
        Public Sub GetData(ByRef _Checked As Boolean, ByRef _Value As String, ByRef _IconFormat As String)
            ' While enabled, the live edit is reported. While disabled, the snapshot from SetData
            ' is returned, so edits made before disabling are not passed back.
            If Me.Enabled Then
                _Checked = Me.chkCustomIcon_Acs.Checked
                _Value = Me.myIconData
                _IconFormat = Me.myIconDataFormat
            Else
                _Checked = Me.myInitCheck
                _Value = Me.myInitValue
                _IconFormat = Me.myInitIconDataFormat
            End If
        End Sub

        ''' <summary>
        ''' スプレッドの表示メッセージを返す
        ''' </summary>
        ''' <returns>表示メッセージ制御が許可されている場合、スプレッドの表示メッセージを返す。</returns>
        ''' <remarks>- 表示許可条件</remarks>
        Public Function GetText() As String
            ' Display text is produced when the control is enabled or when
            ' CConst.GetDoDispValueOnSpread returns True for myDispSpread. Otherwise the
            ' no-setting message from myParameterInfo is used, which requires InitControl to have
            ' set it.
            If Me.Enabled Or GUI.MdiChild.AdminSetting.Common.CConst.GetDoDispValueOnSpread(myDispSpread) Then
                Return GetDispMessage(Me.chkCustomIcon_Acs.Checked)
            Else
                Return myParameterInfo.GetNoSettingMessage
            End If
        End Function

        ''' <summary>
        ''' 設定値レジストリ格納用設定値文字列作成
        ''' </summary>
        ''' <param name="_Checked">カスタムアイコンを使用する</param>
        ''' <returns>設定値レジストリ格納用文字列</returns>
        ''' <remarks></remarks>
        Public Function CreateValueList(ByVal _Checked As Boolean, ByVal _Value As String) As String
            ' With spread mode Yes, the result is built from display messages rather than the
            ' flag. Checked with value "abc" gives the enable message followed by ",abc";
            ' unchecked gives only the disable message, with no value. In any other mode the flag
            ' is written as text, e.g. "True,abc" or "False,abc".
            If myDispSpread = DoDispValueOnSpread.Yes Then
                If _Checked Then
                    Return myEnableMessage & "," & _Value
                Else
                    Return myDisableMessage
                End If
            Else
                Return Convert.ToString(_Checked) & "," & _Value
            End If
        End Function

        ''' <summary>
        ''' 表示メッセージを返す
        ''' </summary>
        ''' <param name="blnEnable">カスタムアイコンを使用する</param>
        ''' <returns>表示メッセージ</returns>
        ''' <remarks></remarks>

        Private Function GetDispMessage(ByVal blnEnable As Boolean) As String
            ' A checked box with no icon data still returns the disable message, so
            ' checked-but-empty reads the same as unchecked.
            If blnEnable Then
                '使用する場合
                If myIconData Is Nothing OrElse myIconData.Length = 0 Then
                    ' データがない場合は[否]として返す
                    Return myDisableMessage
                Else
                    Return myEnableMessage
                End If
            Else
                '使用しない場合、常に[否]を返す
                Return myDisableMessage
            End If
        End Function

        ''' <summary>
        ''' 設定値レジストリ格納用設定値文字列取得
        ''' </summary>
        ''' <returns>設定値レジストリ格納用文字列</returns>
        ''' <remarks></remarks>
        Public Function GetValue() As String
            ' Follows the same live-versus-snapshot rule as GetData. The string comes from
            ' CreateValueList, so its shape depends on myDispSpread.
            If Me.Enabled Then
                Return Me.CreateValueList(Me.chkCustomIcon_Acs.Checked, Me.myIconData)
            Else
                Return Me.CreateValueList(Me.myInitCheck, Me.myInitValue)
            End If
        End Function

        ''' <summary>
        ''' コントロール初期化
        ''' </summary>
        ''' <param name="strEnableMessage">表示メッセージ(有効)</param>
        ''' <param name="strDesableMessage">表示メッセージ(無効)</param>
        ''' <param name="strSizeOverErrMessage">アイコンデータサイズ過大メッセージ</param>
        ''' <param name="strSizeOverErrMessageSVG">SVGデータサイズ過大メッセージ</param>
        ''' <param name="strOutMemErrMessage">アウトオブメモリーメッセージ</param>
        ''' <param name="strFilter">選択アイコンファイルダウンロード時のファイルフォーマット</param>
        ''' <param name="strFilterIndex">選択アイコンファイルダウンロード時の初期表示フィルタ位置</param>
        ''' <remarks></remarks>
        Public Sub InitControl(ByVal strEnableMessage As String, _
                               ByVal strDesableMessage As String, _
                               ByVal strSizeOverErrMessage As String, _
                               ByVal strSizeOverErrMessageSVG As String, _
                               ByVal strOutMemErrMessage As String, _
                               ByVal strFilter As String, _
                               ByVal strFilterIndex As String, _
                               ByVal objDefineItem As CDefineItem, _
                               ByRef objToolTip As System.Windows.Forms.ToolTip, _
                               ByVal objParameterInfo As CParameterInfo, _
                      Optional ByVal enmDispSpread As GUI.MdiChild.AdminSetting.Common.CConst.DoDispValueOnSpread = DoDispValueOnSpread.Yes)

            ' Each message, the filter and the filter index are replaced only when a non-Nothing
            ' argument is given. Nothing leaves the field default: an empty string, or "2" for the
            ' filter index.
            If Not strEnableMessage Is Nothing Then
                myEnableMessage = strEnableMessage
            End If
            If Not strDesableMessage Is Nothing Then
                myDisableMessage = strDesableMessage
            End If
            If Not strSizeOverErrMessage Is Nothing Then
                mySizeOverErrMessage = strSizeOverErrMessage
            End If
            If Not strSizeOverErrMessageSVG Is Nothing Then
                mySizeOverErrMessageSVG = strSizeOverErrMessageSVG
            End If
            If Not strOutMemErrMessage Is Nothing Then
                myOutMemErrMessage = strOutMemErrMessage
            End If
            If Not strFilter Is Nothing Then
                myFilter = strFilter
            End If
            If Not strFilterIndex Is Nothing Then
                myFilterIndex = strFilterIndex
            End If

            myParameterInfo = objParameterInfo
            ' When the argument is omitted, enmDispSpread defaults to Yes, which makes
            ' CreateValueList emit display messages.
            myDispSpread = enmDispSpread

            Call GUI.UserComponent.CCheckBox.InitControl(Me.chkCustomIcon_Acs, objToolTip)
        End Sub

#End Region

#Region " プライベートメソッド "


        ''' <summary>
        ''' カスタムアイコンを使用する　チェックボックス変更時
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub chkCustomIcon_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCustomIcon_Acs.CheckedChanged
            ' SetEnable runs before DataChanged so listeners see the controls and preview already
            ' matching the new checkbox state.
            SetEnable()
            RaiseEvent DataChanged(Me, e)
        End Sub

        ''' <summary>
        ''' Enabled状態切り替え
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub SetEnable()
            ' Unchecking only clears the preview. myIconData is kept, so checking again redraws
            ' the same icon from it.
            If Not chkCustomIcon_Acs.Checked Then
                '使用しない場合
                Button_SelectIcon.Enabled = False
                GroupBox1.Enabled = False
                IconPictureBox.Enabled = False
                IconPictureBox.Image = Nothing
            Else
                '使用する場合
                Button_SelectIcon.Enabled = True
                GroupBox1.Enabled = True
                IconPictureBox.Enabled = True

                If Not myIconData Is Nothing AndAlso myIconData.Length > 0 Then
                    '使用する場合かつデータ有の場合は、画像を表示する
                    If "SVG".Equals(myIconDataFormat) Then
                        Dim doc As Svg.SvgDocument = Svg.SvgDocument.FromSvg(Of Svg.SvgDocument)(myIconData)
                        Me.IconPictureBox.Image = doc.Draw
                    Else
                        myIconDataBin = New MemoryStream(System.Convert.FromBase64String(myIconData))
                        Me.IconPictureBox.Image = Image.FromStream(myIconDataBin)
                    End If
                End If
            End If

        End Sub

        ''' <summary>
        ''' アイコンファイル選択ボタン押下処理
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub Button_SelectIcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SelectIcon.Click
            ' DataChanged fires only when a file was chosen and loaded. A cancelled dialog, or any
            ' error shown in a message box, leaves it unraised.
            If Me.GetDiarogIconFiles() Then
                RaiseEvent DataChanged(Me, e)
            End If
        End Sub

        '''****************************************************************
        ''' <summary>
        ''' アイコンファイル選択処理
        ''' </summary>
        ''' <returns>
        ''' 選択成功 : "True"
        ''' 選択失敗 : "False"
        ''' </returns>
        '''****************************************************************
        Private Function GetDiarogIconFiles() As Boolean
            'アイコンデータ作業領域
            Dim sngWorkSize As Long = 3 * 1024 * 1024           '作業領域
            ' Size limits: SVG files may be at most 65,535 bytes (64 × 1024 − 1), and other images
            ' at most 3,145,728 bytes (3 × 1024 × 1024, from sngWorkSize).
            Dim sngAmendSize As Long = 64 * 1024 - 1           '補正領域
            Dim blnResult As Boolean = False
            Dim intFilterIndexCheck As Integer = 0

            ''ファイル選択
            Dim openFileDlg As OpenFileDialog = New OpenFileDialog()

            openFileDlg.FileName = ""        '初期選択ファイル名
            openFileDlg.Filter = myFilter    '対象ファイルフィルタ
            ' FilterIndex is 1-based, so the default "2" starts on the second filter entry. A
            ' value that does not parse as an integer leaves the dialog's own default.
            If (Integer.TryParse(myFilterIndex, intFilterIndexCheck)) Then
                openFileDlg.FilterIndex = intFilterIndexCheck    '選択ファイル初期位置
            End If
            ' RestoreDirectory makes the dialog put the process's current directory back after it
            ' closes.
            openFileDlg.RestoreDirectory = True       '前回ディレクトリを記録

            openFileDlg.CheckFileExists = True        'ファイル存在チェック
            openFileDlg.CheckPathExists = True        'フォルダ存在チェック

            If (openFileDlg.ShowDialog() = DialogResult.OK) Then
                'アイコンデータ作業領域
                Try
                    Dim strExtension As String = String.Empty
                    strExtension = System.IO.Path.GetExtension(openFileDlg.FileName)
                    Dim objFileInfo As FileInfo = New FileInfo(openFileDlg.FileName)
                    Dim lngFileSize As Long = objFileInfo.Length '取得ファイルサイズ
                    Dim objImage As System.Drawing.Image
                    'SVGファイルの場合
                    If (strExtension.ToLower().Equals(".svg")) Then
                        If (lngFileSize > sngAmendSize) Then
                            '選択したファイルのサイズが65,535を超えている場合
                            Throw New System.ApplicationException(mySizeOverErrMessageSVG)
                        End If
                        objImage = Svg.SvgDocument.Open(openFileDlg.FileName).Draw()
                        myIconDataFormat = "SVG"
                    Else
                        If (lngFileSize > sngWorkSize) Then
                            '選択したファイルのサイズが3Mbyte超えている場合
                            Throw New System.ApplicationException(mySizeOverErrMessage)
                        End If
                        ' Image.FromFile raises OutOfMemoryException for a file that is not a
                        ' valid image, and the first Catch below turns that into the out-of-memory
                        ' message.
                        objImage = System.Drawing.Image.FromFile(openFileDlg.FileName)
                        myIconDataFormat = ""
                    End If

                    'ユーザーアイコン（24bitカラーのBMP/PNGファイルに変換）
                    Dim boxBmp As Bitmap = New Bitmap(64, 80, PixelFormat.Format24bppRgb)
                    ' Every source image is stretched to a fixed 64 × 80, 24-bit bitmap, ignoring
                    ' its aspect ratio. This bitmap becomes the stored data only for non-SVG
                    ' files.
                    Dim boxGrpx As Graphics = Graphics.FromImage(boxBmp)
                    boxGrpx.DrawImage(objImage, 0, 0, 64, 80)
                    objImage.Dispose()
                    boxGrpx.Dispose()
                    '拡張子がない場合は、bmpに統一する
                    If (String.IsNullOrEmpty(strExtension)) Then
                        ' A file with no extension is treated as BMP. Any extension other than
                        ' .png or .svg, such as .jpg, is also saved as BMP.
                        strExtension = ".bmp"
                    End If
                    If (strExtension.ToLower().Equals(".png")) Then
                        'iconデータをストリームに流し込み
                        myIconDataBin = New MemoryStream()
                        boxBmp.Save(myIconDataBin, ImageFormat.Png) ' PNG
                        boxBmp.Dispose()
                        '表示領域へアイコン表示
                        Me.IconPictureBox.Image = Image.FromStream(myIconDataBin)
                    ElseIf strExtension.ToLower().Equals(".svg") Then
                        'SVG
                        boxBmp.Dispose()
                        ' For SVG the 64 × 80 bitmap is discarded, and the preview is a full
                        ' rendering of the file, opened again.
                        Dim svgDocument As Svg.SvgDocument = Svg.SvgDocument.Open(openFileDlg.FileName)
                        Me.IconPictureBox.Image = svgDocument.Draw
                    Else
                        'iconデータをストリームに流し込み
                        myIconDataBin = New MemoryStream()
                        boxBmp.Save(myIconDataBin, ImageFormat.Bmp) ' BMP
                        boxBmp.Dispose()
                        '表示領域へアイコン表示
                        Me.IconPictureBox.Image = Image.FromStream(myIconDataBin)
                    End If
                    If strExtension.ToLower().Equals(".svg") Then
                        ' SVG is stored as the file's text. Other images are stored as Base64 of
                        ' the PNG or BMP bytes just written to myIconDataBin, not of the original
                        ' file.
                        myIconData = File.ReadAllText(openFileDlg.FileName)
                    Else
                        myIconData = System.Convert.ToBase64String(myIconDataBin.ToArray())
                    End If
                    blnResult = True
                Catch ex As OutOfMemoryException
                    'アウトオブメモリーエラーの場合
                    MessageBox.Show(myOutMemErrMessage, myParameterInfo.MessageBoxTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Catch ex2 As ApplicationException
                    'アイコンサイズ過大エラーの場合
                    MessageBox.Show(ex2.Message, myParameterInfo.MessageBoxTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Catch ex As Exception
                    ' Any other failure shows the exception's own message. In every Catch,
                    ' blnResult stays False.
                    MessageBox.Show(ex.Message, myParameterInfo.MessageBoxTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End Try
            End If

            If openFileDlg IsNot Nothing Then
                openFileDlg.Dispose()
            End If

            Return blnResult
        End Function

#End Region
    End Class
End Namespace
