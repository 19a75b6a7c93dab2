' Holds the function-limit part of the linkage settings as seven CDefineItem members, one for each
' function such as print, scan, fax and box. Copy produces a new CFunctionLimit carrying the same
' seven member values, and Equals compares them in declaration order, returning False as soon as
' one differs.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthSetting

    ''' <summary>
    ''' 認証連携設定詳細の制限機能設定
    ''' </summary>
    Public Class CFunctionLimit
        ''' <summary>
        ''' 印刷
        ''' </summary>
        Public Property Print As CDefineItem = New CDefineItem()
        ''' <summary>
        ''' スキャン
        ''' </summary>
        Public Property Scan As CDefineItem = New CDefineItem()
        ''' <summary>
        ''' 印刷+スキャン
        ''' </summary>
        Public Property PrintSend As CDefineItem = New CDefineItem()
        ''' <summary>
        ''' コピー
        ''' </summary>
        Public Property CopyInfo As CDefineItem = New CDefineItem()
        ''' <summary>
        ''' FAX
        ''' </summary>
        Public Property Fax As CDefineItem = New CDefineItem()
        ''' <summary>
        ''' ボックス
        ''' </summary>
        Public Property Box As CDefineItem = New CDefineItem()
        ''' <summary>
        ''' USBスキャン
        ''' </summary>
        Public Property ScanToUsb As CDefineItem = New CDefineItem()

        ''' <summary>
        ''' コピー
        ''' </summary>
        Public Function Copy() As CFunctionLimit
            ' Every member is assigned directly, with no Copy call on any of them, unlike
            ' CCommonMode.Copy, which passes each CDefineItem through its own Copy. A property
            ' added to the class must also be listed here, or the copy keeps its default instance.
            Dim obj As CFunctionLimit = New CFunctionLimit() With
                                        {
                                            .Print = Me.Print,
                                            .Scan = Me.Scan,
                                            .PrintSend = Me.PrintSend,
                                            .CopyInfo = Me.CopyInfo,
                                            .Fax = Me.Fax,
                                            .Box = Me.Box,
                                            .ScanToUsb = Me.ScanToUsb
                                        }

            Return obj
        End Function

        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <param name="objInfo">CFunctionLimit情報</param>
        ''' <returns>True:一致　False:差分有</returns>
        Public Function Equals(ByVal objInfo As CFunctionLimit) As Boolean
            ' Each check needs objInfo and the member on both sides to be set. Example: two
            ' objects differing only in ScanToUsb pass the first six checks and return False at
            ' the seventh.
            If Not Me.Print.Equals(objInfo.Print) Then
                Return False
            End If
            If Not Me.Scan.Equals(objInfo.Scan) Then
                Return False
            End If
            If Not Me.PrintSend.Equals(objInfo.PrintSend) Then
                Return False
            End If
            If Not Me.CopyInfo.Equals(objInfo.CopyInfo) Then
                Return False
            End If
            If Not Me.Fax.Equals(objInfo.Fax) Then
                Return False
            End If
            If Not Me.Box.Equals(objInfo.Box) Then
                Return False
            End If
            If Not Me.ScanToUsb.Equals(objInfo.ScanToUsb) Then
                Return False
            End If

            ' Reached only when all seven members matched.
            Return True
        End Function
    End Class

End Namespace
