' Runs a caller-supplied delegate on a worker thread while a timer fills a progress bar. The form
' closes with DialogResult.Yes once the bar is full and the worker has finished. Call setStartProc
' and SetMaximum before the form loads, because Load reads both the delegate and the maximum.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library

Namespace GUI.Common
Public Class FCommonProgress
    Public Delegate Sub ProgressStart()
    Private startDelegate As ProgressStart
    Private myThread As System.Threading.Thread

    ''' <summary>
    ''' This value is applied to the bar only in Load, so calling SetMaximum later does not change
    ''' the bar.
    ''' </summary>
    Private myMaximum As Integer = 1000

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    Public Sub setStartProc(ByVal _proc As ProgressStart)
        startDelegate = _proc
    End Sub

    Private Sub FCommonProgress_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        '-- alt+F4の無効化
        If e.Alt AndAlso e.KeyCode = Keys.F4 Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Cancelボタンの有効／無効を設定する
    ''' </summary>
    ''' <value>True:有効 / False:無効</value>
    ''' <returns>Cancelボタンの現在の状態</returns>
    ''' <remarks></remarks>
    Public Property EnableCancel() As Boolean
        Get
            Return btnCancel.Enabled
        End Get
        Set(ByVal value As Boolean)
            btnCancel.Enabled = value
        End Set
    End Property
    Public Sub SetStatusString(ByVal _text As String)
        lblDescription.Text = _text
    End Sub
    Private Sub FCommonProgress_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_400_180, Nothing, Me.btnCancel, Nothing, Nothing, Nothing, "", False, False, True)
        ProgressBar1.Maximum = myMaximum

        Timer1.Interval = 10
        Timer1.Start()
        If startDelegate IsNot Nothing Then
            ' Without a delegate no thread is started, and the form closes as soon as the bar
            ' fills.
            myThread = New System.Threading.Thread(AddressOf executeStart)
            myThread.Start()
        End If

    End Sub
    ''' <summary>
    '''プログレスバーリセット
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetMaximum(ByVal _Maximum As Integer)
        myMaximum = _Maximum
    End Sub
    Private Sub executeStart()
        ' This runs on the worker thread, not the UI thread, so the delegate must not touch form
        ' controls directly.
        startDelegate.Invoke()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        If ProgressBar1.Value < ProgressBar1.Maximum Then
            ' The bar advances 10 per 10 ms tick, so the default 1000 needs at least 100 ticks. The
            ' last step is capped at Maximum when Maximum is not a multiple of 10.
            ProgressBar1.Value = Math.Min(ProgressBar1.Value + 10, ProgressBar1.Maximum)
        Else
            ' With a full bar, the timer keeps ticking until the worker ends; only then does it
            ' stop and close the form with Yes.
            If myThread Is Nothing OrElse myThread.IsAlive() = False Then
                Timer1.Stop()
                Me.DialogResult = Windows.Forms.DialogResult.Yes
                Me.Close()
            End If
        End If
    End Sub

End Class

End Namespace
