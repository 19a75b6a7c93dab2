' Wraps one CProtocolAssignList and forwards both Copy and Equals to it. Work passes down the
' chain from CProtocolAssign to CProtocolAssignList to CProtocolAssignInfo. The wrapped list
' starts as a new instance, so a fresh object can be copied or compared at once.
Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral

    ''' ----------------------------------------------------------------------------
    ''' <summary>
    '''     プロトコル割り当てクラス</summary>
    ''' ----------------------------------------------------------------------------
    Public Class CProtocolAssign

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     プロトコル割り当て情報一覧クラス</summary>
        ''' ----------------------------------------------------------------------------
        Private myProtocolAssignList As New CProtocolAssignList

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     プロトコル割り当て情報一覧クラス</summary>
        ''' ----------------------------------------------------------------------------
        Public Property ProtocolAssignList() As CProtocolAssignList
            Get
                ' If the setter is given Nothing, Copy and Equals raise NullReferenceException
                ' when they call into the list.
                Return (Me.myProtocolAssignList)
            End Get
            Set(ByVal value As CProtocolAssignList)
                Me.myProtocolAssignList = value
            End Set
        End Property

        ''' <summary>
        '''     コンストラクタ</summary>
        Public Sub New()

        End Sub

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     複製</summary>
        ''' ----------------------------------------------------------------------------
        Public Function Copy() As CProtocolAssign
            ' One Copy here produces a new object at each level of the chain: this wrapper, a list
            ' from CProtocolAssignList.Copy and an info object from CProtocolAssignInfo.Copy
            ' inside it. Only the CDefineItem values below that level are assigned as they stand.
            Dim objCopy As New CProtocolAssign

            objCopy.ProtocolAssignList = Me.ProtocolAssignList.Copy()

            Return (objCopy)
        End Function

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     プロトコル割り当てクラス同士の比較</summary>
        ''' <param name="objInfo">プロトコル割り当てクラス(プロファイル)</param>
        ''' ----------------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CProtocolAssign) As Boolean
            'AssignList
            If (Not Me.ProtocolAssignList.Equals(objInfo.ProtocolAssignList)) Then
                ' The result is decided entirely by CProtocolAssignList.Equals, which checks
                ' ArraySize and then the nine items of its element. An objInfo of Nothing raises
                ' NullReferenceException here.
                Return (False)
            End If
            Return (True)
        End Function
    End Class
End Namespace
