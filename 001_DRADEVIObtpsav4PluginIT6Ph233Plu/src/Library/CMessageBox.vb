Namespace Library
    ''' <summary>
    ''' メッセージボックス: messages whose text comes from CResource by key (…Msg) or is given as is
    ''' (…Natural, …Japanese, ShowSystemErrorMsg), shown with the plugin's title. With a log file,
    ''' each error shown is also appended to it.
    ''' </summary>
    Public Class CMessageBox

        Private m_Title As String
        Private m_LogFileName As String

        Public Sub New(ByVal strTitle As String, Optional ByVal strLogFileName As String = "")
            m_Title = strTitle
            m_LogFileName = strLogFileName
        End Sub

        ''' <summary>
        ''' エラー表示: resource text of strKey, then the detail on a line of its own.
        ''' </summary>
        Public Function ShowErrorMsg(ByVal strKey As String, Optional ByVal strDetail As String = "") As DialogResult
            Return ShowErrorMsg(Nothing, strKey, strDetail)
        End Function

        Public Function ShowErrorMsg(ByVal objOwner As IWin32Window, ByVal strKey As String, ByVal strDetail As String) As DialogResult
            Return Show(objOwner, JoinDetail(CResource.GetResource(strKey, "", strKey), strDetail), MessageBoxButtons.OK, MessageBoxIcon.Error, True)
        End Function

        ''' <summary>
        ''' エラー表示(詳細後置): the detail (e.g. the validator's format pattern) follows the text.
        ''' </summary>
        Public Function ShowErrorMsgBackDetail(ByVal strKey As String, Optional ByVal strDetail As String = "") As DialogResult
            Dim strText As String = CResource.GetResource(strKey, "", strKey)
            If strDetail <> "" Then
                strText &= " " & strDetail
            End If
            Return Show(Nothing, strText, MessageBoxButtons.OK, MessageBoxIcon.Error, True)
        End Function

        ''' <summary>
        ''' エラー表示(文言指定): the message is already composed by the caller.
        ''' </summary>
        Public Function ShowErrorMsgJapanese(ByVal strMessage As String, Optional ByVal strDetail As String = "") As DialogResult
            Return Show(Nothing, JoinDetail(strMessage, strDetail), MessageBoxButtons.OK, MessageBoxIcon.Error, True)
        End Function

        Public Function ShowSystemErrorMsg(ByVal strMessage As String) As DialogResult
            Return Show(Nothing, strMessage, MessageBoxButtons.OK, MessageBoxIcon.Error, True)
        End Function

        Public Function ShowYesNoMsg(ByVal strKey As String) As DialogResult
            Return Show(Nothing, CResource.GetResource(strKey, "", strKey), MessageBoxButtons.YesNo, MessageBoxIcon.Question, False)
        End Function

        Public Function ShowYesNoMsgNatural(ByVal strMessage As String) As DialogResult
            Return Show(Nothing, strMessage, MessageBoxButtons.YesNo, MessageBoxIcon.Question, False)
        End Function

        Public Function ShowConfirmMsg(ByVal strKey As String, ByVal enmButtons As MessageBoxButtons, ByVal strDetail As String) As DialogResult
            Return Show(Nothing, JoinDetail(CResource.GetResource(strKey, "", strKey), strDetail), enmButtons, MessageBoxIcon.Information, False)
        End Function

        Private Shared Function JoinDetail(ByVal strText As String, ByVal strDetail As String) As String
            If String.IsNullOrEmpty(strDetail) Then
                Return strText
            End If
            Return strText & Environment.NewLine & strDetail
        End Function

        Private Function Show(ByVal objOwner As IWin32Window, ByVal strText As String, ByVal enmButtons As MessageBoxButtons, ByVal enmIcon As MessageBoxIcon, ByVal blnError As Boolean) As DialogResult
            If blnError AndAlso m_LogFileName <> "" Then
                Try
                    IO.File.AppendAllText(m_LogFileName, DateTime.Now.ToString("yyyy/MM/dd HH:mm:ss") & vbTab & strText.Replace(Environment.NewLine, " ") & Environment.NewLine)
                Catch ex As Exception
                End Try
            End If
            If objOwner Is Nothing Then
                Return MessageBox.Show(strText, m_Title, enmButtons, enmIcon)
            End If
            Return MessageBox.Show(objOwner, strText, m_Title, enmButtons, enmIcon)
        End Function

    End Class
End Namespace
