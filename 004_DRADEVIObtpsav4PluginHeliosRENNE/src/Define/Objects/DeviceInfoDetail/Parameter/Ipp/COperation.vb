' Models IPP operation entries with two types. COperation holds the index, operation type and
' on/off flag of one entry, and COperationList pairs a count with a single COperation. Both
' constructors fill every member, so Copy and Equals can be used on a new instance straight away.
' The list's Copy delegates to COperation.Copy, which gives the result its own COperation object,
' while CDefineItem members are assigned as they are. Equals on each type checks members in
' declaration order and returns False at the first mismatch.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.Ipp

    ''' <summary>
    ''' Operation一覧
    ''' </summary>
    Public Class COperation

#Region "メンバー変数宣言"

        Private myIndex As CDefineItem 'Operation index (0-N)
        Private myType As CDefineItem 'ジョブの動作種類 enum 0:PrintJob 1:Validate J1:PrintUri 2:Validate U2 3:Reprocess-Job 4:Cancel-Job 5:Get-Job-Attributes 6:Get-Jobs
        Private myEnable As CDefineItem 'TRUE/FALSE

#End Region

#Region "プロパティー宣言"

        Property Index As CDefineItem
            Get
                Return myIndex
            End Get
            Set(value As CDefineItem)
                myIndex = value
            End Set
        End Property

        Property Type As CDefineItem
            Get
                Return myType
            End Get
            Set(value As CDefineItem)
                myType = value
            End Set
        End Property

        Property Enable As CDefineItem
            Get
                Return myEnable
            End Get
            Set(value As CDefineItem)
                myEnable = value
            End Set
        End Property

#End Region

        ''' <summary>
        ''' Every member gets an item here, so a new COperation can be copied or compared without
        ''' setup.
        ''' </summary>
        Public Sub New()
            myIndex = New CDefineItem
            myType = New CDefineItem
            myEnable = New CDefineItem
        End Sub

        Public Function Copy() As COperation
            Dim myCopy As New COperation
            myCopy.Index = Me.Index
            myCopy.Type = Me.Type
            myCopy.Enable = Me.Enable
            Return myCopy
        End Function

        ''' <summary>
        ''' Returns False as soon as Index, then Type, then Enable differs; for two operations with
        ''' equal Index but different Type, Enable is never compared. objInfo must not be Nothing.
        ''' </summary>
        Public Function Equals(objInfo As COperation) As Boolean
            If Not Me.Index.Equals(objInfo.Index) Then Return False
            If Not Me.Type.Equals(objInfo.Type) Then Return False
            If Not Me.Enable.Equals(objInfo.Enable) Then Return False
            Return True
        End Function

    End Class

    ''' <summary>
    ''' Operation一覧
    ''' </summary>
    Public Class COperationList

#Region "メンバー変数宣言"

        ''' <summary>
        ''' The class stores one COperation beside this count, not one object per entry. Copy and
        ''' Equals only carry over and compare the count.
        ''' </summary>
        Private myArraySize As CDefineItem 'Operationの数
        Private myOperation As COperation 'Operation

#End Region

#Region "プロパティー宣言"

        Property ArraySize As CDefineItem
            Get
                Return myArraySize
            End Get
            Set(value As CDefineItem)
                myArraySize = value
            End Set
        End Property

        Property Operation As COperation
            Get
                Return myOperation
            End Get
            Set(value As COperation)
                myOperation = value
            End Set
        End Property

#End Region

        Public Sub New()
            myArraySize = New CDefineItem
            myOperation = New COperation
        End Sub

        Public Function Copy() As COperationList
            Dim myCopy As New COperationList
            myCopy.ArraySize = Me.ArraySize
            ' Going through COperation.Copy gives the copy a separate COperation object, so later
            ' assigning a new Index, Type or Enable on one list's Operation leaves the other
            ' list's Operation unchanged.
            myCopy.Operation = Me.Operation.Copy
            Return myCopy
        End Function

        ''' <summary>
        ''' Compares the count first, then hands the single element to COperation.Equals; objInfo
        ''' must not be Nothing.
        ''' </summary>
        Public Function Equals(objInfo As COperationList) As Boolean
            If Not Me.ArraySize.Equals(objInfo.ArraySize) Then Return False
            If Not Me.Operation.Equals(objInfo.Operation) Then Return False
            Return True
        End Function

    End Class

End Namespace
