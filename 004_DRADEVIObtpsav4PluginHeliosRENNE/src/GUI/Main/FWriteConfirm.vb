Imports System.Windows.Forms

Namespace GUI.Main
    ''' <summary>
    ''' 書込確認: asks before the edited settings are written to the device (toolbar Write). Shows
    ''' the target device like the load confirmation; when users or tracks are deleted with their
    ''' boxes (UserBoxDelete) it also shows that warning. OK starts the write.
    ''' </summary>
    Public Class FWriteConfirm
        Inherits FLoadConfirm

        Protected WithEvents lblBoxDeleteWarning As New Label
        Private myUserBoxDelete As Boolean

        Public Sub New(ByVal _HelpFolderPath As String)
            MyBase.New(_HelpFolderPath, "btnWrite")
            lblBoxDeleteWarning.Name = "lblBoxDeleteWarning"
            lblBoxDeleteWarning.SetBounds(16, 116, 372, 40)
            lblBoxDeleteWarning.ForeColor = System.Drawing.Color.Red
            lblBoxDeleteWarning.Text = Library.CResource.GetResource(Me.GetType().ToString() & ".lblBoxDeleteWarning", "", "")
            lblBoxDeleteWarning.Visible = False
            Me.Controls.Add(lblBoxDeleteWarning)
        End Sub

        ''' <summary>
        ''' True when the write deletes user boxes together with users or tracks: the warning is
        ''' shown.
        ''' </summary>
        Public Property UserBoxDelete() As Boolean
            Get
                Return myUserBoxDelete
            End Get
            Set(ByVal value As Boolean)
                myUserBoxDelete = value
                lblBoxDeleteWarning.Visible = value
            End Set
        End Property

    End Class
End Namespace
