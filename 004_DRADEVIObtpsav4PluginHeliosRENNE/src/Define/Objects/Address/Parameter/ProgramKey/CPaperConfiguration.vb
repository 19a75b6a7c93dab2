' Combines two nested objects, CA4WithLetter and CPrintPaperInfo, and delegates both copying and
' comparison to their own Copy and Equals methods.
Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class CPaperConfiguration
    Private myA4WithLetter As New CA4WithLetter
    Private myPrintPaperInfo As New CPrintPaperInfo

    Public Property A4WithLetter() As CA4WithLetter
        Get
            Return Me.myA4WithLetter
        End Get
        Set(ByVal value As CA4WithLetter)
            Me.myA4WithLetter = value
        End Set
    End Property

    Public Property PrintPaperInfo() As CPrintPaperInfo
        Get
            Return Me.myPrintPaperInfo
        End Get
        Set(ByVal value As CPrintPaperInfo)
            Me.myPrintPaperInfo = value
        End Set
    End Property


    Public Sub New()

    End Sub

    ''' <summary>
    ''' Both members go through their own Copy(), so neither may be Nothing when this runs.
    ''' </summary>
    Public Function Copy() As CPaperConfiguration
        Return New CPaperConfiguration With {
            .A4WithLetter = Me.A4WithLetter.Copy(),
            .PrintPaperInfo = Me.PrintPaperInfo.Copy()
        }
    End Function

    ''' <summary>
    ''' Returns False when A4WithLetter differs, without consulting PrintPaperInfo. objInfo must not
    ''' be Nothing.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CPaperConfiguration) As Boolean
        If A4WithLetter.Equals(objInfo.A4WithLetter) = False Then
            Return False
        End If
        If PrintPaperInfo.Equals(objInfo.PrintPaperInfo) = False Then
            Return False
        End If
        Return True
    End Function
End Class
End Namespace
