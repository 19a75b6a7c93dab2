' Holds three definition items, each created by its initializer. Copy and Equals handle them in
' the same order, and Equals returns False at the first difference.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' Definition items of BookCopy (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CBookCopy
        Public Property Enable As New CDefineItem
        Public Property BookCopyType As New CDefineItem
        ''' <summary>
        ''' This Bind is a single CDefineItem, not the CBind class with its three items.
        ''' </summary>
        Public Property Bind As New CDefineItem

        Public Function Copy() As CBookCopy
            Dim objCopy As New CBookCopy
            objCopy.Enable = Me.Enable.Copy()
            objCopy.BookCopyType = Me.BookCopyType.Copy()
            objCopy.Bind = Me.Bind.Copy()
            Return objCopy
        End Function

        Public Overloads Function Equals(ByVal objInfo As CBookCopy) As Boolean
            If Me.Enable.Equals(objInfo.Enable) = False Then Return False
            If Me.BookCopyType.Equals(objInfo.BookCopyType) = False Then Return False
            If Me.Bind.Equals(objInfo.Bind) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
