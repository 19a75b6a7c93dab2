' Holds the single PanelLockTimeOut item; Copy gives a new instance that same item, and Equals
' decides equality from it alone.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Scan
Public Class CRealTwainDefault
#Region "Define Property"

    ''' <summary>
    ''' PanelLockTimeOut property 
    ''' </summary>
    Public Property PanelLockTimeOut() As CDefineItem

#End Region

    ''' <summary>
    ''' Initialize CRealTwainDefault
    ''' </summary>
    Public Sub New()
        ' The item is created up front so Copy and Equals meet a Nothing item only if a caller
        ' assigns one.
        Me.PanelLockTimeOut = New CDefineItem
    End Sub

    ''' <summary>
    ''' Copy information to new object
    ''' </summary>
    Public Function Copy() As CRealTwainDefault
        Dim objResult As New CRealTwainDefault
        With objResult
            .PanelLockTimeOut = Me.PanelLockTimeOut
        End With
        Return objResult
    End Function

    ''' <summary>
    ''' Compare with object
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CRealTwainDefault) As Boolean
        ' objInfo must not be Nothing, because its PanelLockTimeOut is read without a check.
        If Not Me.PanelLockTimeOut.Equals(objInfo.PanelLockTimeOut) Then
            Return False
        End If

        Return True
    End Function
End Class
End Namespace
