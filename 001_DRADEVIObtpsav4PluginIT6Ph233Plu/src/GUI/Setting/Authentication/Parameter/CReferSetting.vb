Namespace GUI.Setting.Authentication.Parameter
    ''' <summary>
    ''' Merge state of the reference licence across several accounts (UCtlReferSetting reads and sets
    ''' it): the refer-level switch and level, the refer-group switch and one check per refer group
    ''' (by position in the licence's group list), each as CCheckBox / CComboBox do for one value.
    ''' </summary>
    Public Class CReferSetting
        Public ReferLevelEnabledCheck As New CCheckBox
        Public ReferLevelCombo As New CComboBox
        Public ReferGroupEnabledCheck As New CCheckBox
        Private myReferGroupCheck As New List(Of CCheckBox)

        ''' <summary>The merge state of the group at intIndex; made (all values agree so far) on first use.</summary>
        Public ReadOnly Property ReferGroupCheck(ByVal intIndex As Integer) As CCheckBox
            Get
                While myReferGroupCheck.Count <= intIndex
                    myReferGroupCheck.Add(New CCheckBox)
                End While
                Return myReferGroupCheck(intIndex)
            End Get
        End Property
    End Class
End Namespace
