Namespace GUI.Setting.Authentication.UserControl
    Partial Class UCtlIconListAuth
        Inherits System.Windows.Forms.UserControl

        'UserControl はコンポーネント コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub

        '必要。コンポーネント デザイナで必要です。
        Private components As System.ComponentModel.IContainer

        'メモ: 以下のプロシージャはコンポーネント デザイナで必要です。
        'コンポーネント デザイナを使用して変更できます。  
        'コード エディタを使って変更しないでください。
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.components = New System.ComponentModel.Container()
            Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCtlIconListAuth))
            Me.imgAuthSetting = New System.Windows.Forms.ImageList(Me.components)
            '
            'imgAuthSetting
            '
            Me.imgAuthSetting.ColorDepth = System.Windows.Forms.ColorDepth.Depth16Bit
            Me.imgAuthSetting.ImageSize = New System.Drawing.Size(16, 16)
            Me.imgAuthSetting.ImageStream = CType(resources.GetObject("imgAuthSetting.ImageStream"), System.Windows.Forms.ImageListStreamer)
            Me.imgAuthSetting.TransparentColor = System.Drawing.Color.Transparent
            Me.imgAuthSetting.Images.SetKeyName(0, "")
            Me.imgAuthSetting.Images.SetKeyName(1, "")
            Me.imgAuthSetting.Images.SetKeyName(2, "")
            Me.imgAuthSetting.Images.SetKeyName(3, "")
            Me.imgAuthSetting.Images.SetKeyName(4, "")
            Me.imgAuthSetting.Images.SetKeyName(5, "")
            Me.imgAuthSetting.Images.SetKeyName(6, "")
            Me.imgAuthSetting.Images.SetKeyName(7, "")
            Me.imgAuthSetting.Images.SetKeyName(8, "パケットフィルタリング.ico")
            '
            'UCtlIconListAuth
            '
            Me.Name = "UCtlIconListAuth"
            Me.Size = New System.Drawing.Size(44, 44)

        End Sub
        Friend WithEvents imgAuthSetting As System.Windows.Forms.ImageList

    End Class
End Namespace
