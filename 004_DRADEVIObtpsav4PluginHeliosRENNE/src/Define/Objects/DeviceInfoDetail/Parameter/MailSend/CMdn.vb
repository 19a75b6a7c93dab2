' Holds two CDefineItem settings for the mail-send parameters, Enable and MdnTo. The constructor
' fills both, and Copy builds a new CMdn from the current values. Equals compares the two values
' in order and answers with a Boolean. It has the same shape as CBinaryDivision, with MdnTo in
' place of DivisionSize.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.MailSend
    Public Class CMdn

#Region " crase "

        ''' <summary>クラスコンストラクタ Mdn</summary>
        ''' <remarks></remarks>
        Public Sub New()
            ' Starting both fields with new items lets Copy and Equals read them without Nothing
            ' checks.
            myEnable = New CDefineItem
            myMdnTo = New CDefineItem
        End Sub

#End Region

#Region " private property "

        ''' <summary>個体プロパティ格納変数 Mdn</summary>
        ''' <remarks></remarks>
        Private myEnable As CDefineItem

        ''' <summary>個体プロパティ格納変数 Mdn</summary>
        ''' <remarks></remarks>
        Private myMdnTo As CDefineItem

#End Region

#Region " public property "

        ''' <summary>個体プロパティ Mdn</summary>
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

        ''' <summary>個体プロパティ Mdn</summary>
        ''' <value></value>
        ''' <returns>個体プロパティ値</returns>
        ''' <remarks></remarks>
        Public Property MdnTo() As CDefineItem
            Get
                Return Me.myMdnTo
            End Get
            Set(ByVal Value As CDefineItem)
                Me.myMdnTo = Value
            End Set
        End Property

#End Region

#Region " function "

        ''' <summary>
        ''' 自己の複製を返す
        ''' </summary>
        ''' <returns>複製されたインスタンス</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CMdn

            ' Sub New runs here, and the two items it creates are overwritten below.
            Dim objInfo As New CMdn
            With Me
                ' Enable and MdnTo are assigned as they are, and no CDefineItem.Copy is called.
                objInfo.Enable = Me.Enable
                objInfo.MdnTo = Me.MdnTo
            End With
            Return objInfo

        End Function

        ''' <summary>
        ''' インスタンスの内容を元に等価なインスタンスを返す
        ''' </summary>
        ''' <param name="objInfo"></param>
        ''' <returns>等価なインスタンス</returns> 
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CMdn) As Boolean

            ' Returns False at the first differing item, so MdnTo is compared only when Enable
            ' matches. objInfo must not be Nothing.
            If Not Me.Enable.Equals(objInfo.Enable) Then
                Return False
            End If

            If Not Me.MdnTo.Equals(objInfo.MdnTo) Then
                Return False
            End If

            ' Reached only when both items matched.
            Return True

        End Function

#End Region

    End Class
End Namespace
