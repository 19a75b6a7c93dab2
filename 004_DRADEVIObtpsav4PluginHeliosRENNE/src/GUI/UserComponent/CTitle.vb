Imports System.Windows.Forms

Namespace GUI.UserComponent

    ''' <summary>
    ''' Title labels of the screens and item captions: panel title style, the item name read out of
    ''' a caption, the tooltip of an input and the mark of a required item.
    ''' </summary>
    Public Class CTitle

        ''' <summary>
        ''' Styles a screen's title panel: the screen name large and bold, the section title bold,
        ''' the detail text plain. Any label may be Nothing.
        ''' </summary>
        Public Shared Sub InitPanel(ByVal lblName As Control, Optional ByVal lblTitle As Control = Nothing, Optional ByVal lblDetail As Control = Nothing)
            If lblName IsNot Nothing Then
                lblName.Font = New Drawing.Font(lblName.Font.FontFamily, lblName.Font.Size + 2, Drawing.FontStyle.Bold)
            End If
            If lblTitle IsNot Nothing Then
                lblTitle.Font = New Drawing.Font(lblTitle.Font, Drawing.FontStyle.Bold)
            End If
            If lblDetail IsNot Nothing Then
                lblDetail.Font = New Drawing.Font(lblDetail.Font, Drawing.FontStyle.Regular)
            End If
        End Sub

        ''' <summary>
        ''' The item name of a caption: the access key "(&amp;X)" or "&amp;" and the required mark
        ''' are dropped, a trailing colon is kept.
        ''' </summary>
        Public Shared Function GetItemName(ByVal strCaption As String) As String
            Dim strName As String = If(strCaption, "")
            strName = System.Text.RegularExpressions.Regex.Replace(strName, "\(&.\)", "")
            strName = strName.Replace("&", "").Replace(Common.CConst.NECESSARY_MARK, "")
            Return strName.Trim()
        End Function

        ''' <summary>
        ''' Tooltip of an input: the default text with the item name in its {0}, or the item name
        ''' alone when the default has no place for it.
        ''' </summary>
        Public Shared Sub DispToolTip(ByVal objControl As Control, ByVal objToolTip As ToolTip, ByVal strItemName As String, ByVal strDefault As String)
            If objControl Is Nothing OrElse objToolTip Is Nothing Then Return
            Dim strName As String = GetItemName(strItemName)
            Dim strToolTip As String
            If Not String.IsNullOrEmpty(strDefault) AndAlso strDefault.Contains("{0}") Then
                strToolTip = String.Format(strDefault, strName)
            ElseIf String.IsNullOrEmpty(strDefault) Then
                strToolTip = strName
            Else
                strToolTip = strName & Environment.NewLine & strDefault
            End If
            objToolTip.SetToolTip(objControl, strToolTip)
            For Each child As Control In objControl.Controls
                objToolTip.SetToolTip(child, strToolTip)
            Next
        End Sub

        ''' <summary>
        ''' Marks the caption of a required item (one its define item says is necessary) with the
        ''' required mark, before the trailing colon; the mark is put once.
        ''' </summary>
        Public Shared Sub DispNecessary(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, ByVal objLabelTitle As Control)
            If objDefineItem Is Nothing OrElse objLabelTitle Is Nothing Then Return
            If Not objDefineItem.Necessary Then Return
            Dim strText As String = objLabelTitle.Text
            If strText.Contains(Common.CConst.NECESSARY_MARK) Then Return
            If strText.EndsWith(":") Then
                objLabelTitle.Text = strText.Insert(strText.Length - 1, Common.CConst.NECESSARY_MARK)
            Else
                objLabelTitle.Text = strText & Common.CConst.NECESSARY_MARK
            End If
        End Sub

    End Class

End Namespace
