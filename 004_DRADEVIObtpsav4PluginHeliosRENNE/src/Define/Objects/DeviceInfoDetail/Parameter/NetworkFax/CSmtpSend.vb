' Holds two CDefineItem settings for network-fax sending over SMTP: PortNo and TimeOut. Unlike
' CSmtpReceive, it has no Enable item. The constructor creates both, Copy builds a new instance
' with the same two values, and Equals compares them in order. Nothing is nested, so both methods
' work only at this level.
Option Strict Off
Option Explicit On
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.NetworkFax
    Public Class CSmtpSend

#Region " crase "

        ''' <summary>クラスコンストラクタ CSmtpSend</summary>
        ''' <remarks></remarks>
        Public Sub New()
            ' Creating both items here keeps Copy and Equals from reading a Nothing field on a
            ' fresh instance.
            myPortNo = New CDefineItem
            myTimeOut = New CDefineItem
        End Sub

#End Region

#Region " private property "

        ''' <summary>個体プロパティ格納変数 CSmtpSend</summary>
        ''' <remarks></remarks>
        Private myPortNo As CDefineItem
        ''' <summary>個体プロパティ格納変数 CSmtpSend</summary>
        ''' <remarks></remarks>
        Private myTimeOut As CDefineItem

#End Region

#Region " public property "

        ''' <summary>個体プロパティ CSmtpSend</summary>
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

        ''' <summary>個体プロパティ CSmtpSend</summary>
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
        Public Function Copy() As CSmtpSend

            ' The two items made by Sub New are replaced by this instance's values below.
            Dim objInfo As New CSmtpSend
            With Me
                ' Both values are assigned directly, and CDefineItem.Copy is not called.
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
        Public Function Equals(ByVal objInfo As CSmtpSend) As Boolean

            ' PortNo is compared before TimeOut, and a PortNo mismatch returns False without
            ' comparing TimeOut. objInfo must not be Nothing.
            If Not Me.PortNo.Equals(objInfo.PortNo) Then
                Return False
            End If

            If Not Me.TimeOut.Equals(objInfo.TimeOut) Then
                Return False
            End If

            ' Reached only when both items matched.
            Return True

        End Function

#End Region

    End Class
End Namespace
