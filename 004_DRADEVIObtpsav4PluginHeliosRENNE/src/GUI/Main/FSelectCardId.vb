Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports ECardType = DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ECardType

Namespace GUI.Main
    ''' <summary>
    ''' カード種別選択: when the device accepts more than one card type, the user picks the type the
    ''' card IDs being imported belong to. The list holds exactly the device's enabled card types;
    ''' CardType answers the chosen one as the file import library's card type.
    ''' </summary>
    Public Class FSelectCardId
        Inherits Form

        Protected WithEvents lblDetail As New Label
        Protected WithEvents lblCardType As New Label
        Protected WithEvents cmbCardType As New ComboBox
        Protected WithEvents btnOK As New Button
        Protected WithEvents btnCancel As New Button
        Protected ToolTip1 As New ToolTip
        Protected HelpProvider1 As New HelpProvider

        Public Sub New(ByVal objEnableCardTypeList As CEnableCardTypeList)
            Me.Name = "FSelectCardId"
            Me.ClientSize = New System.Drawing.Size(400, 150)
            lblDetail.Name = "lblDetail"
            lblDetail.SetBounds(8, 8, 384, 40)
            lblCardType.Name = "lblCardType"
            lblCardType.SetBounds(16, 60, 120, 20)
            cmbCardType.Name = "cmbCardType"
            cmbCardType.DropDownStyle = ComboBoxStyle.DropDownList
            cmbCardType.SetBounds(140, 56, 250, 21)
            btnOK.Name = "btnOK"
            btnOK.DialogResult = DialogResult.OK
            btnOK.SetBounds(170, 115, 108, 23)
            btnCancel.Name = "btnCancel"
            btnCancel.DialogResult = DialogResult.Cancel
            btnCancel.SetBounds(284, 115, 108, 23)
            Me.Controls.AddRange(New Control() {lblDetail, lblCardType, cmbCardType, btnOK, btnCancel})

            CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_400_180, btnOK, btnCancel, Nothing, ToolTip1, HelpProvider1, "", True)

            For Each objCardType As CEnableCardType In objEnableCardTypeList
                cmbCardType.Items.Add(objCardType.CardType)
            Next
            If cmbCardType.Items.Count > 0 Then
                cmbCardType.SelectedIndex = 0
            End If
            btnOK.Enabled = (cmbCardType.Items.Count > 0)
        End Sub

        ''' <summary>
        ''' The chosen card type. The device names several cards "Multiple", which the import library
        ''' calls Multi; the other names are the library's names.
        ''' </summary>
        Public ReadOnly Property CardType() As ECardType
            Get
                Dim strName As String = Convert.ToString(cmbCardType.SelectedItem)
                If strName = "Multiple" Then
                    Return ECardType.Multi
                End If
                Return DirectCast([Enum].Parse(GetType(ECardType), strName, True), ECardType)
            End Get
        End Property

    End Class
End Namespace
