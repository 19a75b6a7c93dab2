' Wraps one CImageShift. Copy gives the duplicate the result of ImageShift.Copy instead of the
' same member, and Equals returns CImageShift's own comparison of the two. It throws
' NullReferenceException when objInfo or ImageShift is Nothing.
Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class CImageAdjustInfo
    Private myImageShift As New CImageShift


    Public Property ImageShift As CImageShift
        Get
            Return myImageShift
        End Get
        Set(value As CImageShift)
            myImageShift = value
        End Set
    End Property

    Public Function Copy() As CImageAdjustInfo
        Dim cls As New CImageAdjustInfo()
        cls.ImageShift = ImageShift.Copy()
        Return cls
    End Function
    Public Function Equals(ByVal objInfo As CImageAdjustInfo) As Boolean
        If Not ImageShift.Equals(objInfo.ImageShift) Then
            Return False
        End If
        
        Return True

    End Function
End Class
End Namespace
