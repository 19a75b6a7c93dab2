Namespace GUI.Setting.Address.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlIconListAddress
            Inherits System.Windows.Forms.UserControl

            'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
            <System.Diagnostics.DebuggerNonUserCode()> _
            Protected Overrides Sub Dispose(ByVal disposing As Boolean)
                If disposing _
				AndAlso Not (Me.components Is Nothing) Then

                    Me.components.Dispose()

                End If

                MyBase.Dispose(disposing)

            End Sub

            ' Windows フォーム デザイナーで必要です。
            Private components As System.ComponentModel.IContainer

            ' メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
            ' デザイナーを使用して変更できます。  
            ' コード エディターを使って変更しないでください。
            <System.Diagnostics.DebuggerStepThrough()> _
            Private Sub InitializeComponent()
                Me.components = New System.ComponentModel.Container()
                Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCtlIconListAddress))
                Me.imgSendMode = New System.Windows.Forms.ImageList(Me.components)
                Me.SuspendLayout()
                '
                'imgSendMode
                '
                Me.imgSendMode.ImageStream = CType(resources.GetObject("imgSendMode.ImageStream"), System.Windows.Forms.ImageListStreamer)
                Me.imgSendMode.TransparentColor = System.Drawing.Color.Transparent
                Me.imgSendMode.Images.SetKeyName(0, "")
                Me.imgSendMode.Images.SetKeyName(1, "")
                Me.imgSendMode.Images.SetKeyName(2, "")
                Me.imgSendMode.Images.SetKeyName(3, "")
                Me.imgSendMode.Images.SetKeyName(4, "")
                Me.imgSendMode.Images.SetKeyName(5, "")
                Me.imgSendMode.Images.SetKeyName(6, "")
                Me.imgSendMode.Images.SetKeyName(7, "")
                Me.imgSendMode.Images.SetKeyName(8, "")
                Me.imgSendMode.Images.SetKeyName(9, "")
                Me.imgSendMode.Images.SetKeyName(10, "")
                Me.imgSendMode.Images.SetKeyName(11, "")
                Me.imgSendMode.Images.SetKeyName(12, "")
                Me.imgSendMode.Images.SetKeyName(13, "")
                Me.imgSendMode.Images.SetKeyName(14, "")
                Me.imgSendMode.Images.SetKeyName(15, "")
                Me.imgSendMode.Images.SetKeyName(16, "")
                Me.imgSendMode.Images.SetKeyName(17, "")
                Me.imgSendMode.Images.SetKeyName(18, "")
                Me.imgSendMode.Images.SetKeyName(19, "")
                Me.imgSendMode.Images.SetKeyName(20, "")
                '
                'UCtlIconListAddress
                '
                Me.Name = "UCtlIconListAddress"
                Me.Size = New System.Drawing.Size(52, 36)
                Me.ResumeLayout(False)

            End Sub
            Friend WithEvents imgSendMode As System.Windows.Forms.ImageList

        End Class
End Namespace
