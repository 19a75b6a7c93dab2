Imports System.Windows.Forms

Namespace Library
''' <summary>
''' Message boxes of the plugin. A message is given by its resource key (read through CResource)
''' unless the method says it takes the text itself; the caption is the title given at creation.
''' </summary>
Public Class CMessageBox

    Private m_Title As String
    Private m_LogFile As String

    Public Sub New(ByVal strTitle As String)
        Me.New(strTitle, "")
    End Sub

    ''' <summary>
    ''' strLogFile names the log a load or write wrote, shown under an error message.
    ''' </summary>
    Public Sub New(ByVal strTitle As String, ByVal strLogFile As String)
        m_Title = If(strTitle, "")
        m_LogFile = If(strLogFile, "")
    End Sub

    Private Shared Function FormatText(ByVal strText As String, ByVal ParamArray args() As Object) As String
        If args Is Nothing OrElse args.Length = 0 OrElse strText.IndexOf("{") < 0 Then Return strText
        Return String.Format(strText, args)
    End Function

    Private Shared Function AddDetail(ByVal strText As String, ByVal strDetail As String) As String
        If String.IsNullOrEmpty(strDetail) Then Return strText
        Return strText & Environment.NewLine & Environment.NewLine & strDetail
    End Function

    Private Function Show(ByVal owner As IWin32Window, ByVal strText As String, ByVal buttons As MessageBoxButtons, _
                          ByVal icon As MessageBoxIcon, ByVal defaultButton As MessageBoxDefaultButton) As DialogResult
        If owner Is Nothing Then
            Return MessageBox.Show(strText, m_Title, buttons, icon, defaultButton)
        End If
        Return MessageBox.Show(owner, strText, m_Title, buttons, icon, defaultButton)
    End Function

    ''' <summary>Error message of a resource key, with a detail text below it.</summary>
    Public Function ShowErrorMsg(ByVal strResource As String, Optional ByVal strDetail As String = "") As DialogResult
        Return Show(Nothing, AddDetail(AddDetail(CResource.GetResource(strResource), strDetail), LogText()), _
                    MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
    End Function

    Public Function ShowErrorMsg(ByVal owner As IWin32Window, ByVal strResource As String) As DialogResult
        Return Show(owner, AddDetail(CResource.GetResource(strResource), LogText()), _
                    MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
    End Function

    ''' <summary>Error message of a resource key, with the log file a load or write wrote.</summary>
    Public Function ShowErrorMsgEx(ByVal owner As IWin32Window, ByVal strResource As String, ByVal strLogFile As String) As DialogResult
        Dim strLog As String = ""
        If Not String.IsNullOrEmpty(strLogFile) Then
            strLog = FormatText(CResource.GetResource("Message_LogFile"), strLogFile)
        End If
        Return Show(owner, AddDetail(CResource.GetResource(strResource), strLog), _
                    MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
    End Function

    ''' <summary>Error message of a resource key whose {0} is filled with strFormatValue.</summary>
    Public Function ShowErrorMsgBackDetail(ByVal strResource As String, Optional ByVal strFormatValue As String = "") As DialogResult
        Dim strText As String = CResource.GetResource(strResource)
        If Not String.IsNullOrEmpty(strFormatValue) Then strText = FormatText(strText, strFormatValue)
        Return Show(Nothing, strText, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
    End Function

    ''' <summary>Error message of a text already made (not a key).</summary>
    Public Function ShowErrorMsgJapanese(ByVal strText As String, Optional ByVal strDetail As String = "") As DialogResult
        Return Show(Nothing, AddDetail(strText, strDetail), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
    End Function

    ''' <summary>Error message of a text already made (not a key), for failures of the system.</summary>
    Public Function ShowSystemErrorMsg(ByVal strText As String) As DialogResult
        Return Show(Nothing, strText, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
    End Function

    Public Function ShowYesNoMsg(ByVal strResource As String) As DialogResult
        Return Show(Nothing, CResource.GetResource(strResource), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
    End Function

    Public Function ShowYesNoMsgDefaultNo(ByVal strResource As String) As DialogResult
        Return Show(Nothing, CResource.GetResource(strResource), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
    End Function

    ''' <summary>Yes/No question of a text already made (not a key).</summary>
    Public Function ShowYesNoMsgNatural(ByVal strText As String) As DialogResult
        Return Show(Nothing, strText, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
    End Function

    ''' <summary>Message of a resource key with the given buttons, captioned with the product (the title).</summary>
    Public Function ShowMsgWithProduct(ByVal strResource As String, ByVal buttons As MessageBoxButtons) As DialogResult
        Return Show(Nothing, CResource.GetResource(strResource), buttons, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
    End Function

    Public Function ShowConfirmMsg(ByVal strResource As String, ByVal buttons As MessageBoxButtons, ByVal strDetail As String) As DialogResult
        Return Show(Nothing, AddDetail(CResource.GetResource(strResource), strDetail), buttons, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
    End Function

    ''' <summary>Information of a resource key whose {0}, {1}, ... are filled with args.</summary>
    Public Function ShowConfirmMessage(ByVal strResource As String, ByVal ParamArray args() As Object) As DialogResult
        Return Show(Nothing, FormatText(CResource.GetResource(strResource), args), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
    End Function

    Public Function ShowUpdateConfirmMsg(ByVal strResource As String) As DialogResult
        Return Show(Nothing, CResource.GetResource(strResource), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
    End Function

    ''' <summary>Information of a text already made (not a key).</summary>
    Public Function ShowDetailMsg(ByVal owner As IWin32Window, ByVal strText As String) As DialogResult
        Return Show(owner, strText, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
    End Function

    ''' <summary>Warning that intCount entries could not be written.</summary>
    Public Function ShowFailedItemCountMsg(ByVal owner As IWin32Window, ByVal intCount As Integer) As DialogResult
        Return Show(owner, FormatText(CResource.GetResource("Message_WriteFailedItemCount"), intCount), _
                    MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
    End Function

    Private Function LogText() As String
        If m_LogFile = "" Then Return ""
        Return FormatText(CResource.GetResource("Message_LogFile"), m_LogFile)
    End Function

End Class
End Namespace
