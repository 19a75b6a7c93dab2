Namespace GUI.Setting.Authentication.Parameter
    ''' <summary>
    ''' Merges the reference (refer group / level) licence across several accounts, as CCheckBox
    ''' does for a flag: Equals stays True while every account's licence equals the edited one;
    ''' a mixed licence is left as it is in each account.
    ''' </summary>
    Public Class CReferSetting
        Private myEquals As Boolean = True

        Public Property Equals() As Boolean
            Get
                Return myEquals
            End Get
            Set(ByVal Value As Boolean)
                myEquals = Value
            End Set
        End Property

        ''' <summary>Checked: the licence set in the edit dialog is set for every account, mixed or not.</summary>
        Public Property CheckState As CheckState = CheckState.Unchecked

        ''' <summary>The first difference (value comparison of the data objects) ends the merge.</summary>
        Public Sub Compare(ByVal objEdit As DataObjectV719.Device.Address.CReferLicence, ByVal objList As DataObjectV719.Device.Address.CReferLicence)
            If myEquals AndAlso Not objEdit.Equals(objList) Then
                myEquals = False
            End If
        End Sub

        ''' <summary>A merged or explicitly set licence is copied to the account; a mixed one is left.</summary>
        Public Sub Move(ByVal objEdit As DataObjectV719.Device.Address.CReferLicence, ByRef objList As DataObjectV719.Device.Address.CReferLicence)
            If myEquals OrElse CheckState = CheckState.Checked Then
                objList = objEdit.Copy()
            End If
        End Sub
    End Class
End Namespace
