' Holds a single TrackType item, created in the constructor. Copy gives the new instance the
' result of that item's own Copy. Equals returns True exactly when CDefineItem.Equals returns True
' for the two TrackType items.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthSetting
	Public Class CTrackMode
#Region "Fields"
		Private myTrackType As CDefineItem
#End Region

#Region "Constructors"

		Public Sub New()
			myTrackType = New CDefineItem
		End Sub

#End Region

#Region "Properties"

		Public Property TrackType() As CDefineItem
			Get
				Return myTrackType
			End Get

			Set(ByVal value As CDefineItem)
				myTrackType = value
			End Set
		End Property

#End Region

#Region "Methods"
		Public Function Copy() As CTrackMode

			Dim NewTrackMode As CTrackMode

			NewTrackMode = New CTrackMode

			NewTrackMode.TrackType = Me.TrackType.Copy
			Return NewTrackMode
		End Function

		Public Function Equals(ByVal objInfo As CTrackMode) As Boolean

			If Me.TrackType.Equals(objInfo.TrackType) = False Then
				Return False
			End If

			Return True

		End Function
#End Region

	End Class

End Namespace
