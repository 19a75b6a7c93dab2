' Describes an image shift as front and back shift values plus Interval and Centering CDefineItem
' settings. The front and back values are nested objects with their own Copy and Equals. Copy and
' Equals in this class cover all four members.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class CImageShift
    Private myFront As New CFrontShiftValue
    Private myBack As New CBackShiftValue
    Private myInterval As New CDefineItem
    Private myCentering As New CDefineItem

    Public Property Front As CFrontShiftValue
        Get
            Return myFront
        End Get
        Set(value As CFrontShiftValue)
            myFront = value
        End Set
    End Property
    Public Property Back As CBackShiftValue
        Get
            Return myBack
        End Get
        Set(value As CBackShiftValue)
            myBack = value
        End Set
    End Property
    Public Property Interval As CDefineItem
        Get
            Return myInterval
        End Get
        Set(value As CDefineItem)
            myInterval = value
        End Set
    End Property
    Public Property Centering As CDefineItem
        Get
            Return myCentering
        End Get
        Set(value As CDefineItem)
            myCentering = value
        End Set
    End Property

    ''' <summary>
    ''' Front and Back are duplicated through their own Copy methods, while Interval and Centering
    ''' are assigned as they are. Only the two shift-value objects come from new Copy results.
    ''' </summary>
    Public Function Copy() As CImageShift
        Dim cls As New CImageShift()
        cls.Front = Front.Copy()
        cls.Back = Back.Copy()
        cls.Interval = Interval
        cls.Centering = Centering
        Return cls
    End Function
    ''' <summary>
    ''' Checks Front, Back, Interval and Centering in turn and returns False at the first mismatch;
    ''' passing Nothing as objInfo throws NullReferenceException.
    ''' </summary>
    Public Function Equals(ByVal objInfo As CImageShift) As Boolean
        If Not Front.Equals(objInfo.Front) Then
            Return False
        End If
        If Not Back.Equals(objInfo.Back) Then
            Return False
        End If
        If Not Interval.Equals(objInfo.Interval) Then
            Return False
        End If
        If Not Centering.Equals(objInfo.Centering) Then
            Return False
        End If
        Return True
    End Function
End Class
End Namespace
