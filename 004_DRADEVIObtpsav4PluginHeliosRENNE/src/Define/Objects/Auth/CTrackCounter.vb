' Holds one track's counter snapshot: a type item, an ID item and five nested counter lists for
' total, copy, print, scan/fax and total size. Every field starts as a new instance, so a freshly
' created object has no Nothing members until a setter stores one. Copy and Equals walk the same
' seven members in the same order. Copy duplicates each nested list through that list's own Copy,
' but hands the two CDefineItem members across unchanged. Equals stops at the first member that
' reports a difference. A member added to the class needs a matching line in both methods, or
' copies and comparisons will skip it.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth
    Public Class CTrackCounter
        ''' <summary>
        ''' Starts as a new item so callers can read TrackType without a null check. The setter
        ''' still accepts Nothing, and Equals would then throw when it calls TrackType.Equals.
        ''' </summary>
        Private myTrackType As CDefineItem = New CDefineItem

        Public Property TrackType() As CDefineItem
            Get
                Return myTrackType
            End Get
            Set(value As CDefineItem)
                myTrackType = value
            End Set
        End Property

        Private myTrackID As CDefineItem = New CDefineItem

        Public Property TrackID() As CDefineItem
            Get
                Return myTrackID
            End Get
            Set(value As CDefineItem)
                myTrackID = value
            End Set
        End Property

        Private myTotalCounterList As Parameter.TrackCounter.CTotalCounterList = New Parameter.TrackCounter.CTotalCounterList

        Public Property TotalCounterList() As Parameter.TrackCounter.CTotalCounterList
            Get
                Return myTotalCounterList
            End Get
            Set(value As Parameter.TrackCounter.CTotalCounterList)
                myTotalCounterList = value
            End Set
        End Property

        Private myCopyCounterList As Parameter.TrackCounter.CCopyCounterList = New Parameter.TrackCounter.CCopyCounterList

        Public Property CopyCounterList() As Parameter.TrackCounter.CCopyCounterList
            Get
                Return myCopyCounterList
            End Get
            Set(value As Parameter.TrackCounter.CCopyCounterList)
                myCopyCounterList = value
            End Set
        End Property

        Private myPrintCounterList As Parameter.TrackCounter.CPrintCounterList = New Parameter.TrackCounter.CPrintCounterList

        Public Property PrintCounterList() As Parameter.TrackCounter.CPrintCounterList
            Get
                Return myPrintCounterList
            End Get
            Set(value As Parameter.TrackCounter.CPrintCounterList)
                myPrintCounterList = value
            End Set
        End Property

        Private myScanFaxCounterList As New Parameter.TrackCounter.CScanFaxCounterList

        Public Property ScanFaxCounterList() As Parameter.TrackCounter.CScanFaxCounterList
            Get
                Return myScanFaxCounterList
            End Get
            Set(value As Parameter.TrackCounter.CScanFaxCounterList)
                myScanFaxCounterList = value
            End Set
        End Property

        Private myTotalSizeCounterList As New Parameter.TrackCounter.CTotalSizeCounterList

        Public Property TotalSizeCounterList() As Parameter.TrackCounter.CTotalSizeCounterList
            Get
                Return myTotalSizeCounterList
            End Get
            Set(value As Parameter.TrackCounter.CTotalSizeCounterList)
                myTotalSizeCounterList = value
            End Set
        End Property

        ''' <summary>
        ''' TrackType and TrackID are assigned to the new object without calling any Copy on them.
        ''' The five counter lists each go through their own Copy, so the result is only as deep as
        ''' those Copy methods make it.
        ''' </summary>
        Public Function Copy() As CTrackCounter
            Dim objInfo As New CTrackCounter

            objInfo.TrackType = TrackType
            objInfo.TrackID = TrackID
            ' Copy is called on each list without checking it first, so a list property set to
            ' Nothing makes this method throw NullReferenceException.
            objInfo.TotalCounterList = TotalCounterList.Copy
            objInfo.CopyCounterList = CopyCounterList.Copy
            objInfo.PrintCounterList = PrintCounterList.Copy
            objInfo.ScanFaxCounterList = ScanFaxCounterList.Copy
            objInfo.TotalSizeCounterList = TotalSizeCounterList.Copy

            Return objInfo
        End Function

        ''' <summary>
        ''' Compares the members in the same order as Copy. The method has no Overrides keyword, so
        ''' code that calls Object.Equals, or a hashing collection, does not reach it. Passing
        ''' Nothing throws on the first objInfo access instead of returning False.
        ''' </summary>
        Public Function Equals(ByVal objInfo As CTrackCounter) As Boolean
            If Not TrackType.Equals(objInfo.TrackType) Then Return False
            If Not TrackID.Equals(objInfo.TrackID) Then Return False
            If Not TotalCounterList.Equals(objInfo.TotalCounterList) Then Return False
            If Not CopyCounterList.Equals(objInfo.CopyCounterList) Then Return False
            If Not PrintCounterList.Equals(objInfo.PrintCounterList) Then Return False
            If Not ScanFaxCounterList.Equals(objInfo.ScanFaxCounterList) Then Return False
            If Not TotalSizeCounterList.Equals(objInfo.TotalSizeCounterList) Then Return False

            Return True
        End Function
    End Class
End Namespace
