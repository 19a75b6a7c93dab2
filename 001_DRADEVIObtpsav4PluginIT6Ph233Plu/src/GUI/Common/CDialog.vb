' Shows the shell's folder browser rooted at the network and returns the chosen item as text.
' GetNetworkFolder fills a BROWSE_INFO structure and calls the ANSI shell entry points declared
' below. It frees the item-ID lists it receives with CoTaskMemFree. The caller uses
' GET_NETWORK_FOLDER to choose whether files or computers are browsed. The result is the
' file-system path when the shell can give one and otherwise the display name. The Boolean return
' tells whether anything was chosen.
Option Explicit On
Option Strict On

Imports System.Runtime.InteropServices
Imports System.Text

Namespace GUI.Common

    ''' <summary>
    ''' 「ﾌｫﾙﾀﾞの参照」を表示するクラス
    ''' </summary>
    ''' <remarks></remarks>
    ''' <History Date="2009/08/04">
    ''' 新規作成
    ''' </History>
    Public Class CDialog

#Region "ネットワークフォルダ参照の定数"

        ' SHGetSpecialFolderLocation呼び出し時に使用
        ' CSIDA_*      = nFolder
        '  nFolder
        Private Const CSIDL_DESKTOP As Short = &H0I                        ' Win3.1ではファイルマネージャに含まれる
                                                                           '  Win4      Win3.1
        Private Const CSIDL_PROGRAMS As Short = &H2I
        Private Const CSIDL_CONTROLS As Short = &H3I                       ' Win4では[マイコンピュータ]にふくまれる
        Private Const CSIDL_PRINTERS As Short = &H4I                       '            プリントマネージャに含まれる
        Private Const CSIDL_PERSONAL As Short = &H5I
        Private Const CSIDL_FAVORITES As Short = &H6I
        Private Const CSIDL_STARTUP As Short = &H7I
        Private Const CSIDL_RECENT As Short = &H8I
        Private Const CSIDL_SENDTO As Short = &H9I
        Private Const CSIDL_BITBUCKET As Short = &HAI
        Private Const CSIDL_STARTMENU As Short = &HBI
        Private Const CSIDL_DESKTOPDIRECTORY As Short = &H10I              '             Win3.1にはない
        Private Const CSIDL_DRIVES As Short = &H11I
        ''' <summary>
        ''' This is the folder constant passed to SHGetSpecialFolderLocation here, so the network
        ''' becomes the root of the browse dialog.
        ''' </summary>
        Private Const CSIDL_NETWORK As Short = &H12I
        Private Const CSIDL_NETHOOD As Short = &H13I
        Private Const CSIDL_FONTS As Short = &H14I
        Private Const CSIDL_TEMPLATES As Short = &H15I

        ' ウインドウの構成を定数で定義
        Private Const BIF_RETURNONLYFSDIRS As Short = &H1S                 'フォルダのみを選択
        Private Const BIF_DONTGOBELOWDOMAIN As Short = &H2S                'ネットワーク階層を含まない
        Private Const BIF_STATUSTEXT As Short = &H4S
        Private Const BIF_RETURNFSANCESTORS As Short = &H8S
        ''' <summary>
        ''' Chosen when the caller asks for NETWORK_COMPUTER, or any value other than
        ''' NETWORK_FOLDER, so the dialog lets only computers be picked.
        ''' </summary>
        Private Const BIF_BROWSEFORCOMPUTER As Short = &H1000S             'コンピュータのみを選択
        Private Const BIF_BROWSEFORPRINTER As Short = &H2000S
        ''' <summary>
        ''' Chosen for NETWORK_FOLDER, so files are listed alongside folders in the dialog.
        ''' </summary>
        Private Const BIF_BROWSEINCLUDEFILES As Short = &H4000S            'ファイルの表示

#End Region

#Region "パブリック列挙体の定義"

        ''' <summary>
        ''' ネットワークフォルダの種類
        ''' </summary>
        ''' <remarks></remarks>
        ''' <History Date="2009/12/13">
        ''' </History>
        Public Enum GET_NETWORK_FOLDER
            ''' <summary>
            ''' Zero selects file-and-folder browsing. GetNetworkFolder treats every other value as
            ''' NETWORK_COMPUTER.
            ''' </summary>
            NETWORK_FOLDER = 0
            NETWORK_COMPUTER = 1
        End Enum

#End Region

#Region "パブリック関数の定義"

        ''' <summary>
        ''' ネットワークフォルダ参照画面表示処理
        ''' </summary>
        ''' <param name="strDialogExplanation">参照画面の説明</param>
        ''' <param name="lnghWnd">呼び出し元コントロールのｳｨﾝﾄﾞｳﾊﾝﾄﾞﾙ</param>
        ''' <param name="lngFC">ネットワークフォルダの種類</param>
        ''' <param name="strRet">選択された文字列</param>
        ''' <returns>True:成功  False:失敗</returns>
        ''' <remarks></remarks>
        ''' <History Date="2009/12/13">
        ''' ネットワークフォルダの選択処理を関数化
        ''' </History>
        Public Shared Function GetNetworkFolder(ByVal strDialogExplanation As String, _
                                                ByVal lnghWnd As Integer, _
                                                ByVal lngFC As GET_NETWORK_FOLDER, _
                                                ByRef strRet As String) As Boolean

            Dim udtBrowseInfo As BROWSE_INFO
            Dim lngitemIDList As Integer
            Dim lngRootIDList As Integer
            Dim strBuffer As String
            Dim strDisplayName As String
            Dim strPath As String
            Dim blnRet As Boolean

            udtBrowseInfo = New BROWSE_INFO()
            strBuffer = ""
            strDisplayName = ""
            strPath = ""
            blnRet = False


            ' Any exception from the shell calls or from marshaling is caught and reported as
            ' False. In that case strRet keeps whatever the caller passed in.
            Try
                udtBrowseInfo.hwndOwner = lnghWnd                          '呼び出し元コントロールのｳｨﾝﾄﾞｳﾊﾝﾄﾞﾙ

                '「フォルダの参照」ができます。
                SHGetSpecialFolderLocation(lnghWnd, CSIDL_NETWORK, lngRootIDList)
                ' The item-ID list written by SHGetSpecialFolderLocation becomes the dialog root.
                ' It is freed as soon as SHBrowseForFolder returns.
                udtBrowseInfo.pidlRoot = lngRootIDList                        'これはネットワークです。

                'ディスプレイ名を初期化
                udtBrowseInfo.pszDisplayName = New String(" "c, 255)
                udtBrowseInfo.lpszTitle = strDialogExplanation                'タイトル文字列

                If lngFC = GET_NETWORK_FOLDER.NETWORK_FOLDER Then
                    udtBrowseInfo.ulFlags = BIF_BROWSEINCLUDEFILES
                Else
                    udtBrowseInfo.ulFlags = BIF_BROWSEFORCOMPUTER
                End If
                ' No callback procedure and no callback data are supplied to the dialog.
                udtBrowseInfo.lpfn = 0
                udtBrowseInfo.lParam = 0
                'ＯＳ内部が参照に使っているイメージのインデックス。（閉じたフォルダアイコン、開いたフォルダアイコン）
                udtBrowseInfo.iImage = 0

                'ネットワーク選択
                lngitemIDList = SHBrowseForFolder(udtBrowseInfo)
                ' The root list is freed whether or not the user chose something, because the
                ' dialog has returned and no longer reads it.
                CoTaskMemFree(lngRootIDList)

                '未選択
                If lngitemIDList = 0 Then
                    ' Cancelling or closing the dialog yields a zero list. The function then
                    ' returns False and strRet is not assigned.
                    Return blnRet
                End If

                ' A fresh buffer is passed for the path. The call's return value is
                ' not checked; an empty path is detected by the test below.
                Dim sbPath As New StringBuilder(260)
                ' Writes the file-system path of the chosen item into sbPath. For items without
                ' such a path the builder stays empty, which leads to the display-name fallback
                ' below.
                SHGetPathFromIDList(lngitemIDList, sbPath)
                strDisplayName = sbPath.ToString()
                'CoTaskMemFreeを使って CoTaskMemAllocによって割り当てられたメモリを解放する
                CoTaskMemFree(lngitemIDList)

                '選択されたドライブ/フォルダのディスプレイ名、パス名を
                If udtBrowseInfo.pszDisplayName(0) = Chr(0) Then
                    ' A display name that starts with a null character counts as no name.
                    strBuffer = ""
                Else
                    strBuffer = udtBrowseInfo.pszDisplayName
                End If
                ' The path takes priority over the display name. For example, a chosen folder
                ' gives its path, while a computer, which has no file-system path, gives its
                ' display name.
                If strDisplayName = "" OrElse strDisplayName(0) = Chr(0) Then
                    strPath = ""
                Else
                    strPath = strDisplayName
                End If
                If strPath = "" Then
                    ' Both candidates are trimmed, so the 255 padding spaces of an unfilled
                    ' display name reduce to an empty string.
                    strRet = strBuffer.Trim()
                Else
                    strRet = strPath.Trim()
                End If

                blnRet = True

            Catch
                blnRet = False
            End Try

            Return blnRet

        End Function

#Region "DLL関数の定義"

        ''' <summary>
        ''' ネットワークのDLL
        ''' </summary>
        ''' <param name="pIDL"></param>
        ''' <param name="pszPath"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        <DllImport("shell32.dll", EntryPoint:="SHGetPathFromIDListA")> Private Shared Function SHGetPathFromIDList(ByVal pIDL As Integer, ByVal pszPath As String) As Integer
        End Function

        ''' <summary>
        ''' This StringBuilder overload is the one GetNetworkFolder calls. With CharSet.Ansi, the
        ''' path is copied into the builder, whose 260-character capacity bounds the result.
        ''' </summary>
        <DllImport("shell32.dll", EntryPoint:="SHGetPathFromIDListA", CharSet:=CharSet.Ansi)> Private Shared Function SHGetPathFromIDList(ByVal pIDL As Integer, ByVal pszPath As StringBuilder) As Integer
        End Function

        ''' <summary>
        ''' Item-ID list pointers are carried as Integer here and in BROWSE_INFO, so they are 32
        ''' bits wide.
        ''' </summary>
        <DllImport("shell32.dll", EntryPoint:="SHGetSpecialFolderLocation")> Private Shared Function SHGetSpecialFolderLocation(ByVal hwndOwner As Integer, ByVal nFolder As Integer, ByRef ppidl As Integer) As Integer
        End Function

        ''' <summary>
        ''' 2009/12/13
        ''' ネットワークのDLL
        ''' </summary>
        ''' <param name="lpBROWSEINFO"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        <DllImport("shell32.dll", EntryPoint:="SHBrowseForFolderA")> _
        Private Shared Function SHBrowseForFolder(ByRef lpBROWSEINFO As BROWSE_INFO) As Integer
        End Function

        ''' <summary>
        ''' 2009/12/13
        ''' ネットワークのDLL
        ''' </summary>
        ''' <param name="pv_Renamed"></param>
        ''' <remarks></remarks>
        <DllImport("ole32", EntryPoint:="CoTaskMemFree")> Private Shared Sub CoTaskMemFree(ByVal pv_Renamed As Integer)
        End Sub

#End Region

#Region "構造体の定義"
        ''' <summary>
        ''' ネットワークフォルダ参照のための構造体
        ''' </summary>
        ''' <remarks></remarks>
        ''' <History Date="2009/12/13">
        ''' </History>
        Private Structure BROWSE_INFO
            ''' <summary>
            ''' The layout is sequential and must follow the native BROWSEINFO field order, because
            ''' the structure is passed ByRef to SHBrowseForFolderA.
            ''' </summary>
            Dim hwndOwner As Integer
            Dim pidlRoot As Integer
            ''' <summary>
            ''' Marshaled as an ANSI string. GetNetworkFolder fills it with 255 spaces before the
            ''' call and reads it afterwards as the fallback result.
            ''' </summary>
            <MarshalAs(UnmanagedType.LPStr)> Dim pszDisplayName As String
            <MarshalAs(UnmanagedType.LPStr)> Dim lpszTitle As String
            ''' <summary>
            ''' Receives one of the Short BIF constants, widened to Integer.
            ''' </summary>
            Dim ulFlags As Integer
            Dim lpfn As Integer
            Dim lParam As Integer
            Dim iImage As Integer
        End Structure

#End Region

#End Region

    End Class

End Namespace
