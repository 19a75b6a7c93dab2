' Stand-in for DRADEVIO.bt.psa.v2.Library.AppSetting.CRegistry (host settings library): the
' application's settings under one registry subkey (HKEY_CURRENT_USER\Software\DRADEVIO\PSDAV2\<subkey>).
Imports Microsoft.Win32

Namespace DRADEVIO.bt.psa.v2.Library.AppSetting

    Public Class CRegistry
        Public Const ROOT_KEY As String = "Software\DRADEVIO\PSDAV2"

        Private ReadOnly mySubKey As String

        Public Sub New(ByVal subKey As String)
            mySubKey = ROOT_KEY & "\" & subKey
        End Sub

        ''' <summary>The stored value, or Nothing when the value or the key is missing.</summary>
        Public Function GetValue(ByVal name As String) As Object
            Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(mySubKey, False)
                If key Is Nothing Then Return Nothing
                Return key.GetValue(name)
            End Using
        End Function

        Public Sub SetValue(ByVal name As String, ByVal value As String)
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(mySubKey)
                key.SetValue(name, value)
            End Using
        End Sub
    End Class
End Namespace
