' Describes the definition items of one authenticated user's settings: seven scalar items from
' AuthNo to TrackName, then groups for function limits, box numbers, total, color and
' black-and-white printing, color sending, reference licences, and an empowerment-authority object
' from the Auth.Parameter.AuthUserSetting namespace. Every group except EmpowermentAuthority is a
' class nested here, and each class offers the same pair of methods. Copy builds a fresh instance
' and fills each property from that member's Copy, and Equals compares members in declaration
' order and stops at the first difference. The deepest path runs through ReferLicence,
' ReferGroupSetting, ReferGroupList and ReferLicenceGroup before reaching CDefineItem.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth
    ''' <summary>
    ''' Definition items of AuthUserSetting (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CAuthUserSetting
        ''' <summary>
        ''' All fifteen properties are created with New, and Copy and Equals dereference each
        ''' without a Nothing check, so a property set to Nothing makes both methods throw.
        ''' </summary>
        Public Property AuthNo As New CDefineItem
        Public Property UserType As New CDefineItem
        Public Property UserName As New CDefineItem
        Public Property Password As New CDefineItem
        Public Property PINCode As New CDefineItem
        Public Property Address As New CDefineItem
        Public Property TrackName As New CDefineItem
        ''' <summary>
        ''' FunctionLimit through ReferLicence use public classes nested in this type, so code
        ''' elsewhere refers to them as CAuthUserSetting.CFunctionLimit and so on.
        ''' </summary>
        Public Property FunctionLimit As New CFunctionLimit
        Public Property BoxNumberLimit As New CBoxNumberLimit
        Public Property TotalPrint As New CTotalPrint
        Public Property ColorPrint As New CColorPrint
        Public Property BwPrint As New CBwPrint
        Public Property ColorSend As New CColorSend
        Public Property ReferLicence As New CReferLicence
        ''' <summary>
        ''' EmpowermentAuthority is the one group whose class is declared outside this type; its
        ''' Copy and Equals are called the same way as the nested groups'.
        ''' </summary>
        Public Property EmpowermentAuthority As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth.Parameter.AuthUserSetting.CEmpowermentAuthority

        ''' <summary>
        ''' Definition items of FunctionLimit (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CFunctionLimit
            ''' <summary>
            ''' A new function flag must be added to the property list, Copy and Equals together;
            ''' otherwise a copy carries a fresh default item from New, and Equals ignores the flag.
            ''' </summary>
            Public Property EnablePrint As New CDefineItem
            Public Property EnableScan As New CDefineItem
            Public Property EnablePrintSend As New CDefineItem
            Public Property EnableCopy As New CDefineItem
            Public Property EnableFaxSend As New CDefineItem
            Public Property EnableBox As New CDefineItem
            Public Property EnableScanToUsb As New CDefineItem

            ''' <summary>
            ''' Copies the seven flags in declaration order into a new instance.
            ''' </summary>
            Public Function Copy() As CFunctionLimit
                Dim objCopy As New CFunctionLimit
                objCopy.EnablePrint = Me.EnablePrint.Copy()
                objCopy.EnableScan = Me.EnableScan.Copy()
                objCopy.EnablePrintSend = Me.EnablePrintSend.Copy()
                objCopy.EnableCopy = Me.EnableCopy.Copy()
                objCopy.EnableFaxSend = Me.EnableFaxSend.Copy()
                objCopy.EnableBox = Me.EnableBox.Copy()
                objCopy.EnableScanToUsb = Me.EnableScanToUsb.Copy()
                Return objCopy
            End Function

            ''' <summary>
            ''' Returns False at the first flag that differs, checking EnablePrint first and
            ''' EnableScanToUsb last.
            ''' </summary>
            Public Overloads Function Equals(ByVal objInfo As CFunctionLimit) As Boolean
                If Me.EnablePrint.Equals(objInfo.EnablePrint) = False Then Return False
                If Me.EnableScan.Equals(objInfo.EnableScan) = False Then Return False
                If Me.EnablePrintSend.Equals(objInfo.EnablePrintSend) = False Then Return False
                If Me.EnableCopy.Equals(objInfo.EnableCopy) = False Then Return False
                If Me.EnableFaxSend.Equals(objInfo.EnableFaxSend) = False Then Return False
                If Me.EnableBox.Equals(objInfo.EnableBox) = False Then Return False
                If Me.EnableScanToUsb.Equals(objInfo.EnableScanToUsb) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Definition items of BoxNumberLimit (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CBoxNumberLimit
            ''' <summary>
            ''' BoxNumberLimit, TotalPrint, ColorPrint and BwPrint all start with a LimitOn and
            ''' Limit pair, but they are separate classes, so an instance of one cannot be assigned
            ''' to another's property.
            ''' </summary>
            Public Property LimitOn As New CDefineItem
            Public Property Limit As New CDefineItem

            Public Function Copy() As CBoxNumberLimit
                Dim objCopy As New CBoxNumberLimit
                objCopy.LimitOn = Me.LimitOn.Copy()
                objCopy.Limit = Me.Limit.Copy()
                Return objCopy
            End Function

            ''' <summary>
            ''' LimitOn is checked before Limit; either mismatch returns False.
            ''' </summary>
            Public Overloads Function Equals(ByVal objInfo As CBoxNumberLimit) As Boolean
                If Me.LimitOn.Equals(objInfo.LimitOn) = False Then Return False
                If Me.Limit.Equals(objInfo.Limit) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Definition items of TotalPrint (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CTotalPrint
            Public Property LimitOn As New CDefineItem
            Public Property Limit As New CDefineItem

            Public Function Copy() As CTotalPrint
                Dim objCopy As New CTotalPrint
                objCopy.LimitOn = Me.LimitOn.Copy()
                objCopy.Limit = Me.Limit.Copy()
                Return objCopy
            End Function

            ''' <summary>
            ''' Same two checks as BoxNumberLimit, on this class's own items.
            ''' </summary>
            Public Overloads Function Equals(ByVal objInfo As CTotalPrint) As Boolean
                If Me.LimitOn.Equals(objInfo.LimitOn) = False Then Return False
                If Me.Limit.Equals(objInfo.Limit) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Definition items of ColorPrint (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CColorPrint
            ''' <summary>
            ''' ColorPrint adds a Print item to the LimitOn and Limit pair; BwPrint below has the
            ''' same three members in the same order.
            ''' </summary>
            Public Property LimitOn As New CDefineItem
            Public Property Limit As New CDefineItem
            Public Property Print As New CDefineItem

            Public Function Copy() As CColorPrint
                Dim objCopy As New CColorPrint
                objCopy.LimitOn = Me.LimitOn.Copy()
                objCopy.Limit = Me.Limit.Copy()
                objCopy.Print = Me.Print.Copy()
                Return objCopy
            End Function

            ''' <summary>
            ''' Checks LimitOn, Limit, then Print; two objects equal in LimitOn and Limit but
            ''' differing in Print return False only on the third check.
            ''' </summary>
            Public Overloads Function Equals(ByVal objInfo As CColorPrint) As Boolean
                If Me.LimitOn.Equals(objInfo.LimitOn) = False Then Return False
                If Me.Limit.Equals(objInfo.Limit) = False Then Return False
                If Me.Print.Equals(objInfo.Print) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Definition items of BwPrint (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CBwPrint
            Public Property LimitOn As New CDefineItem
            Public Property Limit As New CDefineItem
            Public Property Print As New CDefineItem

            Public Function Copy() As CBwPrint
                Dim objCopy As New CBwPrint
                objCopy.LimitOn = Me.LimitOn.Copy()
                objCopy.Limit = Me.Limit.Copy()
                objCopy.Print = Me.Print.Copy()
                Return objCopy
            End Function

            ''' <summary>
            ''' Same three checks as ColorPrint, kept as a separate method because BwPrint is its
            ''' own type.
            ''' </summary>
            Public Overloads Function Equals(ByVal objInfo As CBwPrint) As Boolean
                If Me.LimitOn.Equals(objInfo.LimitOn) = False Then Return False
                If Me.Limit.Equals(objInfo.Limit) = False Then Return False
                If Me.Print.Equals(objInfo.Print) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Definition items of ColorSend (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CColorSend
            ''' <summary>
            ''' ColorSend holds a single Send item, so its Equals reduces to that one comparison.
            ''' </summary>
            Public Property Send As New CDefineItem

            Public Function Copy() As CColorSend
                Dim objCopy As New CColorSend
                objCopy.Send = Me.Send.Copy()
                Return objCopy
            End Function

            Public Overloads Function Equals(ByVal objInfo As CColorSend) As Boolean
                If Me.Send.Equals(objInfo.Send) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Definition items of ReferLicence (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CReferLicence
            ''' <summary>
            ''' ReferLicence splits into a level setting and a group setting, each with its own
            ''' enable item.
            ''' </summary>
            Public Property ReferLevelSetting As New CReferLevelSetting
            Public Property ReferGroupSetting As New CReferGroupSetting

            ''' <summary>
            ''' Definition items of ReferLevelSetting (limits read by Validater from the definition file).
            ''' </summary>
            Public Class CReferLevelSetting
                Public Property EnableReferLevel As New CDefineItem
                Public Property ReferLevel As New CDefineItem

                Public Function Copy() As CReferLevelSetting
                    Dim objCopy As New CReferLevelSetting
                    objCopy.EnableReferLevel = Me.EnableReferLevel.Copy()
                    objCopy.ReferLevel = Me.ReferLevel.Copy()
                    Return objCopy
                End Function

                ''' <summary>
                ''' EnableReferLevel is compared before ReferLevel.
                ''' </summary>
                Public Overloads Function Equals(ByVal objInfo As CReferLevelSetting) As Boolean
                    If Me.EnableReferLevel.Equals(objInfo.EnableReferLevel) = False Then Return False
                    If Me.ReferLevel.Equals(objInfo.ReferLevel) = False Then Return False
                    Return True
                End Function
            End Class

            ''' <summary>
            ''' Definition items of ReferGroupSetting (limits read by Validater from the definition file).
            ''' </summary>
            Public Class CReferGroupSetting
                ''' <summary>
                ''' EnableReferGroup sits beside a ReferGroupList that wraps one ReferLicenceGroup;
                ''' like the list wrappers elsewhere here, it holds one element definition, not a
                ''' collection.
                ''' </summary>
                Public Property EnableReferGroup As New CDefineItem
                Public Property ReferGroupList As New CReferGroupList

                ''' <summary>
                ''' Definition items of ReferGroupList (limits read by Validater from the definition file).
                ''' </summary>
                Public Class CReferGroupList
                    Public Property ReferLicenceGroup As New CReferLicenceGroup

                    ''' <summary>
                    ''' Definition items of ReferLicenceGroup (limits read by Validater from the definition file).
                    ''' </summary>
                    Public Class CReferLicenceGroup
                        Public Property ReferGroupNo As New CDefineItem
                        Public Property Enable As New CDefineItem

                        Public Function Copy() As CReferLicenceGroup
                            Dim objCopy As New CReferLicenceGroup
                            objCopy.ReferGroupNo = Me.ReferGroupNo.Copy()
                            objCopy.Enable = Me.Enable.Copy()
                            Return objCopy
                        End Function

                        Public Overloads Function Equals(ByVal objInfo As CReferLicenceGroup) As Boolean
                            If Me.ReferGroupNo.Equals(objInfo.ReferGroupNo) = False Then Return False
                            If Me.Enable.Equals(objInfo.Enable) = False Then Return False
                            Return True
                        End Function
                    End Class

                    ''' <summary>
                    ''' Recurses one more level into CReferLicenceGroup.Copy, which copies
                    ''' ReferGroupNo and Enable.
                    ''' </summary>
                    Public Function Copy() As CReferGroupList
                        Dim objCopy As New CReferGroupList
                        objCopy.ReferLicenceGroup = Me.ReferLicenceGroup.Copy()
                        Return objCopy
                    End Function

                    ''' <summary>
                    ''' The whole list is equal exactly when its single ReferLicenceGroup is equal.
                    ''' </summary>
                    Public Overloads Function Equals(ByVal objInfo As CReferGroupList) As Boolean
                        If Me.ReferLicenceGroup.Equals(objInfo.ReferLicenceGroup) = False Then Return False
                        Return True
                    End Function
                End Class

                Public Function Copy() As CReferGroupSetting
                    Dim objCopy As New CReferGroupSetting
                    objCopy.EnableReferGroup = Me.EnableReferGroup.Copy()
                    objCopy.ReferGroupList = Me.ReferGroupList.Copy()
                    Return objCopy
                End Function

                ''' <summary>
                ''' EnableReferGroup is compared first, then the nested list down to
                ''' ReferLicenceGroup.
                ''' </summary>
                Public Overloads Function Equals(ByVal objInfo As CReferGroupSetting) As Boolean
                    If Me.EnableReferGroup.Equals(objInfo.EnableReferGroup) = False Then Return False
                    If Me.ReferGroupList.Equals(objInfo.ReferGroupList) = False Then Return False
                    Return True
                End Function
            End Class

            ''' <summary>
            ''' Starts the deepest copy chain in this type: ReferLevelSetting.Copy, then
            ''' ReferGroupSetting.Copy, ReferGroupList.Copy and ReferLicenceGroup.Copy, ending in
            ''' CDefineItem.Copy on ReferGroupNo and Enable.
            ''' </summary>
            Public Function Copy() As CReferLicence
                Dim objCopy As New CReferLicence
                objCopy.ReferLevelSetting = Me.ReferLevelSetting.Copy()
                objCopy.ReferGroupSetting = Me.ReferGroupSetting.Copy()
                Return objCopy
            End Function

            Public Overloads Function Equals(ByVal objInfo As CReferLicence) As Boolean
                If Me.ReferLevelSetting.Equals(objInfo.ReferLevelSetting) = False Then Return False
                If Me.ReferGroupSetting.Equals(objInfo.ReferGroupSetting) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Builds a new instance and replaces each of the fifteen defaults created by New with the
        ''' member's copy: scalar items first, then the nested groups, then EmpowermentAuthority.
        ''' </summary>
        Public Function Copy() As CAuthUserSetting
            Dim objCopy As New CAuthUserSetting
            objCopy.AuthNo = Me.AuthNo.Copy()
            objCopy.UserType = Me.UserType.Copy()
            objCopy.UserName = Me.UserName.Copy()
            objCopy.Password = Me.Password.Copy()
            objCopy.PINCode = Me.PINCode.Copy()
            objCopy.Address = Me.Address.Copy()
            objCopy.TrackName = Me.TrackName.Copy()
            objCopy.FunctionLimit = Me.FunctionLimit.Copy()
            objCopy.BoxNumberLimit = Me.BoxNumberLimit.Copy()
            objCopy.TotalPrint = Me.TotalPrint.Copy()
            objCopy.ColorPrint = Me.ColorPrint.Copy()
            objCopy.BwPrint = Me.BwPrint.Copy()
            objCopy.ColorSend = Me.ColorSend.Copy()
            objCopy.ReferLicence = Me.ReferLicence.Copy()
            objCopy.EmpowermentAuthority = Me.EmpowermentAuthority.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' Compares all fifteen members in declaration order and returns False at the first
        ''' mismatch: two settings differing only in ReferLicenceGroup.Enable pass the first
        ''' thirteen checks, the fourteenth descends through ReferLicence, ReferGroupSetting,
        ''' ReferGroupList and ReferLicenceGroup, and EmpowermentAuthority is never compared.
        ''' objInfo must not be Nothing, and as an Overloads this is not reached through
        ''' Object.Equals.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CAuthUserSetting) As Boolean
            If Me.AuthNo.Equals(objInfo.AuthNo) = False Then Return False
            If Me.UserType.Equals(objInfo.UserType) = False Then Return False
            If Me.UserName.Equals(objInfo.UserName) = False Then Return False
            If Me.Password.Equals(objInfo.Password) = False Then Return False
            If Me.PINCode.Equals(objInfo.PINCode) = False Then Return False
            If Me.Address.Equals(objInfo.Address) = False Then Return False
            If Me.TrackName.Equals(objInfo.TrackName) = False Then Return False
            If Me.FunctionLimit.Equals(objInfo.FunctionLimit) = False Then Return False
            If Me.BoxNumberLimit.Equals(objInfo.BoxNumberLimit) = False Then Return False
            If Me.TotalPrint.Equals(objInfo.TotalPrint) = False Then Return False
            If Me.ColorPrint.Equals(objInfo.ColorPrint) = False Then Return False
            If Me.BwPrint.Equals(objInfo.BwPrint) = False Then Return False
            If Me.ColorSend.Equals(objInfo.ColorSend) = False Then Return False
            If Me.ReferLicence.Equals(objInfo.ReferLicence) = False Then Return False
            If Me.EmpowermentAuthority.Equals(objInfo.EmpowermentAuthority) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
