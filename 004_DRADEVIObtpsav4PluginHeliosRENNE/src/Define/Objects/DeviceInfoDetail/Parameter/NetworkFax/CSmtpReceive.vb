' Holds three CDefineItem settings for network-fax receiving over SMTP: Enable, PortNo and
' TimeOut. The constructor creates all three, and the properties let callers swap any of them.
' Copy makes a new CSmtpReceive carrying the current three values. Equals compares them one by one
' in the same order as Copy. No nested objects are involved, so every check is a direct
' CDefineItem.Equals call.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.NetworkFax
    Public Class CSmtpReceive

#Region " crase "

        ''' <summary>クラスコンストラクタ CSmtpReceive</summary>
        ''' <remarks></remarks>
        Public Sub New()
            ' All three items exist from the start, so Copy and Equals can use them on a new
            ' instance without a Nothing check.
            myEnable = New CDefineItem
            myPortNo = New CDefineItem
            myTimeOut = New CDefineItem
        End Sub

#End Region

#Region " private property "

        ''' <summary>個体プロパティ格納変数 CSmtpReceive</summary>
        ''' <remarks></remarks>
        Private myEnable As CDefineItem
        ''' <summary>個体プロパティ格納変数 CSmtpReceive</summary>
        ''' <remarks></remarks>
        Private myPortNo As CDefineItem
        ''' <summary>個体プロパティ格納変数 CSmtpReceive</summary>
        ''' <remarks></remarks>
        Private myTimeOut As CDefineItem

#End Region

#Region " public property "

        ''' <summary>個体プロパティ CSmtpReceive</summary>
        ''' <value></value>
        ''' <returns>個体プロパティ値</returns>
        ''' <remarks></remarks>
        Public Property Enable() As CDefineItem
            Get
                Return Me.myEnable
            End Get
            Set(ByVal Value As CDefineItem)
                Me.myEnable = Value
            End Set
        End Property

        ''' <summary>個体プロパティ CSmtpReceive</summary>
        ''' <value></value>
        ''' <returns>個体プロパティ値</returns>
        ''' <remarks></remarks>
        Public Property PortNo() As CDefineItem
            Get
                Return Me.myPortNo
            End Get
            Set(ByVal Value As CDefineItem)
                Me.myPortNo = Value
            End Set
        End Property

        ''' <summary>個体プロパティ CSmtpReceive</summary>
        ''' <value></value>
        ''' <returns>個体プロパティ値</returns>
        ''' <remarks></remarks>
        Public Property TimeOut() As CDefineItem
            Get
                Return Me.myTimeOut
            End Get
            Set(ByVal Value As CDefineItem)
                Me.myTimeOut = Value
            End Set
        End Property

#End Region

#Region " function "

        ''' <summary>
        ''' 自己の複製を返す
        ''' </summary>
        ''' <returns>複製されたインスタンス</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CSmtpReceive

            ' The constructor's three new items are discarded once the assignments below run.
            Dim objInfo As New CSmtpReceive
            With Me
                ' Each value is assigned as it is, with no Copy call on CDefineItem.
                objInfo.Enable = Me.Enable
                objInfo.PortNo = Me.PortNo
                objInfo.TimeOut = Me.TimeOut
            End With
            Return objInfo

        End Function

        ''' <summary>
        ''' インスタンスの内容を元に等価なインスタンスを返す
        ''' </summary>
        ''' <param name="objInfo"></param>
        ''' <returns>等価なインスタンス</returns> 
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CSmtpReceive) As Boolean

            ' The checks go Enable, then PortNo, then TimeOut, and stop at the first mismatch. For
            ' example, two instances with the same Enable and PortNo but different TimeOut pass
            ' two checks and fail the third. objInfo must not be Nothing.
            If Not Me.Enable.Equals(objInfo.Enable) Then
                Return False
            End If

            If Not Me.PortNo.Equals(objInfo.PortNo) Then
                Return False
            End If

            If Not Me.TimeOut.Equals(objInfo.TimeOut) Then
                Return False
            End If

            ' Reached only when all three items matched.
            Return True

        End Function

#End Region

    End Class
End Namespace
