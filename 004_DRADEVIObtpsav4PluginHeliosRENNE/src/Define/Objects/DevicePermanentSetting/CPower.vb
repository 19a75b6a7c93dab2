' Describes the definition items for power settings in nine properties: five plain CDefineItem and
' four nested classes (LowPower, SleepMode, AutoPowerOff and ManualStapleSetting). Copy and the
' typed Equals run top-down through the same tree, and each nested class delegates to its own
' items, so a change to one leaf is seen by the top-level call. AutoPowerOff takes its time
' definition from the DeviceInfoDetail CTime type rather than a CDefineItem.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting
    ''' <summary>
    ''' Definition items of Power (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CPower
        ''' <summary>
        ''' Every property is created here, so Copy and Equals call members without Nothing checks.
        ''' That holds only as long as no caller assigns Nothing.
        ''' </summary>
        Public Property LowPower As New CLowPower
        Public Property SleepMode As New CSleepMode
        Public Property SavePowerKey As New CDefineItem
        Public Property DeepSleep As New CDefineItem
        Public Property FaxPowerSave As New CDefineItem
        Public Property AutoPowerOff As New CAutoPowerOff
        Public Property FaxScanPowerSave As New CDefineItem
        Public Property ManualStapleSetting As New CManualStapleSetting
        Public Property ElectrostaticSensor As New CDefineItem

        ''' <summary>
        ''' Definition items of LowPower (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CLowPower
            ''' <summary>
            ''' LowPower wraps a single item in a class, so its Copy and Equals simply pass through
            ''' to Value.
            ''' </summary>
            Public Property Value As New CDefineItem

            Public Function Copy() As CLowPower
                Dim objCopy As New CLowPower
                objCopy.Value = Me.Value.Copy()
                Return objCopy
            End Function

            Public Overloads Function Equals(ByVal objInfo As CLowPower) As Boolean
                If Me.Value.Equals(objInfo.Value) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Definition items of SleepMode (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CSleepMode
            Public Property Enable As New CDefineItem
            Public Property Value As New CDefineItem

            Public Function Copy() As CSleepMode
                Dim objCopy As New CSleepMode
                objCopy.Enable = Me.Enable.Copy()
                objCopy.Value = Me.Value.Copy()
                Return objCopy
            End Function

            Public Overloads Function Equals(ByVal objInfo As CSleepMode) As Boolean
                If Me.Enable.Equals(objInfo.Enable) = False Then Return False
                If Me.Value.Equals(objInfo.Value) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Definition items of AutoPowerOff (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CAutoPowerOff
            Public Property Enable As New CDefineItem
            ''' <summary>
            ''' Global. anchors the name at the root namespace, so a nearer namespace or type named
            ''' System cannot capture it. Copying and comparing this member use CTime's own Copy and
            ''' Equals.
            ''' </summary>
            Public Property Time As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.System.CTime

            Public Function Copy() As CAutoPowerOff
                Dim objCopy As New CAutoPowerOff
                objCopy.Enable = Me.Enable.Copy()
                objCopy.Time = Me.Time.Copy()
                Return objCopy
            End Function

            ''' <summary>
            ''' Enable is compared before Time, so a differing Enable returns False without calling
            ''' CTime.Equals.
            ''' </summary>
            Public Overloads Function Equals(ByVal objInfo As CAutoPowerOff) As Boolean
                If Me.Enable.Equals(objInfo.Enable) = False Then Return False
                If Me.Time.Equals(objInfo.Time) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Definition items of ManualStapleSetting (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CManualStapleSetting
            Public Property ManualStaplePriority As New CDefineItem
            Public Property StapleStartTime As New CDefineItem

            Public Function Copy() As CManualStapleSetting
                Dim objCopy As New CManualStapleSetting
                objCopy.ManualStaplePriority = Me.ManualStaplePriority.Copy()
                objCopy.StapleStartTime = Me.StapleStartTime.Copy()
                Return objCopy
            End Function

            Public Overloads Function Equals(ByVal objInfo As CManualStapleSetting) As Boolean
                If Me.ManualStaplePriority.Equals(objInfo.ManualStaplePriority) = False Then Return False
                If Me.StapleStartTime.Equals(objInfo.StapleStartTime) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Each of the nine properties is copied in declaration order. A new property must be added
        ''' here and in Equals, or copies keep the new instance's default item instead of the
        ''' source's.
        ''' </summary>
        Public Function Copy() As CPower
            Dim objCopy As New CPower
            objCopy.LowPower = Me.LowPower.Copy()
            objCopy.SleepMode = Me.SleepMode.Copy()
            objCopy.SavePowerKey = Me.SavePowerKey.Copy()
            objCopy.DeepSleep = Me.DeepSleep.Copy()
            objCopy.FaxPowerSave = Me.FaxPowerSave.Copy()
            objCopy.AutoPowerOff = Me.AutoPowerOff.Copy()
            objCopy.FaxScanPowerSave = Me.FaxScanPowerSave.Copy()
            objCopy.ManualStapleSetting = Me.ManualStapleSetting.Copy()
            objCopy.ElectrostaticSensor = Me.ElectrostaticSensor.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' Example: only ManualStapleSetting.StapleStartTime differs. The first six checks pass,
        ''' then CManualStapleSetting.Equals finds ManualStaplePriority equal and StapleStartTime
        ''' not. False is returned before ElectrostaticSensor is compared. objInfo must not be
        ''' Nothing.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CPower) As Boolean
            If Me.LowPower.Equals(objInfo.LowPower) = False Then Return False
            If Me.SleepMode.Equals(objInfo.SleepMode) = False Then Return False
            If Me.SavePowerKey.Equals(objInfo.SavePowerKey) = False Then Return False
            If Me.DeepSleep.Equals(objInfo.DeepSleep) = False Then Return False
            If Me.FaxPowerSave.Equals(objInfo.FaxPowerSave) = False Then Return False
            If Me.AutoPowerOff.Equals(objInfo.AutoPowerOff) = False Then Return False
            If Me.FaxScanPowerSave.Equals(objInfo.FaxScanPowerSave) = False Then Return False
            If Me.ManualStapleSetting.Equals(objInfo.ManualStapleSetting) = False Then Return False
            If Me.ElectrostaticSensor.Equals(objInfo.ElectrostaticSensor) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
