Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.Setting.Address.UserControl

    Partial Public Class UCtlSizeSetting
        Inherits System.Windows.Forms.UserControl

#Region " コンポーネント デザイナーで生成されたコード "

        'UserControl はコンポーネントー一覧をクリーンアップするために Dispose をオーバーライドします。
        Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
            MyBase.Dispose(disposing)
        End Sub

        'コンポーネント デザイナーで必要です。
        Private components As System.ComponentModel.IContainer

        Friend lblUnit As System.Windows.Forms.Label
        Friend numInchFractionDown As PsaNumeric
        Friend numInchFractionUp As PsaNumeric
        Friend numInch As PsaNumeric
        Friend numMetric As PsaNumeric

        'メモ: 以下のプロシージャはコンポーネント デザイナーで必要です。
        'コンポーネント デザイナーを使用して変更できます。
        'コード エディターを使って変更しないでください。
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.components = New System.ComponentModel.Container
            Me.lblUnit = New System.Windows.Forms.Label
            Me.numInchFractionDown = New PsaNumeric(Me.components)
            Me.numInchFractionUp = New PsaNumeric(Me.components)
            Me.numInch = New PsaNumeric(Me.components)
            Me.numMetric = New PsaNumeric(Me.components)
            CType(Me.numInchFractionDown, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.numInchFractionUp, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.numInch, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.numMetric, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            '
            'lblUnit
            '
            Me.lblUnit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.lblUnit.Location = New System.Drawing.Point(88, 0)
            Me.lblUnit.Name = "lblUnit"
            Me.lblUnit.Size = New System.Drawing.Size(296, 18)
            Me.lblUnit.TabIndex = 4
            Me.lblUnit.Text = "inch"
            Me.lblUnit.TextAlign = System.Drawing.ContentAlignment.BottomLeft
            '
            'numInchFractionDown
            '
            Me.numInchFractionDown.Location = New System.Drawing.Point(44, 0)
            Me.numInchFractionDown.Name = "numInchFractionDown"
            Me.numInchFractionDown.Size = New System.Drawing.Size(40, 19)
            Me.numInchFractionDown.TabIndex = 1
            Me.numInchFractionDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.numInchFractionDown.Value = New Decimal(New Integer() {16, 0, 0, 0})
            '
            'numInchFractionUp
            '
            Me.numInchFractionUp.Location = New System.Drawing.Point(0, 0)
            Me.numInchFractionUp.Name = "numInchFractionUp"
            Me.numInchFractionUp.Size = New System.Drawing.Size(40, 19)
            Me.numInchFractionUp.TabIndex = 0
            Me.numInchFractionUp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            '
            'numInch
            '
            Me.numInch.DecimalPlaces = 3
            Me.numInch.Location = New System.Drawing.Point(140, 1)
            Me.numInch.Name = "numInch"
            Me.numInch.Size = New System.Drawing.Size(68, 19)
            Me.numInch.TabIndex = 2
            Me.numInch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            '
            'numMetric
            '
            Me.numMetric.DecimalPlaces = 1
            Me.numMetric.Location = New System.Drawing.Point(208, 1)
            Me.numMetric.Name = "numMetric"
            Me.numMetric.Size = New System.Drawing.Size(68, 19)
            Me.numMetric.TabIndex = 3
            Me.numMetric.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.numMetric.Value = New Decimal(New Integer() {16, 0, 0, 0})
            '
            'UCtlSizeSetting
            '
            Me.Controls.Add(Me.numMetric)
            Me.Controls.Add(Me.numInch)
            Me.Controls.Add(Me.lblUnit)
            Me.Controls.Add(Me.numInchFractionDown)
            Me.Controls.Add(Me.numInchFractionUp)
            Me.Name = "UCtlSizeSetting"
            Me.Size = New System.Drawing.Size(276, 20)
            CType(Me.numInchFractionDown, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.numInchFractionUp, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.numInch, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.numMetric, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(False)

        End Sub

#End Region

    End Class

End Namespace
