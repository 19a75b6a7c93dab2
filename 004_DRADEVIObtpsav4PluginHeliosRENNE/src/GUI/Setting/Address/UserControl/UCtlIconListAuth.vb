' Declares an empty class beside the address icon list, with no members.
Namespace GUI.Setting.Address.UserControl
Public Class UCtlIconListAuth

End Class
End Namespace
