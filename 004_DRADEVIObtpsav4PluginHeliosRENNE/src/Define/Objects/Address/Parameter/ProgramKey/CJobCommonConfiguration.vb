' Describes a job's common configuration as a three-level tree. The top level holds colour and
' image-adjust groups from sibling classes and a nested JobInfo, which in turn nests TrackInfo and
' LockJobInfo. Each level has its own Copy and Equals, and the outer ones delegate to the inner
' ones. Copying or comparing the root therefore walks the whole tree depth-first in declaration
' order. Equals at every level stops at the first mismatch and reads members of its argument, so
' none accepts Nothing. A member added at any level needs a matching line in that level's Copy and
' Equals.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' Definition items of JobCommonConfiguration (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CJobCommonConfiguration
        ''' <summary>
        ''' Global-qualified types from the ProgramKey namespace. Of the three members, only
        ''' JobInfo's class is declared in this file.
        ''' </summary>
        Public Property ColorInfo As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey.CColorInfo
        Public Property ImageAdjust As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey.CImageAdjust
        ''' <summary>
        ''' Unqualified, so it binds to the nested CJobInfo declared below.
        ''' </summary>
        Public Property JobInfo As New CJobInfo

        ''' <summary>
        ''' Definition items of JobInfo (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CJobInfo
            ''' <summary>
            ''' JobInfo mixes flat items with BoxAttribute and BoxJobIDList, typed by sibling
            ''' classes, and the two nested groups declared right after.
            ''' </summary>
            Public Property JobType As New CDefineItem
            Public Property JobName As New CDefineItem
            Public Property BoxID As New CDefineItem
            Public Property BoxAttribute As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey.CBoxAttribute
            Public Property Password As New CDefineItem
            Public Property BoxJobIDList As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey.CBoxJobIDList
            Public Property ProofPrint As New CDefineItem
            Public Property TrackInfo As New CTrackInfo
            Public Property LockJobInfo As New CLockJobInfo

            ''' <summary>
            ''' Definition items of TrackInfo (limits read by Validater from the definition file).
            ''' </summary>
            Public Class CTrackInfo
                ''' <summary>
                ''' Two items. The outer Copy and Equals reach them only through TrackInfo.Copy and
                ''' TrackInfo.Equals.
                ''' </summary>
                Public Property TrackName As New CDefineItem
                Public Property TrackPassword As New CDefineItem

                Public Function Copy() As CTrackInfo
                    Dim objCopy As New CTrackInfo
                    objCopy.TrackName = Me.TrackName.Copy()
                    objCopy.TrackPassword = Me.TrackPassword.Copy()
                    Return objCopy
                End Function

                ''' <summary>
                ''' TrackName is checked before TrackPassword, so a name mismatch returns False
                ''' without the password being compared.
                ''' </summary>
                Public Overloads Function Equals(ByVal objInfo As CTrackInfo) As Boolean
                    If Me.TrackName.Equals(objInfo.TrackName) = False Then Return False
                    If Me.TrackPassword.Equals(objInfo.TrackPassword) = False Then Return False
                    Return True
                End Function
            End Class

            ''' <summary>
            ''' Definition items of LockJobInfo (limits read by Validater from the definition file).
            ''' </summary>
            Public Class CLockJobInfo
                ''' <summary>
                ''' Follows the same two-item pattern as CTrackInfo, with the same copy and compare
                ''' order.
                ''' </summary>
                Public Property LockJobID As New CDefineItem
                Public Property LockPassword As New CDefineItem

                Public Function Copy() As CLockJobInfo
                    Dim objCopy As New CLockJobInfo
                    objCopy.LockJobID = Me.LockJobID.Copy()
                    objCopy.LockPassword = Me.LockPassword.Copy()
                    Return objCopy
                End Function

                Public Overloads Function Equals(ByVal objInfo As CLockJobInfo) As Boolean
                    If Me.LockJobID.Equals(objInfo.LockJobID) = False Then Return False
                    If Me.LockPassword.Equals(objInfo.LockPassword) = False Then Return False
                    Return True
                End Function
            End Class

            ''' <summary>
            ''' Rebuilds all nine members. For TrackInfo and LockJobInfo this recurses into the
            ''' nested Copy methods above, which create new group objects, so the copy does not
            ''' share those groups with the source.
            ''' </summary>
            Public Function Copy() As CJobInfo
                Dim objCopy As New CJobInfo
                objCopy.JobType = Me.JobType.Copy()
                objCopy.JobName = Me.JobName.Copy()
                objCopy.BoxID = Me.BoxID.Copy()
                objCopy.BoxAttribute = Me.BoxAttribute.Copy()
                objCopy.Password = Me.Password.Copy()
                objCopy.BoxJobIDList = Me.BoxJobIDList.Copy()
                objCopy.ProofPrint = Me.ProofPrint.Copy()
                objCopy.TrackInfo = Me.TrackInfo.Copy()
                objCopy.LockJobInfo = Me.LockJobInfo.Copy()
                Return objCopy
            End Function

            ''' <summary>
            ''' Checks the nine members in declared order. For instance, instances equal everywhere
            ''' except LockPassword pass the first eight checks, then fail inside LockJobInfo.Equals
            ''' at its second comparison.
            ''' </summary>
            Public Overloads Function Equals(ByVal objInfo As CJobInfo) As Boolean
                If Me.JobType.Equals(objInfo.JobType) = False Then Return False
                If Me.JobName.Equals(objInfo.JobName) = False Then Return False
                If Me.BoxID.Equals(objInfo.BoxID) = False Then Return False
                If Me.BoxAttribute.Equals(objInfo.BoxAttribute) = False Then Return False
                If Me.Password.Equals(objInfo.Password) = False Then Return False
                If Me.BoxJobIDList.Equals(objInfo.BoxJobIDList) = False Then Return False
                If Me.ProofPrint.Equals(objInfo.ProofPrint) = False Then Return False
                If Me.TrackInfo.Equals(objInfo.TrackInfo) = False Then Return False
                If Me.LockJobInfo.Equals(objInfo.LockJobInfo) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' ColorInfo and ImageAdjust are copied through their own classes' Copy, and JobInfo
        ''' through the nested tree above.
        ''' </summary>
        Public Function Copy() As CJobCommonConfiguration
            Dim objCopy As New CJobCommonConfiguration
            objCopy.ColorInfo = Me.ColorInfo.Copy()
            objCopy.ImageAdjust = Me.ImageAdjust.Copy()
            objCopy.JobInfo = Me.JobInfo.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' Compares ColorInfo, then ImageAdjust, then the whole JobInfo tree. A ColorInfo
        ''' difference returns False before any JobInfo item is read.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CJobCommonConfiguration) As Boolean
            If Me.ColorInfo.Equals(objInfo.ColorInfo) = False Then Return False
            If Me.ImageAdjust.Equals(objInfo.ImageAdjust) = False Then Return False
            If Me.JobInfo.Equals(objInfo.JobInfo) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
