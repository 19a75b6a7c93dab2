Namespace Define
    ''' <summary>One input error found by Validater.Execute(s), in Validater.ErrorLists.</summary>
    Public Class ErrorListItem
        ''' <summary>The item in error: a member of the Constant.Fixed enum of the checked root.</summary>
        Public Property ErrorItem As Object
        ''' <summary>The item in error as a program key item (when the checked root is a program key).</summary>
        Public ReadOnly Property ErrorItem_PROGRAM_KEY As Constant.Fixed.PROGRAM_KEY
            Get
                If TypeOf ErrorItem Is Constant.Fixed.PROGRAM_KEY Then
                    Return CType(ErrorItem, Constant.Fixed.PROGRAM_KEY)
                End If
                Return Constant.Fixed.PROGRAM_KEY.None
            End Get
        End Property
        ''' <summary>The item in error as an IPsec item (when the checked root is the TCP/IP general setting).</summary>
        Public ReadOnly Property ErrorItem_TCPIP_GENERAL_IPSEC As Constant.Fixed.TCPIP_GENERAL_IPSEC
            Get
                If TypeOf ErrorItem Is Constant.Fixed.TCPIP_GENERAL_IPSEC Then
                    Return CType(ErrorItem, Constant.Fixed.TCPIP_GENERAL_IPSEC)
                End If
                Return Constant.Fixed.TCPIP_GENERAL_IPSEC.None
            End Get
        End Property
        Public Property ErrorStatus As Constant.Fixed.ERR_STATUS
        Public Property ErrorFormatPatternValue As String = ""
        Public Property ErrorCatecory As Constant.Fixed.CATEGORY
        ''' <summary>Position in the list the item belongs to (-1: not in a list).</summary>
        Public Property ErrorArrayPoint As Integer = -1
    End Class
End Namespace
