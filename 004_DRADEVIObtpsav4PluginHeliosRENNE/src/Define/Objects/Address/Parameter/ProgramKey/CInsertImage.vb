' Combines an Enable item with a nested CInsertImagePageList that carries ArraySize and Page
' items. The list is duplicated through its own Copy, while Enable is assigned as it is.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class CInsertImage
    Private myEnable As New CDefineItem
    Private myInsertImagePageList As New CInsertImagePageList
    Public Property Enable As CDefineItem
        Get
            Return myEnable
        End Get
        Set(value As CDefineItem)
            myEnable = value
        End Set
    End Property
    Public Property InsertImagePageList As CInsertImagePageList
        Get
            Return myInsertImagePageList
        End Get
        Set(value As CInsertImagePageList)
            myInsertImagePageList = value
        End Set
    End Property
    Public Function Copy() As CInsertImage
        Dim cls As New CInsertImage()
        cls.Enable = Enable
        cls.InsertImagePageList = InsertImagePageList.Copy()
        Return cls
    End Function
    ''' <summary>
    ''' Returns False if Enable differs; otherwise it defers to CInsertImagePageList.Equals, which
    ''' compares ArraySize and Page. If the list is Nothing on either side, a NullReferenceException
    ''' is thrown.
    ''' </summary>
    Public Function Equals(ByVal objInfo As CInsertImage) As Boolean
        If Not Enable.Equals(objInfo.Enable) Then
            Return False
        End If
        If Not InsertImagePageList.Equals(objInfo.InsertImagePageList) Then
            Return False
        End If
        Return True
    End Function
End Class
End Namespace
