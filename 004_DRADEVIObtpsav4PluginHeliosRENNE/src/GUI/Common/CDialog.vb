' Shows the Windows shell's folder-browse dialog rooted at the network neighbourhood and returns
' what the user picked. GetNetworkFolder fills a BROWSE_INFO record and passes it by reference to
' the ANSI SHBrowseForFolder entry point, which returns an ID list, or zero on cancel. It then
' converts that ID list to a file-system path with SHGetPathFromIDList and frees it with
' CoTaskMemFree. The text handed back is the path when one exists, otherwise the display name the
' shell wrote into the record. Success or failure comes back as a Boolean, and the chosen text
' comes back through a ByRef argument.
Imports System.Windows.Forms
Imports Microsoft.Win32

Namespace GUI.Common
''' <summary>
''' Windowsのフォルダ選択ダイアログ（ディレクトリ選択ダイアログ、Shellライクなダイアログ）を表示します
''' </summary>
Public Class CDialog

#Region " 定数 "

    ''' <summary>
    ''' Shell special-folder identifiers and browse flags. Of these, GetNetworkFolder uses only
    ''' CSIDL_NETWORK as the root, and BIF_BROWSEINCLUDEFILES or BIF_BROWSEFORCOMPUTER as the flags.
    ''' </summary>
    Private Const CSIDL_DESKTOP As Short = &H0S
    Private Const CSIDL_PROGRAMS As Short = &H2S
    Private Const CSIDL_CONTROLS As Short = &H3S
    Private Const CSIDL_PRINTERS As Short = &H4S
    Private Const CSIDL_PERSONAL As Short = &H5S
    Private Const CSIDL_FAVORITES As Short = &H6S
    Private Const CSIDL_STARTUP As Short = &H7S
    Private Const CSIDL_RECENT As Short = &H8S
    Private Const CSIDL_SENDTO As Short = &H9S
    Private Const CSIDL_BITBUCKET As Short = &HAS
    Private Const CSIDL_STARTMENU As Short = &HBS
    Private Const CSIDL_DESKTOPDIRECTORY As Short = &H10S
    Private Const CSIDL_DRIVES As Short = &H11S
    Private Const CSIDL_NETWORK As Short = &H12S
    Private Const CSIDL_NETHOOD As Short = &H13S
    Private Const CSIDL_FONTS As Short = &H14S
    Private Const CSIDL_TEMPLATES As Short = &H15S
    Private Const BIF_RETURNONLYFSDIRS As Short = &H1S
    Private Const BIF_DONTGOBELOWDOMAIN As Short = &H2S
    Private Const BIF_STATUSTEXT As Short = &H4S
    Private Const BIF_RETURNFSANCESTORS As Short = &H8S
    Private Const BIF_BROWSEFORCOMPUTER As Short = &H1000S
    Private Const BIF_BROWSEFORPRINTER As Short = &H2000S
    Private Const BIF_BROWSEINCLUDEFILES As Short = &H4000S

#End Region

#Region " 列挙型 "

    ''' <summary>
    ''' Chooses the dialog flags in GetNetworkFolder: NETWORK_FOLDER sets BIF_BROWSEINCLUDEFILES,
    ''' and NETWORK_COMPUTER sets BIF_BROWSEFORCOMPUTER.
    ''' </summary>
    Public Enum GET_NETWORK_FOLDER
        NETWORK_FOLDER = 0
        NETWORK_COMPUTER = 1
    End Enum

#End Region

#Region " API "

    ''' <summary>
    ''' ディレクトリ選択ダイアログを表示する
    ''' </summary>
    ''' <param name="lpBROWSEINFO">BROWSEINFO型の変数アドレス</param>
    ''' <returns>選択したフォルダを示すIDList</returns>
    ''' <remarks>取得先：pidlRoot</remarks>
    <System.Runtime.InteropServices.DllImport("shell32.dll", EntryPoint:="SHBrowseForFolderA")> _
    Private Shared Function SHBrowseForFolder(ByRef lpBROWSEINFO As BROWSE_INFO) As Integer
    End Function

    ''' <summary>
    ''' パスを取得
    ''' </summary>
    ''' <param name="pIDL">フォルダのIDList</param>
    ''' <param name="pszPath">選択したフォルダのパスを表示する場所のアドレス</param>
    ''' <returns>True:成功,False:失敗</returns>
    ''' <remarks></remarks>
    Private Declare Ansi Function SHGetPathFromIDList Lib "shell32.dll" Alias "SHGetPathFromIDListA" (ByVal pIDL As Integer, ByVal pszPath As String) As Integer

    ''' <summary>
    ''' ActiveX で割り当てられた メモリを解放する
    ''' </summary>
    ''' <param name="pv_Renamed"></param>
    ''' <remarks></remarks>
    <System.Runtime.InteropServices.DllImport("ole32", EntryPoint:="CoTaskMemFree")> _
    Private Shared Sub CoTaskMemFree(ByVal pv_Renamed As Integer)
    End Sub

#End Region

#Region " 構造体 "

    ''' <summary>
    ''' Passed by reference to native shell32, so the fields must keep this declaration order, which
    ''' is the sequential layout the native call reads. Handles and pointers are held as 32-bit
    ''' Integer fields, and reordering or resizing any field would shift the ones after it.
    ''' </summary>
    Private Structure BROWSE_INFO
        Dim hwndOwner As Integer                '表示するダイアログの親のウィンドウ
        Dim pidlRoot As Integer                 'ルートフォルダを示すIDList
        Dim pszDisplayName As String            '選択したフォルダを入れる変数アドレス
        Dim lpszTitle As String                 'ダイアログの上部に表示する文字列
        Dim ulFlags As Integer                  'ダイアログの表示状態を設定する組み合わせ定数
        Dim lpfn As Integer                     'BrowseCallBackProc関数のポインタ
        Dim lParam As Integer                   'BF_BROWSEFORDERコールバック関数に渡す値
        Dim iImage As Integer                   '選択されたフォルダのイメージ
    End Structure

#End Region

#Region " メソッド "

    ''' <summary>
    ''' フォルダー選択ダイアログを表示する
    ''' </summary>
    ''' <param name="strDialogExplanation">ダイアログの上部に表示する文字列</param>
    ''' <param name="lnghWnd">ダイアログの親のウィンドウ</param>
    ''' <param name="lngFC">該当フォルダーを指定</param>
    ''' <param name="strRet">選択したフォルダを入れる変数</param>
    ''' <returns>選択したフォルダパス</returns>
    ''' <remarks></remarks>
    Public Shared Function GetNetworkFolder(ByVal strDialogExplanation As String, ByVal lnghWnd As Integer, _
                                            ByVal lngFC As GET_NETWORK_FOLDER, ByRef strRet As String) As Boolean
        Dim uBrowseFormat As BROWSE_INFO = New BROWSE_INFO
        Dim IDList As Integer
        Dim tmppath As String
        Dim strSelName As String
        Dim strSelPath As String
        Dim bRet As Boolean = False

        Try

            With uBrowseFormat
                .hwndOwner = lnghWnd
                .pidlRoot = CSIDL_NETWORK
                ' The shell writes the display name into this buffer, so it must be pre-sized. 255
                ' spaces give it room for the name plus a terminating null.
                .pszDisplayName = Space(255)
                .lpszTitle = strDialogExplanation

                If lngFC = GET_NETWORK_FOLDER.NETWORK_FOLDER Then
                    .ulFlags = BIF_BROWSEINCLUDEFILES
                Else
                    .ulFlags = BIF_BROWSEFORCOMPUTER
                End If
                ' A zero callback pointer means no browse callback, and lParam is then unused.
                .lpfn = 0
                .lParam = 0
                .iImage = 0
            End With

            'フォルダー選択ダイアログボックスの表示
            IDList = SHBrowseForFolder(uBrowseFormat)

            'フォルダー選択ダイアログボックスでキャンセルのとき
            If IDList = 0 Then
                Return bRet
            End If

            'フォルダーパスの取得
            tmppath = Space(255)
            SHGetPathFromIDList(IDList, tmppath)

            'Allocate された変数の破棄
            CoTaskMemFree(IDList)

            ' A null first character means the shell wrote an empty display name.
            If uBrowseFormat.pszDisplayName.Chars(0) = Chr(0) Then
                strSelName = ""
            Else
                strSelName = uBrowseFormat.pszDisplayName
            End If

            If tmppath.Chars(0) = Chr(0) Then
                strSelPath = ""
            Else
                ' The whole buffer comes back: the path ends at the shell's null character.
                strSelPath = tmppath.Split(Chr(0))(0)
            End If

            ' The path wins when present. For example, picking a share gives a non-empty path,
            ' which is returned; picking a bare computer leaves the path empty, so the trimmed
            ' display name is returned instead.
            If strSelPath = "" Then
                strRet = strSelName.Trim()
            Else
                strRet = strSelPath.Trim()
            End If

            bRet = True

        Catch ex As Exception
            bRet = False
        End Try

        Return bRet
    End Function

#End Region
End Class
End Namespace
