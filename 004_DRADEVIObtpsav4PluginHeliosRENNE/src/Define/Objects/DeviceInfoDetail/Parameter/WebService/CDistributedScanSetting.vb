' Holds one setting item and lets callers duplicate an instance or compare two instances item by
' item through CDefineItem.Equals.
Namespace Define.Objects.DeviceInfoDetail.Parameter.WebService

    Public Class CDistributedScanSetting
        Private myEnable As New Defines.Parameter.CDefineItem

        Public Property Enable() As Defines.Parameter.CDefineItem
            Get
                Return Me.myEnable
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myEnable = value
            End Set
        End Property

        Public Function Copy() As CDistributedScanSetting
            Dim objNew As New CDistributedScanSetting

            ' The item is assigned directly, with no Copy call on it, so the new instance holds
            ' the same Enable value this one holds.
            objNew.Enable = Enable

            Return objNew
        End Function

        ''' <summary>
        ''' Overloads adds a typed Equals beside Object.Equals, so a call made through an
        ''' Object-typed reference reaches Object.Equals instead. objInfo must not be Nothing,
        ''' because its property is read without a check.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CDistributedScanSetting) As Boolean

            If Not Enable.Equals(objInfo.Enable) Then
                Return False
            End If

            Return True
        End Function
    End Class
End Namespace
