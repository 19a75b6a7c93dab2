' Pairs an ArraySize item with a single CSmbPrinter, following the same pattern as CServerList.
' Copy duplicates the nested entry through CSmbPrinter.Copy, and Equals delegates to
' CSmbPrinter.Equals.
Namespace Define.Objects.DeviceInfoDetail.Parameter.WindowsNetwork
    Public Class CSmbPrinterList

        Private myArraySize As New Defines.Parameter.CDefineItem
        ''' <summary>
        ''' One CSmbPrinter object rather than a collection. ArraySize is not consulted when this
        ''' entry is set, copied or compared.
        ''' </summary>
        Private mySmbPrinter As New CSmbPrinter

        Public Property ArraySize() As Defines.Parameter.CDefineItem
            Get
                Return Me.myArraySize
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myArraySize = value
            End Set
        End Property

        Public Property SmbPrinter() As CSmbPrinter
            Get
                Return Me.mySmbPrinter
            End Get
            Set(ByVal value As CSmbPrinter)
                Me.mySmbPrinter = value
            End Set
        End Property

        Public Function Copy() As CSmbPrinterList
            Dim objNew As New CSmbPrinterList

            objNew.ArraySize = ArraySize
            ' The nested entry is copied through CSmbPrinter.Copy, so changes to the copy's
            ' SmbPrinter items do not reach this instance, while ArraySize is assigned as it is.
            objNew.SmbPrinter = SmbPrinter.Copy

            Return objNew
        End Function

        Public Overloads Function Equals(ByVal objInfo As CSmbPrinterList) As Boolean

            If Not ArraySize.Equals(objInfo.ArraySize) Then
                Return False
            End If

            ' The static type CSmbPrinter selects the typed overload. This line is reached only
            ' after ArraySize matched.
            If Not SmbPrinter.Equals(objInfo.SmbPrinter) Then
                Return False
            End If

            Return True
        End Function

    End Class
End Namespace
