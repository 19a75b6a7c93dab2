' Holds three CDefineItem switches for scan to USB, USB print and USB to box. The constructor
' fills all three, Copy duplicates each one through its own Copy, and Equals compares them in that
' order.
Namespace Define.Objects.DevicePermanentSetting

    ''' <summary>
    ''' USBList.ScanToUsb - 使用する | 使用しない
    ''' USBList.UsbPrint - 使用する | 使用しない
    ''' USBList.UsbToBox - 使用する | 使用しない
    ''' </summary>
    Public Class CUsbList

        ' Enhancement.USBList.ScanToUsb
        Private myScanToUsb As Defines.Parameter.CDefineItem
        ' Enhancement.USBList.UsbPrint
        Private myUsbPrint As Defines.Parameter.CDefineItem
        ' Enhancement.USBList.UsbToBox
        Private myUsbToBox As Defines.Parameter.CDefineItem

        Public Property ScanToUsb As Defines.Parameter.CDefineItem
            Get
                Return myScanToUsb
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myScanToUsb = value
            End Set
        End Property

        Public Property UsbPrint As Defines.Parameter.CDefineItem
            Get
                Return myUsbPrint
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myUsbPrint = value
            End Set
        End Property

        Public Property UsbToBox As Defines.Parameter.CDefineItem
            Get
                Return myUsbToBox
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myUsbToBox = value
            End Set
        End Property

        ''' <summary>
        ''' Filling all three items here means a new CUsbList can be copied or compared at once; a
        ''' setter that later stores Nothing would make Copy and Equals throw.
        ''' </summary>
        Public Sub New()
            myScanToUsb = New Defines.Parameter.CDefineItem
            myUsbPrint = New Defines.Parameter.CDefineItem
            myUsbToBox = New Defines.Parameter.CDefineItem
        End Sub

        ''' <summary>
        ''' The three switches are each duplicated through their own Copy. The
        ''' constructor's fresh items are discarded by the initializer.
        ''' </summary>
        Public Function Copy() As CUsbList
            Return New CUsbList() With {.ScanToUsb = Me.ScanToUsb.Copy(), .UsbPrint = Me.UsbPrint.Copy(), .UsbToBox = Me.UsbToBox.Copy()}
        End Function

        ''' <summary>
        ''' This is an overload only, so calls typed as Object still use reference equality. A
        ''' Nothing argument throws when its ScanToUsb is read, before any comparison runs.
        ''' </summary>
        Public Overloads Function Equals(objInfo As CUsbList) As Boolean
            If Not Me.ScanToUsb.Equals(objInfo.ScanToUsb) Then Return False
            If Not Me.UsbPrint.Equals(objInfo.UsbPrint) Then Return False
            If Not Me.UsbToBox.Equals(objInfo.UsbToBox) Then Return False

            ' Returns True only when ScanToUsb, UsbPrint and UsbToBox all compare equal; the first
            ' difference returns False at once.
            Return True
        End Function

    End Class

End Namespace
