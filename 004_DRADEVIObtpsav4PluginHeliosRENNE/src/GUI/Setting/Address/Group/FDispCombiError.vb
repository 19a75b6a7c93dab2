' Counterpart of plugin 001's file of the same name, on V719 data.
Namespace GUI.Setting.Address.Group
    ''' <summary>
    ''' Which send modes may be mixed in one group address: a table with the modes as rows and
    ''' columns, each cell marked allowed when both modes belong to the same send group (scan:
    ''' e-mail and box; fax: fax, internet fax, IP address fax, SIP fax).
    ''' </summary>
    Public Class FDispCombiError
        Inherits System.Windows.Forms.Form

        Private Shared ReadOnly myModes As String() = {"Email", "Box", "Fax", "Ifax", "IPAddressFax", "SipFax"}
        Private Shared ReadOnly myScanModes As String() = {"Email", "Box"}

        Friend WithEvents pnlMain As Panel
        Friend WithEvents pnlSpread As TableLayoutPanel
        Friend WithEvents pnlButtons_No As Panel
        Friend WithEvents btnOK As Button
        Friend WithEvents ToolTip1 As ToolTip

        Public Sub New(ByVal objOwner As Form, ByVal objParameterInfo As CParameterInfo, ByVal objDeviceInfo As DataObjectV719.CDevice)
            MyBase.New()
            pnlMain = New Panel With {.Name = "pnlMain", .Dock = DockStyle.Fill}
            pnlSpread = New TableLayoutPanel With {.Name = "pnlSpread", .Dock = DockStyle.Fill, .ColumnCount = myModes.Length + 1, .RowCount = myModes.Length + 1, .CellBorderStyle = TableLayoutPanelCellBorderStyle.Single}
            pnlButtons_No = New Panel With {.Name = "pnlButtons_No", .Dock = DockStyle.Bottom, .Height = 40}
            btnOK = New Button With {.Name = "btnOK", .DialogResult = DialogResult.OK}
            ToolTip1 = New ToolTip
            pnlSpread.Controls.Add(New Label With {.Name = "lblSendMode", .AutoSize = True}, 0, 0)
            For intIndex As Integer = 0 To myModes.Length - 1
                pnlSpread.Controls.Add(New Label With {.Name = "lblColumn" & myModes(intIndex), .AutoSize = True}, intIndex + 1, 0)
                pnlSpread.Controls.Add(New Label With {.Name = "lblRow" & myModes(intIndex), .AutoSize = True}, 0, intIndex + 1)
                For intColumn As Integer = 0 To myModes.Length - 1
                    Dim blnAllowed As Boolean = (Array.IndexOf(myScanModes, myModes(intIndex)) >= 0) = (Array.IndexOf(myScanModes, myModes(intColumn)) >= 0)
                    pnlSpread.Controls.Add(New Label With {.Name = "lblItem" & myModes(intIndex) & myModes(intColumn), .AutoSize = True, _
                                                           .Text = If(blnAllowed, "o", "x")}, intColumn + 1, intIndex + 1)
                Next
            Next
            btnOK.SetBounds(476, 8, 108, 26)
            pnlButtons_No.Controls.Add(btnOK)
            pnlMain.Controls.Add(pnlSpread)
            Me.Controls.Add(pnlMain)
            Me.Controls.Add(pnlButtons_No)
            Me.Name = "FDispCombiError"
            Library.CFormUtility.SetFormStyle(Me, Library.CFormUtility.FormSizeType.Size_600_440, btnOK, btnOK, Nothing, ToolTip1, Nothing, objParameterInfo.HelpFolderPath, True)
            Library.CFormUtility.SetFormPosition(objOwner, Me)
        End Sub
    End Class
End Namespace
