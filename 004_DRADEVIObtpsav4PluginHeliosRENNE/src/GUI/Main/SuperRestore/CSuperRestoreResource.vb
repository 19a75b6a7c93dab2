' Gives the display names of the three wizard functions whose backup super restore writes back,
' each read from the resources by a key under GUI.Main.SuperRestore.
Namespace GUI.Main.SuperRestore
    ''' <summary>Names of the functions whose backup the super-restore wizard puts back.</summary>
    Public Class CSuperRestoreResource

        ''' <summary>
        ''' Shared, so callers need no instance; the text is looked up again on every read and never
        ''' stored.
        ''' </summary>
        Public Shared ReadOnly Property Function_ChangeCounter() As String
            Get
                Return Library.CResource.GetResource("GUI.Main.SuperRestore.Function_ChangeCounter", "", "Change counter area")
            End Get
        End Property

        Public Shared ReadOnly Property Function_ChangeMode() As String
            Get
                Return Library.CResource.GetResource("GUI.Main.SuperRestore.Function_ChangeMode", "", "Change authentication mode")
            End Get
        End Property

        Public Shared ReadOnly Property Function_AuthRestore() As String
            Get
                Return Library.CResource.GetResource("GUI.Main.SuperRestore.Function_AuthRestore", "", "Authentication restore")
            End Get
        End Property
    End Class
End Namespace
