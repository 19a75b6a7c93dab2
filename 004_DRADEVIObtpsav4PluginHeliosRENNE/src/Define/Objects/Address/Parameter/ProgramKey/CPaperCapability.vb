' Holds three CDefineItem settings as separate fields rather than as a collection. Adding a fourth
' therefore means adding a field, a property, an entry in Copy and a check in Equals. Copy moves
' the three values to a new instance, and Equals compares them in the order of their numeric
' suffixes.
Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class CPaperCapability
    Private myFaxOriginalWidth1 As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
    Private myFaxOriginalWidth2 As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
    Private myFaxOriginalWidth3 As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

    Public Property FaxOriginalWidth1() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myFaxOriginalWidth1
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myFaxOriginalWidth1 = value
        End Set
    End Property

    Public Property FaxOriginalWidth2() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myFaxOriginalWidth2
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myFaxOriginalWidth2 = value
        End Set
    End Property

    Public Property FaxOriginalWidth3() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myFaxOriginalWidth3
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myFaxOriginalWidth3 = value
        End Set
    End Property


    Public Sub New()

    End Sub

    ''' <summary>
    ''' All three values are assigned as they stand, without a Copy call on any of them.
    ''' </summary>
    Public Function Copy() As CPaperCapability
        Return New CPaperCapability With {
            .FaxOriginalWidth1 = Me.FaxOriginalWidth1,
            .FaxOriginalWidth2 = Me.FaxOriginalWidth2,
            .FaxOriginalWidth3 = Me.FaxOriginalWidth3
        }
    End Function

    ''' <summary>
    ''' Checks FaxOriginalWidth1, then 2, then 3, and returns False at the first difference. For
    ''' instance, if only FaxOriginalWidth3 differs, all three comparisons run before False is
    ''' returned. objInfo must not be Nothing.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CPaperCapability) As Boolean
        If FaxOriginalWidth1.Equals(objInfo.FaxOriginalWidth1) = False Then
            Return False
        End If
        If FaxOriginalWidth2.Equals(objInfo.FaxOriginalWidth2) = False Then
            Return False
        End If
        If FaxOriginalWidth3.Equals(objInfo.FaxOriginalWidth3) = False Then
            Return False
        End If
        Return True
    End Function
End Class
End Namespace
