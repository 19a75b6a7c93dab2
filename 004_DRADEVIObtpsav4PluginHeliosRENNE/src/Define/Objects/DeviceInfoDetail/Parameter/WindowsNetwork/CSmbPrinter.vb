' Describes one entry as an index item and a name item. Its Copy and item-by-item Equals are the
' methods CSmbPrinterList calls for its nested entry.
Namespace Define.Objects.DeviceInfoDetail.Parameter.WindowsNetwork
    Public Class CSmbPrinter
        Private myIndex As New Defines.Parameter.CDefineItem
        Private myName As New Defines.Parameter.CDefineItem

        Public Property Index() As Defines.Parameter.CDefineItem
            Get
                Return Me.myIndex
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myIndex = value
            End Set
        End Property

        Public Property Name() As Defines.Parameter.CDefineItem
            Get
                Return Me.myName
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myName = value
            End Set
        End Property

        ''' <summary>
        ''' Both items are assigned directly. CSmbPrinterList.Copy relies on this to give its copy a
        ''' distinct CSmbPrinter object.
        ''' </summary>
        Public Function Copy() As CSmbPrinter
            Dim objNew As New CSmbPrinter

            objNew.Index = Index
            objNew.Name = Name

            Return objNew
        End Function

        ''' <summary>
        ''' Index is compared first, and when it differs Name is never compared. objInfo must not be
        ''' Nothing, since its properties are read unchecked.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CSmbPrinter) As Boolean

            If Not Index.Equals(objInfo.Index) Then
                Return False
            End If

            If Not Name.Equals(objInfo.Name) Then
                Return False
            End If

            Return True
        End Function

    End Class
End Namespace
