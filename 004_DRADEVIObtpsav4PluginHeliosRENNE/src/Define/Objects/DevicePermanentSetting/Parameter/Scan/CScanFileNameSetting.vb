' Carries three items, FunctionInitial, AddString and AnyString, which the constructor fills with
' new CDefineItem instances. Copy assigns each item to the new object as it stands, without
' calling CDefineItem.Copy, and Equals compares the three in declaration order.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Scan
Public Class CScanFileNameSetting
#Region "Define Property"

    ''' <summary>
    ''' FunctionInitial property 
    ''' </summary>
    Public Property FunctionInitial() As CDefineItem

    ''' <summary>
    ''' AddString property 
    ''' </summary>
    Public Property AddString() As CDefineItem

    ''' <summary>
    ''' AnyString property 
    ''' </summary>
    Public Property AnyString() As CDefineItem

#End Region

    ''' <summary>
    ''' Initialize CScanFileNameSetting
    ''' </summary>
    Public Sub New()
        ' Every item is set here so Copy and Equals can use them without Nothing checks; if a
        ' caller sets one to Nothing, Equals throws when it reaches that item.
        Me.FunctionInitial = New CDefineItem
        Me.AddString = New CDefineItem
        Me.AnyString = New CDefineItem
    End Sub

    ''' <summary>
    ''' Copy information to new object
    ''' </summary>
    Public Function Copy() As CScanFileNameSetting
        Dim objResult As New CScanFileNameSetting
        With objResult
            .FunctionInitial = Me.FunctionInitial
            .AddString = Me.AddString
            .AnyString = Me.AnyString
        End With
        Return objResult
    End Function

    ''' <summary>
    ''' Compare with object
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CScanFileNameSetting) As Boolean
        ' The first differing item returns False, so later items are not compared.
        If Not Me.FunctionInitial.Equals(objInfo.FunctionInitial) Then
            Return False
        End If

        If Not Me.AddString.Equals(objInfo.AddString) Then
            Return False
        End If

        If Not Me.AnyString.Equals(objInfo.AnyString) Then
            Return False
        End If

        Return True
    End Function
End Class
End Namespace
