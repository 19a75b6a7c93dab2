' Groups three CDefineItem values, TypeInfo, Name and Version, behind read/write properties. Each
' field starts as a new CDefineItem. Copy puts those same items into a fresh instance. Equals
' compares them pair by pair in the same order and returns at the first pair whose
' CDefineItem.Equals reports a difference.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.System
    ''' ----------------------------------------------------------------------------
    ''' <summary>
    '''     コントローラー情報クラス</summary>
    ''' ----------------------------------------------------------------------------
    Public Class CControllerInfo
        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     TypeInfo</summary>
        ''' ----------------------------------------------------------------------------
        Private myTypeInfo As New CDefineItem

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     Name</summary>
        ''' ----------------------------------------------------------------------------
        Private myName As New CDefineItem

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     Version</summary>
        ''' ----------------------------------------------------------------------------
        Private myVersion As New CDefineItem

        ''' <summary>
        ''' Like each setter in this class, this stores the given item as is, with no check and no
        ''' Copy call, so a later Copy or Equals reads exactly what was set.
        ''' </summary>
        Public Property TypeInfo() As CDefineItem
            Get
                Return (Me.myTypeInfo)
            End Get
            Set(ByVal value As CDefineItem)
                Me.myTypeInfo = value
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

        Public Property Version() As CDefineItem
            Get
                Return (Me.myVersion)
            End Get
            Set(ByVal value As CDefineItem)
                Me.myVersion = value
            End Set
        End Property

        ''' <summary>
        ''' Field initialisers run before this empty body, so a new instance already holds an item
        ''' in all three slots for Copy and Equals to read.
        ''' </summary>
        Public Sub New()


        End Sub

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     複製</summary>
        ''' ----------------------------------------------------------------------------
        Public Function Copy() As CControllerInfo
            ' The new instance's own default items are replaced one by one. Each item is handed
            ' over as its getter returns it, with no Copy call, so whether original and copy share
            ' an item depends on CDefineItem itself.
            Dim objCopy As New CControllerInfo

            objCopy.TypeInfo = Me.TypeInfo
            objCopy.Name = Me.Name
            objCopy.Version = Me.Version

            Return (objCopy)
        End Function

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     コントローラー情報クラス同士の比較</summary>
        ''' <param name="objInfo">コントローラー情報クラス(プロファイル)</param>
        ''' ----------------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CControllerInfo) As Boolean
            'TypeInfo
            If (Not Me.TypeInfo.Equals(objInfo.TypeInfo)) Then
                ' A TypeInfo mismatch returns here without looking at Name or Version. An objInfo
                ' of Nothing raises NullReferenceException at the first member access above.
                Return (False)
            End If

            'Name
            If (Not Me.Name.Equals(objInfo.Name)) Then
                Return (False)
            End If

            'Version
            If (Not Me.Version.Equals(objInfo.Version)) Then
                Return (False)
            End If
            ' Reached only when all three pairs match. This method does not override
            ' Object.Equals(Object), so comparisons made through an Object reference, as
            ' collections do, never reach it.
            Return (True)
        End Function

    End Class
End Namespace
