' Groups the admission-domain and rejection-domain settings of receive-side SMTP domain filtering
' under one object. Copy and Equals call the same-named methods of both parts. Copying passes
' through CMailReceiveSmtpRejectionDomain, its domain info list and the single domain entry. Both
' parts start as new objects, so a default filter has both sides in place.
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp

    ''' <summary>
    ''' 受信 SMTP ドメインフィルタリング情報クラス
    ''' </summary>
    Public Class CMailReceiveSmtpDomainFilter
        ''' <summary>
        ''' 許可ドメイン
        ''' </summary>
        Private myMailReceiveSmtpAdmissionDomain As New CMailReceiveSmtpAdmissionDomain
        Public Property MailReceiveSmtpAdmissionDomain() As CMailReceiveSmtpAdmissionDomain
            Get
                Return myMailReceiveSmtpAdmissionDomain
            End Get
            Set(ByVal value As CMailReceiveSmtpAdmissionDomain)
                myMailReceiveSmtpAdmissionDomain = value
            End Set
        End Property
        ''' <summary>
        ''' 拒否ドメイン
        ''' </summary>
        Private myMailReceiveSmtpRejectionDomain As New CMailReceiveSmtpRejectionDomain
        Public Property MailReceiveSmtpRejectionDomain() As CMailReceiveSmtpRejectionDomain
            Get
                Return myMailReceiveSmtpRejectionDomain
            End Get
            Set(ByVal value As CMailReceiveSmtpRejectionDomain)
                myMailReceiveSmtpRejectionDomain = value
            End Set
        End Property

        ''' <summary>
        ''' メンバー変数を１つずつコピー
        ''' </summary>
        Public Function Copy() As CMailReceiveSmtpDomainFilter
            Dim objInfo As New CMailReceiveSmtpDomainFilter
            ' Both parts are rebuilt through their own Copy methods rather than assigned. The
            ' result therefore holds separate admission and rejection objects.
            objInfo.MailReceiveSmtpAdmissionDomain = Me.MailReceiveSmtpAdmissionDomain.Copy
            objInfo.MailReceiveSmtpRejectionDomain = Me.MailReceiveSmtpRejectionDomain.Copy
            Return objInfo
        End Function

        ''' <summary>
        ''' メンバー変数を１つずつ比較
        ''' </summary>
        Public Function Equals(ByVal objInfo As CMailReceiveSmtpDomainFilter) As Boolean
            ' The admission side is compared first. If it differs, the rejection side, with its
            ' nested list and domain entry, is never examined.
            If Me.MailReceiveSmtpAdmissionDomain.Equals(objInfo.MailReceiveSmtpAdmissionDomain) = False Then
                Return False
            End If
            If Me.MailReceiveSmtpRejectionDomain.Equals(objInfo.MailReceiveSmtpRejectionDomain) = False Then
                Return False
            End If
            Return True
        End Function

    End Class
End Namespace
