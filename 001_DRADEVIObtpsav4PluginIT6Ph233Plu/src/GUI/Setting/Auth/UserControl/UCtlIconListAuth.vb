' Declares an empty class in the authentication settings namespace.
Namespace GUI.Setting.Auth.UserControl
Public Class UCtlIconListAuth

End Class
End Namespace
