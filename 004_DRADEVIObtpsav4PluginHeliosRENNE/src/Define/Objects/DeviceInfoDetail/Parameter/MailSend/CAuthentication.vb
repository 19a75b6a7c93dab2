' Holds the authentication part of the mail-send parameters as three settings: two CDefineItem
' values, Type and PopBeforeSmtpSetting, and a nested CSmtpAuthSetting object. The constructor
' fills every slot, and the properties let callers read or replace each one. Copy builds a new
' instance from the current slots, and Equals compares two instances slot by slot. For the nested
' object, both Copy and Equals hand the work to CSmtpAuthSetting's own Copy and Equals, so any
' change in how that class duplicates or compares itself carries through here.
Option Strict Off
Option Explicit On

Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter


Namespace Define.Objects.DeviceInfoDetail.Parameter.MailSend
    Public Class CAuthentication

#Region " crase "

        ''' <summary>クラスコンストラクタ Authentication</summary>
        ''' <remarks></remarks>
        Public Sub New()
            ' All three members are created here so that a fresh instance can go straight to Copy
            ' or Equals. Both of those read every property without checking for Nothing.
            myType = New CDefineItem
            myPopBeforeSmtpSetting = New CDefineItem
            mySmtpAuthSetting = New CSmtpAuthSetting
        End Sub

#End Region

#Region " private property "

        ''' <summary>個体プロパティ格納変数 Authentication</summary>
        ''' <remarks></remarks>
        Private myType As CDefineItem

        ''' <summary>個体プロパティ格納変数 Authentication</summary>
        ''' <remarks></remarks>
        Private myPopBeforeSmtpSetting As CDefineItem

        ''' <summary>個体プロパティ格納変数 Authentication</summary>
        ''' <remarks></remarks>
        Private mySmtpAuthSetting As CSmtpAuthSetting

#End Region

#Region " public property "

        ''' <summary>個体プロパティ Authentication</summary>
        ''' <value></value>
        ''' <returns>個体プロパティ値</returns>
        ''' <remarks></remarks>
        Public Property Type() As CDefineItem
            Get
                Return Me.myType
            End Get
            Set(ByVal Value As CDefineItem)
                Me.myType = Value
            End Set
        End Property

        ''' <summary>個体プロパティ Authentication</summary>
        ''' <value></value>
        ''' <returns>個体プロパティ値</returns>
        ''' <remarks></remarks>
        Public Property PopBeforeSmtpSetting() As CDefineItem
            Get
                Return Me.myPopBeforeSmtpSetting
            End Get
            Set(ByVal Value As CDefineItem)
                Me.myPopBeforeSmtpSetting = Value
            End Set
        End Property

        ''' <summary>個体プロパティ Authentication</summary>
        ''' <value></value>
        ''' <returns>個体プロパティ値</returns>
        ''' <remarks></remarks>
        Public Property SmtpAuthSetting() As CSmtpAuthSetting
            Get
                Return Me.mySmtpAuthSetting
            End Get
            Set(ByVal Value As CSmtpAuthSetting)
                Me.mySmtpAuthSetting = Value
            End Set
        End Property

#End Region

#Region " function "

        ''' <summary>
        ''' 自己の複製を返す
        ''' </summary>
        ''' <returns>複製されたインスタンス</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CAuthentication

            ' Constructing the result runs Sub New, and the three objects it creates are then
            ' replaced by the assignments below.
            Dim objInfo As New CAuthentication
            With Me
                ' The two CDefineItem values are assigned as they are, with no Copy call. Only
                ' SmtpAuthSetting is duplicated, through CSmtpAuthSetting.Copy.
                objInfo.Type = Me.Type
                objInfo.PopBeforeSmtpSetting = Me.PopBeforeSmtpSetting
                objInfo.SmtpAuthSetting = Me.SmtpAuthSetting.Copy
            End With
            Return objInfo

        End Function

        ''' <summary>
        ''' インスタンスの内容を元に等価なインスタンスを返す
        ''' </summary>
        ''' <param name="objInfo"></param>
        ''' <returns>等価なインスタンス</returns> 
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CAuthentication) As Boolean

            ' The checks run in a fixed order and stop at the first mismatch. For example, if Type
            ' agrees but PopBeforeSmtpSetting does not, False comes back before SmtpAuthSetting is
            ' compared. objInfo and this instance's properties must not be Nothing, or a
            ' NullReferenceException is raised.
            If Not Me.Type.Equals(objInfo.Type) Then
                Return False
            End If

            If Not Me.PopBeforeSmtpSetting.Equals(objInfo.PopBeforeSmtpSetting) Then
                Return False
            End If

            ' The nested comparison is left entirely to CSmtpAuthSetting.Equals.
            If Not Me.SmtpAuthSetting.Equals(objInfo.SmtpAuthSetting) Then
                Return False
            End If

            ' Reached only when all three comparisons reported a match.
            Return True

        End Function

#End Region

    End Class
End Namespace
