' Holds the settings for one track. There are four CDefineItem values for ID, name, info and
' password, and six nested limit objects for total, black-and-white and colour printing,
' black-and-white and colour sending, and box number. Every field starts as a new instance, so
' reads return a value until a setter stores Nothing. Copy and Equals cover the same ten members
' in the same order. Copy delegates to each nested object's Copy, and Equals returns False at the
' first member that differs. Any member added here needs a matching line in both methods, or it
' will be dropped from copies and ignored in comparisons.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth
    Public Class CTrackSetting
        Private myTrackID As CDefineItem = New CDefineItem

        Public Property TrackID() As CDefineItem
            Get
                Return myTrackID
            End Get
            Set(value As CDefineItem)
                myTrackID = value
            End Set
        End Property

        Private myTrackName As CDefineItem = New CDefineItem

        Public Property TrackName() As CDefineItem
            Get
                Return myTrackName
            End Get
            Set(value As CDefineItem)
                myTrackName = value
            End Set
        End Property

        Private myTrackInfo As CDefineItem = New CDefineItem

        Public Property TrackInfo() As CDefineItem
            Get
                Return myTrackInfo
            End Get
            Set(value As CDefineItem)
                myTrackInfo = value
            End Set
        End Property

        ''' <summary>
        ''' The password is handled exactly like the other CDefineItem members: Copy hands it to the
        ''' new object unchanged, and Equals compares it through CDefineItem.Equals.
        ''' </summary>
        Private myTrackPassword As CDefineItem = New CDefineItem

        Public Property TrackPassword() As CDefineItem
            Get
                Return myTrackPassword
            End Get
            Set(value As CDefineItem)
                myTrackPassword = value
            End Set
        End Property

        ''' <summary>
        ''' Starting from here, the members are nested limit objects. CTrackSetting.Copy duplicates
        ''' these through their own Copy methods, unlike the four items above.
        ''' </summary>
        Private myTotalPrint As Parameter.TrackSetting.CTotalPrint = New Parameter.TrackSetting.CTotalPrint

        Public Property TotalPrint() As Parameter.TrackSetting.CTotalPrint
            Get
                Return myTotalPrint
            End Get
            Set(value As Parameter.TrackSetting.CTotalPrint)
                myTotalPrint = value
            End Set
        End Property

        Private myBwPrint As Parameter.TrackSetting.CBwPrint = New Parameter.TrackSetting.CBwPrint

        Public Property BwPrint() As Parameter.TrackSetting.CBwPrint
            Get
                Return myBwPrint
            End Get
            Set(value As Parameter.TrackSetting.CBwPrint)
                myBwPrint = value
            End Set
        End Property

        Private myColorPrint As Parameter.TrackSetting.CColorPrint = New Parameter.TrackSetting.CColorPrint

        Public Property ColorPrint() As Parameter.TrackSetting.CColorPrint
            Get
                Return myColorPrint
            End Get
            Set(value As Parameter.TrackSetting.CColorPrint)
                myColorPrint = value
            End Set
        End Property

        Private myBwSend As Parameter.TrackSetting.CTrackBwSend = New Parameter.TrackSetting.CTrackBwSend

        Public Property BwSend() As Parameter.TrackSetting.CTrackBwSend
            Get
                Return myBwSend
            End Get
            Set(value As Parameter.TrackSetting.CTrackBwSend)
                myBwSend = value
            End Set
        End Property


        Private myColorSend As Parameter.TrackSetting.CTrackColorSend = New Parameter.TrackSetting.CTrackColorSend

        Public Property ColorSend() As Parameter.TrackSetting.CTrackColorSend
            Get
                Return myColorSend
            End Get
            Set(value As Parameter.TrackSetting.CTrackColorSend)
                myColorSend = value
            End Set
        End Property

        Private myBoxNumberLimit As Parameter.TrackSetting.CTrackBoxLimit = New Parameter.TrackSetting.CTrackBoxLimit

        Public Property BoxNumberLimit() As Parameter.TrackSetting.CTrackBoxLimit
            Get
                Return myBoxNumberLimit
            End Get
            Set(value As Parameter.TrackSetting.CTrackBoxLimit)
                myBoxNumberLimit = value
            End Set
        End Property

        ''' <summary>
        ''' The four CDefineItem members are assigned to the new object without calling Copy. The
        ''' six limit objects are each copied through their own Copy. If any of those six has been
        ''' set to Nothing, this method throws NullReferenceException.
        ''' </summary>
        Public Function Copy() As CTrackSetting
            Dim objInfo As New CTrackSetting

            objInfo.TrackID = TrackID
            objInfo.TrackName = TrackName
            objInfo.TrackInfo = TrackInfo
            objInfo.TrackPassword = TrackPassword
            objInfo.TotalPrint = TotalPrint.Copy
            objInfo.BwPrint = BwPrint.Copy
            objInfo.ColorPrint = ColorPrint.Copy
            objInfo.BwSend = BwSend.Copy
            objInfo.ColorSend = ColorSend.Copy
            objInfo.BoxNumberLimit = BoxNumberLimit.Copy

            Return objInfo
        End Function

        ''' <summary>
        ''' Short-circuits on the first member that differs. For example, two settings that differ
        ''' only in TrackName return False after two comparisons. The method takes a CTrackSetting
        ''' and declares no Overrides, so Object.Equals callers do not use it. A Nothing argument
        ''' throws instead of returning False.
        ''' </summary>
        Public Function Equals(ByVal objInfo As CTrackSetting) As Boolean
            If Not TrackID.Equals(objInfo.TrackID) Then Return False
            If Not TrackName.Equals(objInfo.TrackName) Then Return False
            If Not TrackInfo.Equals(objInfo.TrackInfo) Then Return False
            If Not TrackPassword.Equals(objInfo.TrackPassword) Then Return False
            If Not TotalPrint.Equals(objInfo.TotalPrint) Then Return False
            If Not BwPrint.Equals(objInfo.BwPrint) Then Return False
            If Not ColorPrint.Equals(objInfo.ColorPrint) Then Return False
            If Not BwSend.Equals(objInfo.BwSend) Then Return False
            If Not ColorSend.Equals(objInfo.ColorSend) Then Return False
            If Not BoxNumberLimit.Equals(objInfo.BoxNumberLimit) Then Return False

            Return True
        End Function
    End Class
End Namespace
