''' <summary>
''' CSystem
''' </summary>
''' <remarks></remarks>
Namespace Define.Objects.DeviceInfoDetail
    ''' <summary>
    ''' Groups a device's system information as five single items (ProductName, ProductID, Oem,
    ''' SerialNumber, ExternalIfMode) and five nested groups (controller list, supported functions,
    ''' general contact, user contact, time). Copy and Equals each cover all ten properties, so a
    ''' new property needs adding to both.
    ''' </summary>
    Public Class CSystem
        '***********************
        ' Member
        '***********************
        ''' <summary>ProductName</summary>
        Private myProductName As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
        ''' <summary>
        ''' Each field initializer gives its property its own empty instance. The setters store the
        ''' value unchecked, so assigning Nothing is allowed here but makes Copy or Equals fail on
        ''' their next call.
        ''' </summary>
        Public Property ProductName() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myProductName
            End Get
            Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myProductName = Value
            End Set
        End Property

        ''' <summary>ProductID</summary>
        Private myProductID As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
        Public Property ProductID() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myProductID
            End Get
            Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myProductID = Value
            End Set
        End Property

        ''' <summary>Oem</summary>
        Private myOem As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
        Public Property Oem() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myOem
            End Get
            Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myOem = Value
            End Set
        End Property

        ''' <summary>SerialNumber</summary>
        Private mySerialNumber As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
        Public Property SerialNumber() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.mySerialNumber
            End Get
            Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.mySerialNumber = Value
            End Set
        End Property

        ''' <summary>ExternalIfMode</summary>
        Private myExternalIfMode As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
        Public Property ExternalIfMode() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myExternalIfMode
            End Get
            Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myExternalIfMode = Value
            End Set
        End Property

        ''' <summary>ControllerInfoList</summary>
        Private myControllerInfoList As Define.Objects.DeviceInfoDetail.Parameter.System.CControllerInfoList = New Define.Objects.DeviceInfoDetail.Parameter.System.CControllerInfoList()
        ''' <summary>
        ''' This is the first of the five groups. Unlike the items above it, the groups are
        ''' duplicated through their own Copy methods rather than assigned, so each must stay
        ''' non-null for Copy to succeed.
        ''' </summary>
        Public Property ControllerInfoList() As Define.Objects.DeviceInfoDetail.Parameter.System.CControllerInfoList
            Get
                Return Me.myControllerInfoList
            End Get
            Set(ByVal Value As Define.Objects.DeviceInfoDetail.Parameter.System.CControllerInfoList)
                Me.myControllerInfoList = Value
            End Set
        End Property

        ''' <summary>SupportFunction</summary>
        Private mySupportFunction As Define.Objects.DeviceInfoDetail.Parameter.System.CSupportFunction = New Define.Objects.DeviceInfoDetail.Parameter.System.CSupportFunction()
        Public Property SupportFunction() As Define.Objects.DeviceInfoDetail.Parameter.System.CSupportFunction
            Get
                Return Me.mySupportFunction
            End Get
            Set(ByVal Value As Define.Objects.DeviceInfoDetail.Parameter.System.CSupportFunction)
                Me.mySupportFunction = Value
            End Set
        End Property

        ''' <summary>GeneralContact</summary>
        Private myGeneralContact As Define.Objects.DeviceInfoDetail.Parameter.System.CGeneralContact = New Define.Objects.DeviceInfoDetail.Parameter.System.CGeneralContact()
        Public Property GeneralContact() As Define.Objects.DeviceInfoDetail.Parameter.System.CGeneralContact
            Get
                Return Me.myGeneralContact
            End Get
            Set(ByVal Value As Define.Objects.DeviceInfoDetail.Parameter.System.CGeneralContact)
                Me.myGeneralContact = Value
            End Set
        End Property

        ''' <summary>UserContact</summary>
        Private myUserContact As Define.Objects.DeviceInfoDetail.Parameter.System.CUserContact = New Define.Objects.DeviceInfoDetail.Parameter.System.CUserContact()
        Public Property UserContact() As Define.Objects.DeviceInfoDetail.Parameter.System.CUserContact
            Get
                Return Me.myUserContact
            End Get
            Set(ByVal Value As Define.Objects.DeviceInfoDetail.Parameter.System.CUserContact)
                Me.myUserContact = Value
            End Set
        End Property

        ''' <summary>Time</summary>
        Private myTime As Define.Objects.DeviceInfoDetail.Parameter.System.CTime = New Define.Objects.DeviceInfoDetail.Parameter.System.CTime()
        Public Property Time() As Define.Objects.DeviceInfoDetail.Parameter.System.CTime
            Get
                Return Me.myTime
            End Get
            Set(ByVal Value As Define.Objects.DeviceInfoDetail.Parameter.System.CTime)
                Me.myTime = Value
            End Set
        End Property

        ''' <summary>Constructor</summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Starts from a new CSystem and overwrites all ten properties, so the empty instances made
        ''' by the initializers are discarded. The five items are assigned as they stand, while the
        ''' five groups are duplicated through their own Copy methods. If any group on the source is
        ''' Nothing, the call throws and no copy is returned.
        ''' </summary>
        Public Function Copy() As CSystem
            Dim objCopy As CSystem = New CSystem()
            objCopy.ProductName = Me.ProductName
            objCopy.ProductID = Me.ProductID
            objCopy.Oem = Me.Oem
            objCopy.SerialNumber = Me.SerialNumber
            objCopy.ExternalIfMode = Me.ExternalIfMode
            ' The five group copies run in this order. If one of them throws, the partly filled
            ' object is never returned to the caller.
            objCopy.ControllerInfoList = Me.ControllerInfoList.Copy()
            objCopy.SupportFunction = Me.SupportFunction.Copy()
            objCopy.GeneralContact = Me.GeneralContact.Copy()
            objCopy.UserContact = Me.UserContact.Copy()
            objCopy.Time = Me.Time.Copy()

            ' The result is a distinct object, so replacing one of its properties through a setter
            ' does not affect the source.
            Return objCopy
        End Function

        ''' <summary>
        ''' Follows the same short-circuit pattern: properties are tested in declaration order, and
        ''' the first mismatch returns False. objInfo must not be Nothing, and neither may any
        ''' property on this side, because each check calls Equals on it. Only arguments typed as
        ''' CSystem reach this overload; Object-typed arguments go to the inherited Equals.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CSystem) As Boolean
            'ProductName
            If Not Me.ProductName.Equals(objInfo.ProductName) Then
                Return False
            End If
            'ProductID
            If Not Me.ProductID.Equals(objInfo.ProductID) Then
                Return False
            End If
            'Oem
            If Not Me.Oem.Equals(objInfo.Oem) Then
                Return False
            End If
            'SerialNumber
            If Not Me.SerialNumber.Equals(objInfo.SerialNumber) Then
                Return False
            End If
            'ExternalIfMode
            If Not Me.ExternalIfMode.Equals(objInfo.ExternalIfMode) Then
                Return False
            End If
            'ControllerInfoList
            If Not Me.ControllerInfoList.Equals(objInfo.ControllerInfoList) Then
                Return False
            End If
            'SupportFunction
            If Not Me.SupportFunction.Equals(objInfo.SupportFunction) Then
                Return False
            End If
            'GeneralContact
            If Not Me.GeneralContact.Equals(objInfo.GeneralContact) Then
                Return False
            End If
            'UserContact
            If Not Me.UserContact.Equals(objInfo.UserContact) Then
                Return False
            End If
            'Time
            If Not Me.Time.Equals(objInfo.Time) Then
                Return False
            End If

            ' Returned only when all ten properties matched. Two objects that differ only in Time
            ' pass nine checks and fail at the last one.
            Return True
        End Function
    End Class
End Namespace
