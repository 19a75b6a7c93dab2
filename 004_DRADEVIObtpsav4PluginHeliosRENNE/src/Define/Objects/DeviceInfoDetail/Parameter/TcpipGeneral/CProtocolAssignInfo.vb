' Holds nine CDefineItem values for one protocol assignment, each behind a read/write property
' over a field created with New. They are Index, Entry, Name, ProtocolDiscrimination, PortAssign
' and the From and To bounds for source and destination ports. Copy assigns the same nine items to
' a fresh instance. Equals compares them in that order and returns at the first mismatch.
' CProtocolAssignList holds one instance and reaches both methods through its own Copy and Equals.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral
    ''' ----------------------------------------------------------------------------
    ''' <summary>
    '''     プロトコル割り当て情報クラス</summary>
    ''' ----------------------------------------------------------------------------
    Public Class CProtocolAssignInfo
        ' ''' ----------------------------------------------------------------------------
        ' ''' <summary>
        ' '''     Index</summary>
        ' ''' ----------------------------------------------------------------------------
        Private myIndex As New CDefineItem
        ' ''' ----------------------------------------------------------------------------
        ' ''' <summary>
        ' '''     Entry</summary>
        ' ''' ----------------------------------------------------------------------------
        Private myEntry As New CDefineItem
        ' ''' ----------------------------------------------------------------------------
        ' ''' <summary>
        ' '''     Name</summary>
        ' ''' ----------------------------------------------------------------------------
        Private myName As New CDefineItem
        ' ''' ----------------------------------------------------------------------------
        ' ''' <summary>
        ' '''     ProtocolDiscrimination</summary>
        ' ''' ----------------------------------------------------------------------------
        Private myProtocolDiscrimination As New CDefineItem
        ' ''' ----------------------------------------------------------------------------
        ' ''' <summary>
        ' '''     PortAssign</summary>
        ' ''' ----------------------------------------------------------------------------
        Private myPortAssign As New CDefineItem
        ' ''' ----------------------------------------------------------------------------
        ' ''' <summary>
        ' '''     SrcPortFrom</summary>
        ' ''' ----------------------------------------------------------------------------
        Private mySrcPortFrom As New CDefineItem
        ' ''' ----------------------------------------------------------------------------
        ' ''' <summary>
        ' '''     SrcPortTo</summary>
        ' ''' ----------------------------------------------------------------------------
        Private mySrcPortTo As New CDefineItem
        ' ''' ----------------------------------------------------------------------------
        ' ''' <summary>
        ' '''     DstPortFrom</summary>
        ' ''' ----------------------------------------------------------------------------
        Private myDstPortFrom As New CDefineItem

        ' ''' ----------------------------------------------------------------------------
        ' ''' <summary>
        ' '''     DstPortTo</summary>
        ' ''' ----------------------------------------------------------------------------
        Private myDstPortTo As New CDefineItem

        ''' <summary>
        ''' The properties, Copy and Equals all list the nine items in the same order. A new item
        ''' therefore needs a property, an assignment in Copy and a check in Equals before it takes
        ''' part in copying and comparison.
        ''' </summary>
        Public Property Index() As CDefineItem
            Get
                Return (Me.myIndex)
            End Get
            Set(ByVal value As CDefineItem)
                ' Each setter stores the given item as is, with no check and no Copy call.
                Me.myIndex = value
            End Set
        End Property

        Public Property Entry() As CDefineItem
            Get
                Return (Me.myEntry)
            End Get
            Set(ByVal value As CDefineItem)
                Me.myEntry = value
            End Set
        End Property

        Public Property Name() As CDefineItem
            Get
                Return (Me.myName)
            End Get
            Set(ByVal value As CDefineItem)
                Me.myName = value
            End Set
        End Property

        Public Property ProtocolDiscrimination() As CDefineItem
            Get
                Return (Me.myProtocolDiscrimination)
            End Get
            Set(ByVal value As CDefineItem)
                Me.myProtocolDiscrimination = value
            End Set
        End Property

        Public Property PortAssign() As CDefineItem
            Get
                Return (Me.myPortAssign)
            End Get
            Set(ByVal value As CDefineItem)
                Me.myPortAssign = value
            End Set
        End Property

        ''' <summary>
        ''' The four port bounds are independent items. Nothing here checks that a From bound is no
        ''' greater than its To bound, so whatever pair is set is kept and compared as given.
        ''' </summary>
        Public Property SrcPortFrom() As CDefineItem
            Get
                Return (Me.mySrcPortFrom)
            End Get
            Set(ByVal value As CDefineItem)
                Me.mySrcPortFrom = value
            End Set
        End Property

        Public Property SrcPortTo() As CDefineItem
            Get
                Return (Me.mySrcPortTo)
            End Get
            Set(ByVal value As CDefineItem)
                Me.mySrcPortTo = value
            End Set
        End Property

        Public Property DstPortFrom() As CDefineItem
            Get
                Return (Me.myDstPortFrom)
            End Get
            Set(ByVal value As CDefineItem)
                Me.myDstPortFrom = value
            End Set
        End Property

        Public Property DstPortTo() As CDefineItem
            Get
                Return (Me.myDstPortTo)
            End Get
            Set(ByVal value As CDefineItem)
                Me.myDstPortTo = value
            End Set
        End Property

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     複製</summary>
        ''' ----------------------------------------------------------------------------
        Public Function Copy() As CProtocolAssignInfo
            ' The constructor's field initialisers fill all nine slots first. The assignments
            ' below then replace each slot with the original's item, with no Copy call on any of
            ' them.
            Dim objCopy As New CProtocolAssignInfo

            objCopy.Index = Me.Index
            objCopy.Entry = Me.Entry
            objCopy.Name = Me.Name
            objCopy.ProtocolDiscrimination = Me.ProtocolDiscrimination
            objCopy.PortAssign = Me.PortAssign
            objCopy.SrcPortFrom = Me.SrcPortFrom
            objCopy.SrcPortTo = Me.SrcPortTo
            objCopy.DstPortFrom = Me.DstPortFrom
            ' DstPortTo is the last of the nine assignments, matching its place as the final check
            ' in Equals.
            objCopy.DstPortTo = Me.DstPortTo

            Return (objCopy)
        End Function

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     プロトコル割り当て情報クラス同士の比較</summary>
        ''' <param name="objInfo">プロトコル割り当て情報クラス(プロファイル)</param>
        ''' ----------------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CProtocolAssignInfo) As Boolean

            ' Index
            If (Not Me.Index.Equals(objInfo.Index)) Then
                ' The nine checks run in declaration order. Objects that differ only in DstPortTo
                ' pass eight comparisons before the ninth returns False, while a differing Index
                ' returns here after one. An objInfo of Nothing throws at this first access.
                Return (False)
            End If

            ' Entry
            If (Not Me.Entry.Equals(objInfo.Entry)) Then
                Return (False)
            End If

            ' Name
            If (Not Me.Name.Equals(objInfo.Name)) Then
                Return (False)
            End If

            ' ProtocolDiscrimination
            If (Not Me.ProtocolDiscrimination.Equals(objInfo.ProtocolDiscrimination)) Then
                ' ProtocolDiscrimination is the fourth check, so a mismatch here skips PortAssign
                ' and all four port bounds.
                Return (False)
            End If

            ' PortAssign
            If (Not Me.PortAssign.Equals(objInfo.PortAssign)) Then
                Return (False)
            End If

            ' SrcPortFrom
            If (Not Me.SrcPortFrom.Equals(objInfo.SrcPortFrom)) Then
                ' The From and To items of each range are checked separately. A mismatch in
                ' SrcPortFrom returns before SrcPortTo is looked at.
                Return (False)
            End If

            ' SrcPortTo
            If (Not Me.SrcPortTo.Equals(objInfo.SrcPortTo)) Then
                Return (False)
            End If

            ' DstPortFrom
            If (Not Me.DstPortFrom.Equals(objInfo.DstPortFrom)) Then
                Return (False)
            End If

            ' DstPortTo
            If (Not Me.DstPortTo.Equals(objInfo.DstPortTo)) Then
                Return (False)
            End If

            ' True only after all nine pairs match. This method is not an override of
            ' Object.Equals(Object), so comparisons made through Object do not call it.
            Return (True)
        End Function
    End Class
End Namespace
