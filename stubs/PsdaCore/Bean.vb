' Stand-in for the host application's core library DRADEVIO.bt.psda.Core: DataContainer.BeanDefine.Bean,
' the host's named-value container (a device entry, the application context, access info).
Namespace DRADEVIO.bt.psda.Core.DataContainer.BeanDefine

    <Serializable()>
    Public Class Bean
        Private ReadOnly m_Values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Public Sub SetValue(ByVal name As String, ByVal value As Object)
            m_Values(name) = value
        End Sub

        Public Function GetValue(ByVal name As String) As Object
            Dim v As Object = Nothing
            m_Values.TryGetValue(name, v)
            Return v
        End Function

        ''' <summary>The value as text; "" when the bean holds no such value.</summary>
        Public Function GetValueAsString(ByVal name As String) As String
            Dim v As Object = GetValue(name)
            If v Is Nothing Then Return ""
            Return Convert.ToString(v)
        End Function

        ''' <summary>A nested bean; a new empty one is kept under the name when there is none.</summary>
        Public Function GetValueAsBean(ByVal name As String) As Bean
            Dim b As Bean = TryCast(GetValue(name), Bean)
            If b Is Nothing Then
                b = New Bean
                m_Values(name) = b
            End If
            Return b
        End Function

        Public ReadOnly Property Names As ICollection(Of String)
            Get
                Return m_Values.Keys
            End Get
        End Property
    End Class
End Namespace
