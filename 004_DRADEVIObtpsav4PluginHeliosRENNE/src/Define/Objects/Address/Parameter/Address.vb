' Defines parameter objects that gather CDefineItem values into nested records: address entries
' under Abbr, group address number lists under GroupAbbr, and several program-key settings under
' ProgramKey. Every class follows one pattern. Each field starts as a New instance, each property
' stores whatever it is given, Copy builds a new object member by member, and Equals compares
' member by member and stops at the first mismatch. CAddressInfo is the root of the Abbr tree, and
' its Copy and Equals hand each child object to that child's own Copy and Equals. Copy duplicates
' child classes and CEmailMode.ToInfo through their Copy methods, but assigns the other
' CDefineItem members as they are.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Namespace Define.Objects.Address.Parameter

#Region "Abbr_AddressInfo機能パラメータオブジェクト定義クラス"
    Namespace Abbr

        ''' <summary>
        ''' Root record of an address entry. It holds one SendMode item, nine mode sub-objects, two
        ''' number items and an IPFaxT38 sub-object, and it keeps Copy and Equals in step with this
        ''' member list. Adding a member means adding one line to each of the two methods, or the
        ''' copy keeps a fresh default for it and Equals ignores it.
        ''' </summary>
        Public Class CAddressInfo
#Region "プロパティ"
            ''' <summary>
            ''' Every field is filled by its New initializer when the object is built, so Copy and
            ''' Equals can dereference each one without a check. If a caller assigns Nothing through
            ''' a setter, both methods throw NullReferenceException when they reach that member.
            ''' </summary>
            Private mySendMode As New CDefineItem
            Private myEmailMode As New CEmailMode
            Private myFtpServerMode As New CFtpServerMode
            Private mySmbMode As New CSmbMode
            Private myBoxMode As New CBoxMode
            Private myFaxMode As New CFaxMode
            Private myIfaxMode As New CIfaxMode
            Private mySipFaxMode As New CSipFaxMode
            Private myIPAddressFaxMode As New CIPAddressFaxMode
            Private myWebDavMode As New CWebDavMode
            Private myAbbrNo As New CDefineItem
            Private myGroupAbbrNo As New CDefineItem
            Private myIPFaxT38 As New CIPFaxT38

            ''' <summary>
            ''' SendModeを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property SendMode() As CDefineItem
                Get
                    ' The getter returns the field itself and creates no copy of it. What the
                    ' caller receives therefore follows CDefineItem's own semantics.
                    Return Me.mySendMode
                End Get
                Set(ByVal value As CDefineItem)
                    ' The setter stores the value exactly as passed, with no validation and no
                    ' Nothing check. Copy relies on this to plant its duplicated members in the
                    ' new object.
                    Me.mySendMode = value
                End Set
            End Property

            ''' <summary>
            ''' EmailModeを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property EmailMode() As CEmailMode
                Get
                    ' CEmailMode is a class, so the caller gets this object's own instance. A
                    ' change made through the returned reference, such as replacing its ToInfo,
                    ' alters this entry directly.
                    Return Me.myEmailMode
                End Get
                Set(ByVal value As CEmailMode)
                    ' Assigning a new CEmailMode replaces the whole sub-object. A reference
                    ' obtained earlier from the getter keeps pointing at the old instance and no
                    ' longer affects this entry.
                    Me.myEmailMode = value
                End Set
            End Property

            ''' <summary>
            ''' FtpServerModeを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property FtpServerMode() As CFtpServerMode
                Get
                    ' Returns the stored FtpServerMode instance as is. Copy reaches it only
                    ' through FtpServerMode.Copy(), so the duplicate's depth depends on that
                    ' method.
                    Return Me.myFtpServerMode
                End Get
                Set(ByVal value As CFtpServerMode)
                    Me.myFtpServerMode = value
                End Set
            End Property

            ''' <summary>
            ''' SmbModeを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property SmbMode() As CSmbMode
                Get
                    Return Me.mySmbMode
                End Get
                Set(ByVal value As CSmbMode)
                    Me.mySmbMode = value
                End Set
            End Property

            ''' <summary>
            ''' BoxModeを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property BoxMode() As CBoxMode
                Get
                    ' Returns this entry's CBoxMode instance itself. Because CBoxMode.Copy passes
                    ' Name and BoxID along as they are, the box items are the same ones a copy of
                    ' this entry holds.
                    Return Me.myBoxMode
                End Get
                Set(ByVal value As CBoxMode)
                    ' Replacing the CBoxMode detaches it from any copy made earlier. Those copies
                    ' received a separate CBoxMode from CBoxMode.Copy.
                    Me.myBoxMode = value
                End Set
            End Property

            ''' <summary>
            ''' FaxModeを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property FaxMode() As CFaxMode
                Get
                    Return Me.myFaxMode
                End Get
                Set(ByVal value As CFaxMode)
                    Me.myFaxMode = value
                End Set
            End Property

            ''' <summary>
            ''' IfaxModeを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property IfaxMode() As CIfaxMode
                Get
                    Return Me.myIfaxMode
                End Get
                Set(ByVal value As CIfaxMode)
                    Me.myIfaxMode = value
                End Set
            End Property

            ''' <summary>
            ''' SipFaxModeを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property SipFaxMode() As CSipFaxMode
                Get
                    Return Me.mySipFaxMode
                End Get
                Set(ByVal value As CSipFaxMode)
                    Me.mySipFaxMode = value
                End Set
            End Property

            ''' <summary>
            ''' IPAddressFaxModeを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property IPAddressFaxMode() As CIPAddressFaxMode
                Get
                    Return Me.myIPAddressFaxMode
                End Get
                Set(ByVal value As CIPAddressFaxMode)
                    Me.myIPAddressFaxMode = value
                End Set
            End Property

            ''' <summary>
            ''' AbbrNoを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property AbbrNo() As CDefineItem
                Get
                    ' AbbrNo is a single CDefineItem. It is not a sub-object, so Copy assigns it
                    ' directly instead of calling a Copy method.
                    Return Me.myAbbrNo
                End Get
                Set(ByVal value As CDefineItem)
                    Me.myAbbrNo = value
                End Set
            End Property

            ''' <summary>
            ''' GroupAbbrNoを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property GroupAbbrNo() As CDefineItem
                Get
                    Return Me.myGroupAbbrNo
                End Get
                Set(ByVal value As CDefineItem)
                    ' GroupAbbrNo is stored as given, just like AbbrNo. Copy and Equals both treat
                    ' the two in the same way.
                    Me.myGroupAbbrNo = value
                End Set
            End Property

            ''' <summary>
            ''' WebDavModeを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property WebDavMode() As CWebDavMode
                Get
                    Return Me.myWebDavMode
                End Get
                Set(ByVal value As CWebDavMode)
                    Me.myWebDavMode = value
                End Set
            End Property

            ''' <summary>
            ''' IPFaxT38を取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property IPFaxT38() As CIPFaxT38
                Get
                    ' IPFaxT38 is the last member declared, and it is also the last one Copy and
                    ' Equals handle.
                    Return Me.myIPFaxT38
                End Get
                Set(ByVal value As CIPFaxT38)
                    Me.myIPFaxT38 = value
                End Set
            End Property

#End Region

#Region "インターフェイス"
            ''' <summary>
            ''' オブジェクトをコピーします。
            ''' </summary>
            ''' <returns>コピーされたオブジェクト</returns>
            ''' <remarks></remarks>
            Public Function Copy() As CAddressInfo
                Dim objAddressInfo As CAddressInfo
                ' The new object already holds fresh field instances from the initializers. Each
                ' of them is then overwritten by the assignments that follow, so none of those
                ' defaults survive into the result.
                objAddressInfo = New CAddressInfo
                ' SendMode is assigned as it is, without going through CDefineItem.Copy() the way
                ' CEmailMode does for ToInfo. AbbrNo and GroupAbbrNo below are handled the same
                ' way.
                objAddressInfo.SendMode = Me.SendMode
                ' Each mode sub-object is duplicated by its own Copy, so the depth of this copy
                ' varies per child. For example, CEmailMode.Copy calls Copy on its ToInfo, while
                ' CBoxMode.Copy assigns Name and BoxID directly.
                objAddressInfo.EmailMode = Me.EmailMode.Copy()
                objAddressInfo.FtpServerMode = Me.FtpServerMode.Copy()
                objAddressInfo.SmbMode = Me.SmbMode.Copy()
                ' BoxMode.Copy() yields a new CBoxMode. Its Name and BoxID are the same items this
                ' entry's box mode holds.
                objAddressInfo.BoxMode = Me.BoxMode.Copy()
                objAddressInfo.FaxMode = Me.FaxMode.Copy()
                objAddressInfo.IfaxMode = Me.IfaxMode.Copy()
                objAddressInfo.SipFaxMode = Me.SipFaxMode.Copy()
                objAddressInfo.IPAddressFaxMode = Me.IPAddressFaxMode.Copy()
                objAddressInfo.WebDavMode = Me.WebDavMode.Copy()
                ' AbbrNo and GroupAbbrNo go across by plain assignment, so the copy holds exactly
                ' what this object holds for them.
                objAddressInfo.AbbrNo = Me.AbbrNo
                objAddressInfo.GroupAbbrNo = Me.GroupAbbrNo
                ' IPFaxT38 is copied through its own Copy, like the other sub-objects. Any member
                ' added to the class needs its own line here.
                objAddressInfo.IPFaxT38 = Me.IPFaxT38.Copy()
                Return objAddressInfo
            End Function

            ''' <summary>
            ''' オブジェクトの内容が同じであるかを返します。
            ''' </summary>
            ''' <param name="objInfo">比較オブジェクト</param>
            ''' <returns>
            ''' True:等しい
            ''' Flase:等しくない
            ''' </returns>
            ''' <remarks></remarks>
            Public Function Equals(ByVal objInfo As CAddressInfo) As Boolean
                ' Members are checked in declaration order, and the method returns False at the
                ' first mismatch. For example, two entries that differ only in GroupAbbrNo pass
                ' eleven checks and return False at the twelfth. Passing Nothing as objInfo throws
                ' NullReferenceException here, because objInfo.SendMode is read before any
                ' comparison.
                If Me.SendMode.Equals(objInfo.SendMode) = False Then Return False
                ' Sub-object comparisons are delegated to each child's own Equals. Equality is
                ' therefore as deep as those methods go. For CEmailMode that means comparing
                ' ToInfo alone.
                If Me.EmailMode.Equals(objInfo.EmailMode) = False Then Return False
                If Me.FtpServerMode.Equals(objInfo.FtpServerMode) = False Then Return False
                If Me.SmbMode.Equals(objInfo.SmbMode) = False Then Return False
                ' CBoxMode.Equals compares Name and then BoxID, so two entries whose box modes
                ' differ only in BoxID fail here.
                If Me.BoxMode.Equals(objInfo.BoxMode) = False Then Return False
                If Me.FaxMode.Equals(objInfo.FaxMode) = False Then Return False
                If Me.IfaxMode.Equals(objInfo.IfaxMode) = False Then Return False
                If Me.SipFaxMode.Equals(objInfo.SipFaxMode) = False Then Return False
                If Me.IPAddressFaxMode.Equals(objInfo.IPAddressFaxMode) = False Then Return False
                If Me.WebDavMode.Equals(objInfo.WebDavMode) = False Then Return False
                ' When an entry is compared with its own copy, AbbrNo and GroupAbbrNo receive the
                ' items Copy assigned directly. Each of these checks then compares an item with
                ' itself.
                If Me.AbbrNo.Equals(objInfo.AbbrNo) = False Then Return False
                If Me.GroupAbbrNo.Equals(objInfo.GroupAbbrNo) = False Then Return False
                If Me.IPFaxT38.Equals(objInfo.IPFaxT38) = False Then Return False

                ' Reached only when all thirteen member comparisons have succeeded.
                Return True
            End Function
#End Region

        End Class

#Region "子クラス"

        ''' <summary>
        ''' Holds a single ToInfo item. It is the only class in this document whose Copy passes a
        ''' CDefineItem through CDefineItem.Copy() instead of assigning it directly.
        ''' </summary>
        Public Class CEmailMode
#Region "プロパティ"
            Private myToInfo As New CDefineItem
            ''' <summary>
            ''' ToInfoを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property ToInfo() As CDefineItem
                Get
                    ' The getter returns the stored ToInfo. Copy does not hand this same item to a
                    ' new CEmailMode, because it calls ToInfo.Copy() instead.
                    Return Me.myToInfo
                End Get
                Set(ByVal value As CDefineItem)
                    Me.myToInfo = value
                End Set
            End Property


#End Region

#Region "インターフェイス"
            ''' <summary>
            ''' オブジェクトをコピーします。
            ''' </summary>
            ''' <returns>コピーされたオブジェクト</returns>
            ''' <remarks></remarks>
            Public Function Copy() As CEmailMode
                Dim objData As CEmailMode
                objData = New CEmailMode
                ' ToInfo goes through CDefineItem.Copy(), so the new CEmailMode gets whatever that
                ' method produces rather than this object's own item. This is why
                ' CAddressInfo.Copy reaches one level deeper for e-mail mode than for box mode.
                objData.ToInfo = Me.ToInfo.Copy()
                Return objData
            End Function

            ''' <summary>
            ''' オブジェクトの内容が同じであるかを返します。
            ''' </summary>
            ''' <param name="objInfo">比較オブジェクト</param>
            ''' <returns>
            ''' True:等しい
            ''' Flase:等しくない
            ''' </returns>
            ''' <remarks></remarks>
            Public Function Equals(ByVal objInfo As CEmailMode) As Boolean

                ' With one member, the result is exactly ToInfo's own Equals result. Passing
                ' Nothing as objInfo throws when objInfo.ToInfo is read.
                If Me.ToInfo.Equals(objInfo.ToInfo) = False Then Return False

                Return True
            End Function

#End Region

        End Class

        ''' <summary>
        ''' Pairs a Name item with a BoxID item. CAddressInfo copies and compares this pair as one
        ''' unit.
        ''' </summary>
        Public Class CBoxMode
#Region "プロパティ"

            Private myName As New CDefineItem
            ''' <summary>
            ''' Nameを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property Name() As CDefineItem
                Get
                    ' Returns the stored Name item. A copy made by Copy holds the same assignment,
                    ' because Copy does not duplicate it.
                    Return Me.myName
                End Get
                Set(ByVal value As CDefineItem)
                    Me.myName = value
                End Set
            End Property

            ''' <summary>
            ''' Like Name, this field is filled by its initializer, so a new CBoxMode has both
            ''' members set before any property is assigned.
            ''' </summary>
            Private myBoxID As New CDefineItem
            ''' <summary>
            ''' BoxIDを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property BoxID() As CDefineItem
                Get
                    Return Me.myBoxID
                End Get
                Set(ByVal value As CDefineItem)
                    Me.myBoxID = value
                End Set
            End Property

#End Region

#Region "インターフェイス"
            ''' <summary>
            ''' オブジェクトをコピーします。
            ''' </summary>
            ''' <returns>コピーされたオブジェクト</returns>
            ''' <remarks></remarks>
            Public Function Copy() As CBoxMode
                Dim objBoxMode As CBoxMode
                objBoxMode = New CBoxMode
                ' Name and BoxID are assigned as they are. The new CBoxMode is a separate object,
                ' but its two items are the ones this instance holds.
                objBoxMode.Name = Me.Name
                objBoxMode.BoxID = Me.BoxID
                Return objBoxMode
            End Function

            ''' <summary>
            ''' オブジェクトの内容が同じであるかを返します。
            ''' </summary>
            ''' <param name="objInfo">比較オブジェクト</param>
            ''' <returns>
            ''' True:等しい
            ''' Flase:等しくない
            ''' </returns>
            ''' <remarks></remarks>
            Public Function Equals(ByVal objInfo As CBoxMode) As Boolean
                ' Name is checked before BoxID. Two box modes with different names return False
                ' without BoxID being compared.
                If Me.Name.Equals(objInfo.Name) = False Then Return False
                If Me.BoxID.Equals(objInfo.BoxID) = False Then Return False

                Return True
            End Function
#End Region

        End Class

#Region "FaxMode"



        ''' <summary>
        ''' Groups an IfaxCapability item with ResolutionCapability, PaperCapability and Compression
        ''' sub-objects. Copy and Equals treat the item and the three sub-objects differently.
        ''' </summary>
        Public Class CCapability
#Region "プロパティ"

            Private myIfaxCapability As New CDefineItem
            ''' <summary>
            ''' IfaxCapabilityを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property IfaxCapability() As CDefineItem
                Get
                    Return Me.myIfaxCapability
                End Get
                Set(ByVal value As CDefineItem)
                    Me.myIfaxCapability = value
                End Set
            End Property

            ''' <summary>
            ''' The initializer creates a CResolutionCapability, so Copy can call its Copy right
            ''' away on a freshly built object.
            ''' </summary>
            Private myResolutionCapability As New CResolutionCapability
            ''' <summary>
            ''' ResolutionCapabilityを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property ResolutionCapability() As CResolutionCapability
                Get
                    Return Me.myResolutionCapability
                End Get
                Set(ByVal value As CResolutionCapability)
                    Me.myResolutionCapability = value
                End Set
            End Property

            Private myPaperCapability As New CPaperCapability
            ''' <summary>
            ''' PaperCapabilityを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property PaperCapability() As CPaperCapability
                Get
                    Return Me.myPaperCapability
                End Get
                Set(ByVal value As CPaperCapability)
                    Me.myPaperCapability = value
                End Set
            End Property

            ''' <summary>
            ''' Compression is a CCompression from this namespace. Its four items are copied by
            ''' plain assignment inside CCompression.Copy.
            ''' </summary>
            Private myCompression As New CCompression
            ''' <summary>
            ''' Compressionを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property Compression() As CCompression
                Get
                    Return Me.myCompression
                End Get
                Set(ByVal value As CCompression)
                    Me.myCompression = value
                End Set
            End Property


#End Region

#Region "インターフェイス"
            ''' <summary>
            ''' オブジェクトをコピーします。
            ''' </summary>
            ''' <returns>コピーされたオブジェクト</returns>
            ''' <remarks></remarks>
            Public Function Copy() As CCapability
                Dim objCapability As CCapability
                objCapability = New CCapability
                ' IfaxCapability is assigned directly, while the three sub-objects go through
                ' their own Copy. CCompression.Copy then assigns Mh, Mr, Mmr and Jbig directly, so
                ' the result is new at the CCapability and CCompression levels but shares those
                ' four items.
                objCapability.IfaxCapability = Me.IfaxCapability
                objCapability.ResolutionCapability = Me.ResolutionCapability.Copy()
                objCapability.PaperCapability = Me.PaperCapability.Copy()
                objCapability.Compression = Me.Compression.Copy()
                Return objCapability
            End Function

            ''' <summary>
            ''' オブジェクトの内容が同じであるかを返します。
            ''' </summary>
            ''' <param name="objInfo">比較オブジェクト</param>
            ''' <returns>
            ''' True:等しい
            ''' Flase:等しくない
            ''' </returns>
            ''' <remarks></remarks>
            Public Function Equals(ByVal objInfo As CCapability) As Boolean
                ' Checks run in the order IfaxCapability, resolution, paper, then compression, and
                ' stop at the first difference. Passing Nothing as objInfo throws at the first
                ' read.
                If Me.IfaxCapability.Equals(objInfo.IfaxCapability) = False Then Return False
                If Me.ResolutionCapability.Equals(objInfo.ResolutionCapability) = False Then Return False
                If Me.PaperCapability.Equals(objInfo.PaperCapability) = False Then Return False
                If Me.Compression.Equals(objInfo.Compression) = False Then Return False


                Return True
            End Function
#End Region

        End Class


        ''' <summary>
        ''' Pairs an AutoInfo item with a Line item. Both are copied by assignment and compared in
        ''' that order.
        ''' </summary>
        Public Class CCommLine
#Region "プロパティ"

            ''' <summary>
            ''' AutoInfo appears in CCommLine and in ProgramKey.CZoom as separate fields of separate
            ''' classes. Nothing here links the two.
            ''' </summary>
            Private myAutoInfo As New CDefineItem
            ''' <summary>
            ''' AutoInfoを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property AutoInfo() As CDefineItem
                Get
                    Return Me.myAutoInfo
                End Get
                Set(ByVal value As CDefineItem)
                    Me.myAutoInfo = value
                End Set
            End Property

            Private myLine As New CDefineItem
            ''' <summary>
            ''' Lineを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property Line() As CDefineItem
                Get
                    Return Me.myLine
                End Get
                Set(ByVal value As CDefineItem)
                    Me.myLine = value
                End Set
            End Property


#End Region

#Region "インターフェイス"
            ''' <summary>
            ''' オブジェクトをコピーします。
            ''' </summary>
            ''' <returns>コピーされたオブジェクト</returns>
            ''' <remarks></remarks>
            Public Function Copy() As CCommLine
                Dim objCommLine As CCommLine
                objCommLine = New CCommLine
                ' Both items are passed along as they are, so the new CCommLine is a distinct
                ' object whose members are the same items as this one's.
                objCommLine.AutoInfo = Me.AutoInfo
                objCommLine.Line = Me.Line
                Return objCommLine
            End Function

            ''' <summary>
            ''' オブジェクトの内容が同じであるかを返します。
            ''' </summary>
            ''' <param name="objInfo">比較オブジェクト</param>
            ''' <returns>
            ''' True:等しい
            ''' Flase:等しくない
            ''' </returns>
            ''' <remarks></remarks>
            Public Function Equals(ByVal objInfo As CCommLine) As Boolean
                ' AutoInfo is compared first. A difference in AutoInfo returns False before Line
                ' is examined.
                If Me.AutoInfo.Equals(objInfo.AutoInfo) = False Then Return False
                If Me.Line.Equals(objInfo.Line) = False Then Return False

                Return True
            End Function
#End Region

        End Class

        ''' <summary>
        ''' Holds four separate items named Mh, Mr, Mmr and Jbig. Each is handled on its own, with
        ''' no cross-check between them.
        ''' </summary>
        Public Class CCompression
#Region "プロパティ"

            Private myMh As New CDefineItem
            ''' <summary>
            ''' Mhを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property Mh() As CDefineItem
                Get
                    Return Me.myMh
                End Get
                Set(ByVal value As CDefineItem)
                    Me.myMh = value
                End Set
            End Property

            Private myMr As New CDefineItem
            ''' <summary>
            ''' Mrを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property Mr() As CDefineItem
                Get
                    Return Me.myMr
                End Get
                Set(ByVal value As CDefineItem)
                    Me.myMr = value
                End Set
            End Property

            Private myMmr As New CDefineItem
            ''' <summary>
            ''' Mmrを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property Mmr() As CDefineItem
                Get
                    Return Me.myMmr
                End Get
                Set(ByVal value As CDefineItem)
                    Me.myMmr = value
                End Set
            End Property

            Private myJbig As New CDefineItem
            ''' <summary>
            ''' Jbigを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property Jbig() As CDefineItem
                Get
                    Return Me.myJbig
                End Get
                Set(ByVal value As CDefineItem)
                    Me.myJbig = value
                End Set
            End Property


#End Region

#Region "インターフェイス"
            ''' <summary>
            ''' オブジェクトをコピーします。
            ''' </summary>
            ''' <returns>コピーされたオブジェクト</returns>
            ''' <remarks></remarks>
            Public Function Copy() As CCompression
                Dim objCompression As CCompression
                objCompression = New CCompression
                ' All four items are assigned directly. This is the innermost level
                ' CCapability.Copy reaches for compression settings.
                objCompression.Mh = Me.Mh
                objCompression.Mr = Me.Mr
                objCompression.Mmr = Me.Mmr
                objCompression.Jbig = Me.Jbig
                Return objCompression
            End Function

            ''' <summary>
            ''' オブジェクトの内容が同じであるかを返します。
            ''' </summary>
            ''' <param name="objInfo">比較オブジェクト</param>
            ''' <returns>
            ''' True:等しい
            ''' Flase:等しくない
            ''' </returns>
            ''' <remarks></remarks>
            Public Function Equals(ByVal objInfo As CCompression) As Boolean
                ' The comparison walks Mh, Mr, Mmr and Jbig in that order. For example, two
                ' objects that differ only in Jbig pass three checks and fail at the fourth.
                If Me.Mh.Equals(objInfo.Mh) = False Then Return False
                If Me.Mr.Equals(objInfo.Mr) = False Then Return False
                If Me.Mmr.Equals(objInfo.Mmr) = False Then Return False
                If Me.Jbig.Equals(objInfo.Jbig) = False Then Return False
                ' Returns True only after all four items have matched.
                Return True
            End Function
#End Region

        End Class

#End Region

#Region "IFAX"

        ''' <summary>
        ''' Pairs an IPAddressURI item with a PortNumber item. Both are copied by assignment and
        ''' compared in declaration order.
        ''' </summary>
        Public Class CDirectMethod
#Region "プロパティ"


            Private myIPAddressURI As New CDefineItem
            ''' <summary>
            ''' IPAddressURIを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property IPAddressURI() As CDefineItem
                Get
                    Return Me.myIPAddressURI
                End Get
                Set(ByVal value As CDefineItem)
                    Me.myIPAddressURI = value
                End Set
            End Property

            ''' <summary>
            ''' PortNumber is kept as a CDefineItem like every other member. No numeric range is
            ''' enforced in this class.
            ''' </summary>
            Private myPortNumber As New CDefineItem
            ''' <summary>
            ''' PortNumberを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property PortNumber() As CDefineItem
                Get
                    Return Me.myPortNumber
                End Get
                Set(ByVal value As CDefineItem)
                    Me.myPortNumber = value
                End Set
            End Property


#End Region

#Region "インターフェイス"
            ''' <summary>
            ''' オブジェクトをコピーします。
            ''' </summary>
            ''' <returns>コピーされたオブジェクト</returns>
            ''' <remarks></remarks>
            Public Function Copy() As CDirectMethod
                Dim objDirectMethod As CDirectMethod
                objDirectMethod = New CDirectMethod
                ' IPAddressURI and PortNumber are assigned as they are. The copy is a new
                ' CDirectMethod that holds the same two items.
                objDirectMethod.IPAddressURI = Me.IPAddressURI
                objDirectMethod.PortNumber = Me.PortNumber
                Return objDirectMethod
            End Function

            ''' <summary>
            ''' オブジェクトの内容が同じであるかを返します。
            ''' </summary>
            ''' <param name="objInfo">比較オブジェクト</param>
            ''' <returns>
            ''' True:等しい
            ''' Flase:等しくない
            ''' </returns>
            ''' <remarks></remarks>
            Public Function Equals(ByVal objInfo As CDirectMethod) As Boolean
                ' A URI mismatch returns False before the port is compared. Passing Nothing as
                ' objInfo throws here.
                If Me.IPAddressURI.Equals(objInfo.IPAddressURI) = False Then Return False
                If Me.PortNumber.Equals(objInfo.PortNumber) = False Then Return False
                Return True
            End Function
#End Region

        End Class

#End Region

#Region "メール"
        ''' <summary>
        ''' Pairs a SubjectNo item with a ContentsNo item. Copy and Equals handle them in that
        ''' order.
        ''' </summary>
        Public Class CEmailInfo
#Region "プロパティ"
            Private mySubjectNo As New CDefineItem
            ''' <summary>
            ''' SubjectNoを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property SubjectNo() As CDefineItem
                Get
                    Return Me.mySubjectNo
                End Get
                Set(ByVal value As CDefineItem)
                    Me.mySubjectNo = value
                End Set
            End Property

            Private myContentsNo As New CDefineItem
            ''' <summary>
            ''' ContentsNoを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property ContentsNo() As CDefineItem
                Get
                    Return Me.myContentsNo
                End Get
                Set(ByVal value As CDefineItem)
                    Me.myContentsNo = value
                End Set
            End Property
#End Region

#Region "インターフェイス"
            ''' <summary>
            ''' オブジェクトをコピーします。
            ''' </summary>
            ''' <returns>コピーされたオブジェクト</returns>
            ''' <remarks></remarks>
            Public Function Copy() As CEmailInfo
                Dim objEmailInfo As CEmailInfo
                objEmailInfo = New CEmailInfo
                ' Both items go across by assignment, in the same way as the other two-item
                ' classes in this document.
                objEmailInfo.SubjectNo = Me.SubjectNo
                objEmailInfo.ContentsNo = Me.ContentsNo
                Return objEmailInfo
            End Function

            ''' <summary>
            ''' オブジェクトの内容が同じであるかを返します。
            ''' </summary>
            ''' <param name="objInfo">比較オブジェクト</param>
            ''' <returns>
            ''' True:等しい
            ''' Flase:等しくない
            ''' </returns>
            ''' <remarks></remarks>
            Public Function Equals(ByVal objInfo As CEmailInfo) As Boolean
                ' SubjectNo is checked first, and ContentsNo is checked only when the subjects
                ' match.
                If Me.SubjectNo.Equals(objInfo.SubjectNo) = False Then Return False
                If Me.ContentsNo.Equals(objInfo.ContentsNo) = False Then Return False
                Return True
            End Function
#End Region
        End Class
#End Region

#End Region

    End Namespace

#Region "KYプロジェクトエディティコード追加分"
    '#R・TBD08-D13282(番号：67)
    ' グループアドレスの追加
    Namespace GroupAbbr
        ''' <summary>
        ''' Holds an ArraySize item and one AbbrNo item as two independent CDefineItem values.
        ''' Nothing in this class ties them together or checks one against the other.
        ''' </summary>
        Public Class CAbbrNoList
#Region "プロパティ"

            ''' <summary>
            ''' ArraySize is an ordinary CDefineItem field. Copy and Equals treat it exactly like
            ''' AbbrNo.
            ''' </summary>
            Private myArraySize As New CDefineItem
            ''' <summary>
            ''' ArraySizeを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property ArraySize() As CDefineItem
                Get
                    Return Me.myArraySize
                End Get
                Set(ByVal value As CDefineItem)
                    Me.myArraySize = value
                End Set
            End Property

            ''' <summary>
            ''' This AbbrNo belongs to GroupAbbr.CAbbrNoList. It is a separate field from the AbbrNo
            ''' member of Abbr.CAddressInfo.
            ''' </summary>
            Private myAbbrNo As New CDefineItem
            ''' <summary>
            ''' AbbrNoを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property AbbrNo() As CDefineItem
                Get
                    Return Me.myAbbrNo
                End Get
                Set(ByVal value As CDefineItem)
                    Me.myAbbrNo = value
                End Set
            End Property

#End Region

#Region "インターフェイス"
            ''' <summary>
            ''' オブジェクトをコピーします。
            ''' </summary>
            ''' <returns>コピーされたオブジェクト</returns>
            ''' <remarks></remarks>
            Public Function Copy() As CAbbrNoList
                Dim objAbbrNoList As CAbbrNoList
                objAbbrNoList = New CAbbrNoList
                ' ArraySize and AbbrNo are assigned directly. The new list object holds the same
                ' two items.
                objAbbrNoList.ArraySize = Me.ArraySize
                objAbbrNoList.AbbrNo = Me.AbbrNo
                Return objAbbrNoList
            End Function

            ''' <summary>
            ''' オブジェクトの内容が同じであるかを返します。
            ''' </summary>
            ''' <param name="objInfo">比較オブジェクト</param>
            ''' <returns>
            ''' True:等しい
            ''' Flase:等しくない
            ''' </returns>
            ''' <remarks></remarks>
            Public Function Equals(ByVal objInfo As CAbbrNoList) As Boolean
                ' ArraySize is compared first. Two lists whose ArraySize items differ return False
                ' without AbbrNo being examined.
                If Me.ArraySize.Equals(objInfo.ArraySize) = False Then Return False
                If Me.AbbrNo.Equals(objInfo.AbbrNo) = False Then Return False
                Return True
            End Function
#End Region
        End Class
        '#R・TBD08-D13282(番号：67) 追加ここまで

    End Namespace
#End Region

#End Region

#Region "ProgramKey_WebDavMode機能パラメータオブジェクト定義クラス"

    Namespace ProgramKey

        ''' <summary>
        ''' Holds seven connection items: User, Password, Folder, Address, PortNo, Proxy and Ssl.
        ''' Each is copied by assignment and compared in declaration order.
        ''' </summary>
        Public Class CWebDavMode
#Region "プロパティ"

            Private myUser As New CDefineItem
            ''' <summary>
            ''' Userを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property User() As CDefineItem
                Get
                    Return Me.myUser
                End Get
                Set(ByVal value As CDefineItem)
                    Me.myUser = value
                End Set
            End Property

            ''' <summary>
            ''' Password is stored in a CDefineItem like every other member. Copy and Equals treat
            ''' it no differently from User or Folder.
            ''' </summary>
            Private myPassword As New CDefineItem
            ''' <summary>
            ''' Passwordを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property Password() As CDefineItem
                Get
                    Return Me.myPassword
                End Get
                Set(ByVal value As CDefineItem)
                    Me.myPassword = value
                End Set
            End Property

            Private myFolder As New CDefineItem
            ''' <summary>
            ''' Folderを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property Folder() As CDefineItem
                Get
                    Return Me.myFolder
                End Get
                Set(ByVal value As CDefineItem)
                    Me.myFolder = value
                End Set
            End Property

            Private myAddress As New CDefineItem
            ''' <summary>
            ''' Addressを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property Address() As CDefineItem
                Get
                    Return Me.myAddress
                End Get
                Set(ByVal value As CDefineItem)
                    Me.myAddress = value
                End Set
            End Property

            ''' <summary>
            ''' PortNo is a CDefineItem with no range check here. Any value the caller sets is kept.
            ''' </summary>
            Private myPortNo As New CDefineItem
            ''' <summary>
            ''' PortNoを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property PortNo() As CDefineItem
                Get
                    Return Me.myPortNo
                End Get
                Set(ByVal value As CDefineItem)
                    Me.myPortNo = value
                End Set
            End Property

            Private myProxy As New CDefineItem
            ''' <summary>
            ''' Proxyを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property Proxy() As CDefineItem
                Get
                    Return Me.myProxy
                End Get
                Set(ByVal value As CDefineItem)
                    Me.myProxy = value
                End Set
            End Property

            Private mySsl As New CDefineItem
            ''' <summary>
            ''' Sslを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property Ssl() As CDefineItem
                Get
                    Return Me.mySsl
                End Get
                Set(ByVal value As CDefineItem)
                    Me.mySsl = value
                End Set
            End Property


#End Region

#Region "インターフェイス"

            ''' <summary>
            ''' オブジェクトをコピーします。
            ''' </summary>
            ''' <returns>コピーされたオブジェクト</returns>
            ''' <remarks></remarks>
            Public Function Copy() As CWebDavMode
                Dim objWebDavMode As CWebDavMode
                objWebDavMode = New CWebDavMode
                ' All seven items are assigned as they are. The copy is a new CWebDavMode that
                ' holds this instance's items in every slot.
                objWebDavMode.User = Me.User
                objWebDavMode.Password = Me.Password
                objWebDavMode.Folder = Me.Folder
                objWebDavMode.Address = Me.Address
                objWebDavMode.PortNo = Me.PortNo
                objWebDavMode.Proxy = Me.Proxy
                ' Ssl is the last member handled. A new member added to this class needs a
                ' matching line here and another in Equals.
                objWebDavMode.Ssl = Me.Ssl
                Return objWebDavMode
            End Function

            ''' <summary>
            ''' オブジェクトの内容が同じであるかを返します。
            ''' </summary>
            ''' <param name="objInfo">比較オブジェクト</param>
            ''' <returns>
            ''' True:等しい
            ''' Flase:等しくない
            ''' </returns>
            ''' <remarks></remarks>
            Public Function Equals(ByVal objInfo As CWebDavMode) As Boolean
                ' The method returns False at the first differing member. For example, settings
                ' that differ in both PortNo and Ssl fail at the PortNo check, and Ssl is never
                ' compared. Passing Nothing as objInfo throws when objInfo.User is read.
                If Me.User.Equals(objInfo.User) = False Then Return False
                If Me.Password.Equals(objInfo.Password) = False Then Return False
                If Me.Folder.Equals(objInfo.Folder) = False Then Return False
                If Me.Address.Equals(objInfo.Address) = False Then Return False
                If Me.PortNo.Equals(objInfo.PortNo) = False Then Return False
                If Me.Proxy.Equals(objInfo.Proxy) = False Then Return False
                If Me.Ssl.Equals(objInfo.Ssl) = False Then Return False
                ' Reached only after all seven items have matched.
                Return True
            End Function
#End Region

        End Class

    End Namespace
#End Region


#Region "ProgramKey_SipServerMethod機能パラメータオブジェクト定義クラス"

    Namespace ProgramKey

        ''' <summary>
        ''' Wraps a single SipUserName item with the same Copy and Equals pattern as the larger
        ''' classes.
        ''' </summary>
        Public Class CSipServerMethod
#Region "プロパティ"
            Private mySipUserName As New CDefineItem
            ''' <summary>
            ''' SipUserNameを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property SipUserName() As CDefineItem
                Get
                    Return Me.mySipUserName
                End Get
                Set(ByVal value As CDefineItem)
                    Me.mySipUserName = value
                End Set
            End Property


#End Region

#Region "インターフェイス"
            ''' <summary>
            ''' オブジェクトをコピーします。
            ''' </summary>
            ''' <returns>コピーされたオブジェクト</returns>
            ''' <remarks></remarks>
            Public Function Copy() As CSipServerMethod
                Dim objData As CSipServerMethod
                objData = New CSipServerMethod
                ' SipUserName is assigned directly, so the copy holds the same item.
                objData.SipUserName = Me.SipUserName
                Return objData
            End Function

            ''' <summary>
            ''' オブジェクトの内容が同じであるかを返します。
            ''' </summary>
            ''' <param name="objInfo">比較オブジェクト</param>
            ''' <returns>
            ''' True:等しい
            ''' Flase:等しくない
            ''' </returns>
            ''' <remarks></remarks>
            Public Function Equals(ByVal objInfo As CSipServerMethod) As Boolean

                ' With one member, the result equals SipUserName's own Equals result.
                If Me.SipUserName.Equals(objInfo.SipUserName) = False Then Return False

                Return True
            End Function

#End Region

        End Class

    End Namespace
#End Region


#Region "ProgramKey_WithPrint機能パラメータオブジェクト定義クラス"

    Namespace ProgramKey

        ''' <summary>
        ''' Wraps a single Enable item.
        ''' </summary>
        Public Class CWithPrint
#Region "プロパティ"
            Private myEnable As New CDefineItem
            ''' <summary>
            ''' Enableを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property Enable() As CDefineItem
                Get
                    Return Me.myEnable
                End Get
                Set(ByVal value As CDefineItem)
                    Me.myEnable = value
                End Set
            End Property


#End Region

#Region "インターフェイス"
            ''' <summary>
            ''' オブジェクトをコピーします。
            ''' </summary>
            ''' <returns>コピーされたオブジェクト</returns>
            ''' <remarks></remarks>
            Public Function Copy() As CWithPrint
                Dim objData As CWithPrint
                objData = New CWithPrint
                ' Enable is passed along as it is, and is not duplicated through
                ' CDefineItem.Copy().
                objData.Enable = Me.Enable
                Return objData
            End Function

            ''' <summary>
            ''' オブジェクトの内容が同じであるかを返します。
            ''' </summary>
            ''' <param name="objInfo">比較オブジェクト</param>
            ''' <returns>
            ''' True:等しい
            ''' Flase:等しくない
            ''' </returns>
            ''' <remarks></remarks>
            Public Function Equals(ByVal objInfo As CWithPrint) As Boolean

                ' The outcome is decided entirely by Enable's own Equals. Passing Nothing as
                ' objInfo throws here.
                If Me.Enable.Equals(objInfo.Enable) = False Then Return False

                Return True
            End Function

#End Region

        End Class

    End Namespace

#End Region

#Region "ProgramKey_Zoom機能パラメータオブジェクト定義クラス"

    Namespace ProgramKey

        ''' <summary>
        ''' Combines an AutoInfo item with a CXYZoom sub-object. Copy duplicates the sub-object but
        ''' not the item.
        ''' </summary>
        Public Class CZoom
#Region "プロパティ"
            Private myAutoInfo As New CDefineItem
            ''' <summary>
            ''' AutoInfoを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property AutoInfo() As CDefineItem
                Get
                    Return Me.myAutoInfo
                End Get
                Set(ByVal value As CDefineItem)
                    Me.myAutoInfo = value
                End Set
            End Property

            ''' <summary>
            ''' The initializer creates a CXYZoom, so Copy can call XYZoom.Copy() on a newly built
            ''' CZoom without a check.
            ''' </summary>
            Private myXYZoom As New CXYZoom
            ''' <summary>
            ''' XYZoomを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property XYZoom() As CXYZoom
                Get
                    ' CXYZoom is a class, so the getter hands out this object's own instance.
                    ' Changing its X or Y through that reference changes this CZoom.
                    Return Me.myXYZoom
                End Get
                Set(ByVal value As CXYZoom)
                    ' Replacing XYZoom leaves earlier copies untouched, because each copy received
                    ' its own CXYZoom from CXYZoom.Copy.
                    Me.myXYZoom = value
                End Set
            End Property


#End Region

#Region "インターフェイス"
            ''' <summary>
            ''' オブジェクトをコピーします。
            ''' </summary>
            ''' <returns>コピーされたオブジェクト</returns>
            ''' <remarks></remarks>
            Public Function Copy() As CZoom
                Dim objData As CZoom
                objData = New CZoom
                objData.AutoInfo = Me.AutoInfo
                ' XYZoom goes through CXYZoom.Copy, which assigns X and Y directly. The nested
                ' object is new, but its two items are the same ones this instance holds.
                objData.XYZoom = Me.XYZoom.Copy()
                Return objData
            End Function

            ''' <summary>
            ''' オブジェクトの内容が同じであるかを返します。
            ''' </summary>
            ''' <param name="objInfo">比較オブジェクト</param>
            ''' <returns>
            ''' True:等しい
            ''' Flase:等しくない
            ''' </returns>
            ''' <remarks></remarks>
            Public Function Equals(ByVal objInfo As CZoom) As Boolean

                ' AutoInfo is compared before XYZoom. A mismatch in AutoInfo returns False without
                ' the nested X and Y being compared.
                If Me.AutoInfo.Equals(objInfo.AutoInfo) = False Then Return False
                ' Delegates to CXYZoom.Equals, which checks X and then Y.
                If Me.XYZoom.Equals(objInfo.XYZoom) = False Then Return False

                Return True
            End Function

#End Region


        End Class

        ''' <summary>
        ''' Holds an X item and a Y item for CZoom. Both are copied by assignment and compared in
        ''' that order.
        ''' </summary>
        Public Class CXYZoom

#Region "プロパティ"
            Private myX As New CDefineItem
            ''' <summary>
            ''' Xを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property X() As CDefineItem
                Get
                    Return Me.myX
                End Get
                Set(ByVal value As CDefineItem)
                    Me.myX = value
                End Set
            End Property

            Private myY As New CDefineItem
            ''' <summary>
            ''' Yを取得または設定します
            ''' </summary>
            ''' <value>設定する値</value>
            ''' <returns>現在の設定値</returns>
            ''' <remarks></remarks>
            Public Property Y() As CDefineItem
                Get
                    Return Me.myY
                End Get
                Set(ByVal value As CDefineItem)
                    Me.myY = value
                End Set
            End Property


#End Region

#Region "インターフェイス"
            ''' <summary>
            ''' オブジェクトをコピーします。
            ''' </summary>
            ''' <returns>コピーされたオブジェクト</returns>
            ''' <remarks></remarks>
            Public Function Copy() As CXYZoom
                Dim objData As CXYZoom
                objData = New CXYZoom
                ' X and Y are assigned as they are. This is the innermost level CZoom.Copy
                ' reaches.
                objData.X = Me.X
                objData.Y = Me.Y
                Return objData
            End Function

            ''' <summary>
            ''' オブジェクトの内容が同じであるかを返します。
            ''' </summary>
            ''' <param name="objInfo">比較オブジェクト</param>
            ''' <returns>
            ''' True:等しい
            ''' Flase:等しくない
            ''' </returns>
            ''' <remarks></remarks>
            Public Function Equals(ByVal objInfo As CXYZoom) As Boolean

                ' X is compared first. Two zoom values that differ only in Y pass this check and
                ' fail at the next one.
                If Me.X.Equals(objInfo.X) = False Then Return False
                If Me.Y.Equals(objInfo.Y) = False Then Return False

                Return True
            End Function

#End Region

        End Class
    End Namespace

#End Region

End Namespace
