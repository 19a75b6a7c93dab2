' Stand-in for the maker's converters DRADEVIO.bt.psa.v4.DataConvertV719: finds the older formats'
' data object types by name in the data object libraries the program has (loading them when needed).
Imports System.Reflection

Namespace DRADEVIO.bt.psa.v4.DataConvertV719
    Public NotInheritable Class CVersionTypes
        Private Shared ReadOnly Libraries As String() = {"DRADEVIO.bt.psa.v4.DataObjectVxx", "DRADEVIO.bt.psa.v2.DataObject", "DRADEVIO.bt.psa.v2.DataObjectV23", "DRADEVIO.bt.psa.v3.DataObjectV30", "DRADEVIO.bt.psa.v3.DataObjectV32", "DRADEVIO.bt.psa.v3.DataObjectV30B"}

        ''' <summary>The type of that full name; an exception names it when no library has it.</summary>
        Public Shared Function Find(ByVal fullName As String) As Type
            For Each a As Assembly In AppDomain.CurrentDomain.GetAssemblies()
                Dim t As Type = a.GetType(fullName, False)
                If t IsNot Nothing Then Return t
            Next
            For Each name As String In Libraries
                Try
                    Dim t As Type = Assembly.Load(name).GetType(fullName, False)
                    If t IsNot Nothing Then Return t
                Catch ex As IO.IOException
                End Try
            Next
            Throw New TypeLoadException("no data object library holds " & fullName)
        End Function
    End Class
End Namespace
