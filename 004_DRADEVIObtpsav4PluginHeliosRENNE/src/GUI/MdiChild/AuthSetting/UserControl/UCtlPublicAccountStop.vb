Namespace GUI.MdiChild.AuthSetting.UserControl
''' <summary>
''' Whether the public user's account is suspended: one on/off option with its help text, so it is
''' the authentication screen's check panel (UCtlCheck) under its own name.
''' </summary>
Public Class UCtlPublicAccountStop
    Inherits UCtlCheck
End Class
End Namespace
