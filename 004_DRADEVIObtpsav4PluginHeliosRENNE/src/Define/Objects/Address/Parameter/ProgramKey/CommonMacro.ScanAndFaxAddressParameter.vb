' Holds scan and send settings as data objects, along with the smaller option groups they nest or
' that sit beside them: CSort, CSmbMode, CSmime, CSerialNumber, CSipFaxMode, CSheetList and
' CSheet. Each class follows one pattern. Its private fields start as fresh instances, public
' properties read and replace them, Copy builds a new object, and a typed Equals compares member
' by member, stopping at the first difference. Copy calls Copy on nested group objects but hands
' plain CDefineItem members over without a Copy call. CScanConfiguration reaches CSmime, and
' CSheetList reaches CSheet, through those same Copy and Equals calls.
Option Strict On
Option Explicit On
Option Infer Off

Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.AddressKey
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter


Namespace Define.Objects.Address.Parameter.ProgramKey

#Region "CScanConfiguration"
    ''' <summary>
    ''' Scan Configuration Class
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CScanConfiguration
        ''' <summary>
        ''' DuplexMode
        ''' </summary>
        ''' <remarks></remarks>
        Private myDuplexMode As New CDefineItem
        ''' <summary>
        ''' CoverAndDuplex
        ''' </summary>
        ''' <remarks></remarks>
        Private myCoverAndDuplex As New CDefineItem
        ''' <summary>
        ''' DividedReading
        ''' </summary>
        ''' <remarks></remarks>
        Private myDividedReading As New CDefineItem
        ''' <summary>
        ''' TwoUp
        ''' </summary>
        ''' <remarks></remarks>
        Private myTwoUp As New CDefineItem
        ''' <summary>
        ''' Thick
        ''' </summary>
        ''' <remarks></remarks>
        Private myThick As New CDefineItem
        ''' <summary>
        ''' Mirror
        ''' </summary>
        ''' <remarks></remarks>
        Private myMirror As New CDefineItem
        ''' <summary>
        ''' NegPosReverse
        ''' </summary>
        ''' <remarks></remarks>
        Private myNegPosReverse As New CDefineItem
        ''' <summary>
        ''' NoImageAreaErase
        ''' </summary>
        ''' <remarks></remarks>
        Private myNoImageAreaErase As New CDefineItem
        ''' <summary>
        ''' FullRangeImage
        ''' </summary>
        ''' <remarks></remarks>
        Private myFullRangeImage As New CDefineItem
        ''' <summary>
        ''' DoneStamp
        ''' </summary>
        ''' <remarks></remarks>
        Private myDoneStamp As New CDefineItem
        ''' <summary>
        ''' OriginalOrientation
        ''' </summary>
        ''' <remarks></remarks>
        Private myOriginalOrientation As New COriginalOrientation
        ''' <summary>
        ''' OriginalImage
        ''' </summary>
        ''' <remarks></remarks>
        Private myOriginalImage As New COriginalImage
        ''' <summary>
        ''' OriginalSize
        ''' </summary>
        ''' <remarks></remarks>
        Private myOriginalSize As New COriginalSize
        ''' <summary>
        ''' Special Origin Mode Type
        ''' </summary>
        ''' <remarks></remarks>
        Private mySpecialOriginModeType As New CDefineItem
        ''' <summary>
        ''' Resolution object
        ''' </summary>
        ''' <remarks></remarks>
        Private myResolution As New CResolution
        ''' <summary>
        ''' FileFormat is a plain CDefineItem. Copy passes it to the new configuration as it is, not
        ''' through a Copy call. The PDF encryption group declared next, by contrast, is duplicated
        ''' with its own Copy.
        ''' </summary>
        Private myFileFormat As New CDefineItem
        ''' <summary>
        ''' This nested group is handled in two places. Copy calls EncipherPdfSetting.Copy, and
        ''' Equals defers to the group's own Equals. A field added inside the group is therefore
        ''' carried and compared only if that group's Copy and Equals handle it.
        ''' </summary>
        Private myEncipherPdfSetting As New CEncipherPdfSetting
        ''' <summary>
        ''' Pdf Merge Type
        ''' </summary>
        ''' <remarks></remarks>
        Private myPdfMergeType As New CDefineItem

        ''' <summary>
        ''' Output Page Mode(FileSplit)
        ''' </summary>
        ''' <remarks></remarks>
        Private myOutputPageMode As New CDefineItem
        ''' <summary>
        ''' Zoom
        ''' </summary>
        ''' <remarks></remarks>
        Private myZoom As New CZoom
        ''' <summary>
        ''' orignalerase
        ''' </summary>
        ''' <remarks></remarks>
        Private myOriginalErase As New COriginalErase
        ''' <summary>
        ''' Bind Object
        ''' </summary>
        ''' <remarks></remarks>
        Private myBind As New CBind
        ''' <summary>
        ''' Book Copy object
        ''' </summary>
        ''' <remarks></remarks>
        Private myBookCopy As New CBookCopy
        ''' <summary>
        ''' CatalogShot
        ''' </summary>
        ''' <remarks></remarks>
        Private myCatalogShot As New CDefineItem
        ''' <summary>
        ''' This is a nested group, like the other composite members. When the configuration is
        ''' copied, it gets a fresh instance from its own Copy, and Equals delegates to its Equals.
        ''' </summary>
        Private myWithPrint As New CWithPrint
        ''' <summary>
        ''' Smime
        ''' </summary>
        ''' <remarks></remarks>
        Private mySmime As New CSmime


        ''' <summary>
        ''' PageUnit is the last of the 27 members. As a plain CDefineItem, Copy passes it over
        ''' without a Copy call, and Equals checks it last, after every other member has matched.
        ''' </summary>
        Private myPageUnit As New CDefineItem
        ''' <summary>
        ''' DuplexMode
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property DuplexMode() As CDefineItem
            Get
                Return myDuplexMode
            End Get
            Set(ByVal value As CDefineItem)
                ' The setter accepts any CDefineItem, Nothing included. A Nothing stored here is
                ' passed on unchanged by Copy, but Equals throws NullReferenceException when it
                ' reaches DuplexMode.
                myDuplexMode = value
            End Set
        End Property
        ''' <summary>
        ''' CoverAndDuplex
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CoverAndDuplex() As CDefineItem
            Get
                Return myCoverAndDuplex
            End Get
            Set(ByVal value As CDefineItem)
                myCoverAndDuplex = value
            End Set
        End Property
        ''' <summary>
        ''' DividedReading
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property DividedReading() As CDefineItem
            Get
                Return myDividedReading
            End Get
            Set(ByVal value As CDefineItem)
                myDividedReading = value
            End Set
        End Property
        ''' <summary>
        ''' TwoUp
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property TwoUp() As CDefineItem
            Get
                Return myTwoUp
            End Get
            Set(ByVal value As CDefineItem)
                myTwoUp = value
            End Set
        End Property
        ''' <summary>
        ''' Thick
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Thick() As CDefineItem
            Get
                Return myThick
            End Get
            Set(ByVal value As CDefineItem)
                myThick = value
            End Set
        End Property
        ''' <summary>
        ''' Mirror
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Mirror() As CDefineItem
            Get
                Return myMirror
            End Get
            Set(ByVal value As CDefineItem)
                myMirror = value
            End Set
        End Property
        ''' <summary>
        ''' NegPosReverse
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property NegPosReverse() As CDefineItem
            Get
                Return myNegPosReverse
            End Get
            Set(ByVal value As CDefineItem)
                myNegPosReverse = value
            End Set
        End Property
        ''' <summary>
        ''' NoImageAreaErase
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property NoImageAreaErase() As CDefineItem
            Get
                Return myNoImageAreaErase
            End Get
            Set(ByVal value As CDefineItem)
                myNoImageAreaErase = value
            End Set
        End Property
        ''' <summary>
        ''' FullRangeImage
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property FullRangeImage() As CDefineItem
            Get
                Return myFullRangeImage
            End Get
            Set(ByVal value As CDefineItem)
                myFullRangeImage = value
            End Set
        End Property
        ''' <summary>
        ''' DoneStamp
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property DoneStamp() As CDefineItem
            Get
                Return myDoneStamp
            End Get
            Set(ByVal value As CDefineItem)
                myDoneStamp = value
            End Set
        End Property

        ''' <summary>
        ''' OriginalOrientation
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property OriginalOrientation() As COriginalOrientation
            Get
                Return myOriginalOrientation
            End Get
            Set(ByVal value As COriginalOrientation)
                ' Replacing the orientation group also decides what Copy duplicates. Copy calls
                ' OriginalOrientation.Copy on whatever is stored here, and throws
                ' NullReferenceException if that is Nothing.
                myOriginalOrientation = value
            End Set
        End Property

        ''' <summary>
        ''' OriginalImage
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property OriginalImage() As COriginalImage
            Get
                Return myOriginalImage
            End Get
            Set(ByVal value As COriginalImage)
                myOriginalImage = value
            End Set
        End Property

        ''' <summary>
        ''' OriginalSize
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property OriginalSize() As COriginalSize
            Get
                Return myOriginalSize
            End Get
            Set(ByVal value As COriginalSize)
                myOriginalSize = value
            End Set
        End Property

        ''' <summary>
        ''' Special Origin Mode Type
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property SpecialOriginModeType() As CDefineItem
            Get
                Return mySpecialOriginModeType
            End Get
            Set(ByVal value As CDefineItem)
                mySpecialOriginModeType = value
            End Set
        End Property

        ''' <summary>
        ''' Resolution object
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Resolution() As CResolution
            Get
                Return myResolution
            End Get
            Set(ByVal value As CResolution)
                myResolution = value
            End Set
        End Property

        ''' <summary>
        ''' FileFormat
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property FileFormat() As CDefineItem
            Get
                Return myFileFormat
            End Get
            Set(ByVal value As CDefineItem)
                myFileFormat = value
            End Set
        End Property

        ''' <summary>
        ''' EncipherPdfSetting
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property EncipherPdfSetting() As CEncipherPdfSetting
            Get
                Return myEncipherPdfSetting
            End Get
            Set(ByVal value As CEncipherPdfSetting)
                myEncipherPdfSetting = value
            End Set
        End Property

        ''' <summary>
        ''' Pdf Merge Type
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property PdfMergeType() As CDefineItem
            Get
                Return myPdfMergeType
            End Get
            Set(ByVal value As CDefineItem)
                myPdfMergeType = value
            End Set
        End Property

        ''' <summary>
        ''' Output Page Mode(FileSplit)
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property OutputPageMode() As CDefineItem
            Get
                Return myOutputPageMode
            End Get
            Set(ByVal value As CDefineItem)
                myOutputPageMode = value
            End Set
        End Property

        ''' <summary>
        ''' Zoom
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Zoom() As CZoom
            Get
                Return myZoom
            End Get
            Set(ByVal value As CZoom)
                myZoom = value
            End Set
        End Property

        ''' <summary>
        ''' OriginalErase
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property OriginalErase() As COriginalErase
            Get
                Return myOriginalErase
            End Get
            Set(ByVal value As COriginalErase)
                myOriginalErase = value
            End Set
        End Property

        ''' <summary>
        ''' Bind Object
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Bind() As CBind
            Get
                Return myBind
            End Get
            Set(ByVal value As CBind)
                myBind = value
            End Set
        End Property

        ''' <summary>
        ''' Book Copy Object
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property BookCopy() As CBookCopy
            Get
                Return myBookCopy
            End Get
            Set(ByVal value As CBookCopy)
                myBookCopy = value
            End Set
        End Property

        ''' <summary>
        ''' CatalogShot
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CatalogShot() As CDefineItem
            Get
                Return myCatalogShot
            End Get
            Set(ByVal value As CDefineItem)
                myCatalogShot = value
            End Set
        End Property

        ''' <summary>
        ''' This property reads and replaces the WithPrint group object. Copy reads the group
        ''' through this getter and calls its Copy, and Equals compares it through the same getter.
        ''' </summary>
        Public Property WithPrint() As CWithPrint
            Get
                Return myWithPrint
            End Get
            Set(ByVal value As CWithPrint)
                myWithPrint = value
            End Set
        End Property


        ''' <summary>
        ''' Smime
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Smime() As CSmime
            Get
                Return mySmime
            End Get
            Set(ByVal value As CSmime)
                mySmime = value
            End Set
        End Property

        ''' <summary>
        ''' PageUnit uses the same get/set pattern as the other CDefineItem members. Copy and Equals
        ''' both reach it through this property rather than through the field.
        ''' </summary>
        Public Property PageUnit() As CDefineItem
            Get
                Return myPageUnit
            End Get
            Set(ByVal value As CDefineItem)
                myPageUnit = value
            End Set
        End Property

        ''' <summary>
        ''' Copy
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Copy() As CScanConfiguration

            ' The copy is built in an object initializer. The constructor first gives every field
            ' a fresh default instance, and each With assignment then replaces one. The 11 group
            ' members (OriginalOrientation, OriginalImage, OriginalSize, Resolution,
            ' EncipherPdfSetting, Zoom, OriginalErase, Bind, BookCopy, WithPrint, Smime) go
            ' through their own Copy. The 16 CDefineItem members are assigned straight from this
            ' object's properties. A member left out of this list would keep its fresh default
            ' instead of the source value. If any group member is Nothing, this call throws.
            Return New CScanConfiguration() With {.DuplexMode = DuplexMode, _
                                                  .CoverAndDuplex = CoverAndDuplex, _
                                                  .DividedReading = DividedReading, _
                                                  .TwoUp = TwoUp, _
                                                  .Thick = Thick, _
                                                  .Mirror = Mirror, _
                                                  .NegPosReverse = NegPosReverse, _
                                                  .NoImageAreaErase = NoImageAreaErase, _
                                                  .FullRangeImage = FullRangeImage, _
                                                  .DoneStamp = DoneStamp, _
                                                  .OriginalOrientation = OriginalOrientation.Copy, _
                                                  .OriginalImage = OriginalImage.Copy, _
                                                  .OriginalSize = OriginalSize.Copy, _
                                                  .SpecialOriginModeType = SpecialOriginModeType, _
                                                  .Resolution = Resolution.Copy, _
                                                  .FileFormat = FileFormat, _
                                                  .EncipherPdfSetting = EncipherPdfSetting.Copy, _
                                                  .PdfMergeType = PdfMergeType, _
                                                  .OutputPageMode = OutputPageMode, _
                                                  .Zoom = Zoom.Copy, _
                                                  .OriginalErase = OriginalErase.Copy, _
                                                  .Bind = Bind.Copy, _
                                                  .BookCopy = BookCopy.Copy, _
                                                  .CatalogShot = CatalogShot, _
                                                  .WithPrint = WithPrint.Copy, _
                                                  .Smime = Smime.Copy, _
                                                  .PageUnit = PageUnit
                                                  }

        End Function

        ''' <summary>
        ''' Equals method
        ''' </summary>
        ''' <param name="objInfo"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CScanConfiguration) As Boolean

            ' Members are compared in declaration order, and the method returns False at the first
            ' mismatch, so later members are never examined. It returns True only when all 27
            ' checks pass. objInfo must not be Nothing, and neither may any member of this object,
            ' or the access throws NullReferenceException. For example, two configurations that
            ' differ only in PageUnit pass 26 checks and fail on the last.
            If Not DuplexMode.Equals(objInfo.DuplexMode) Then
                Return False
            End If
            If Not CoverAndDuplex.Equals(objInfo.CoverAndDuplex) Then
                Return False
            End If
            If Not DividedReading.Equals(objInfo.DividedReading) Then
                Return False
            End If
            If Not TwoUp.Equals(objInfo.TwoUp) Then
                Return False
            End If
            If Not Thick.Equals(objInfo.Thick) Then
                Return False
            End If
            If Not Mirror.Equals(objInfo.Mirror) Then
                Return False
            End If
            If Not NegPosReverse.Equals(objInfo.NegPosReverse) Then
                Return False
            End If
            If Not NoImageAreaErase.Equals(objInfo.NoImageAreaErase) Then
                Return False
            End If
            If Not FullRangeImage.Equals(objInfo.FullRangeImage) Then
                Return False
            End If
            If Not DoneStamp.Equals(objInfo.DoneStamp) Then
                Return False
            End If
            ' From here, most checks are on group objects, whose own Equals decides what counts as
            ' equal. After Copy, these checks compare a fresh group instance with the source's, so
            ' a copy matches its source only if those Equals methods compare contents.
            If Not OriginalOrientation.Equals(objInfo.OriginalOrientation) Then
                Return False
            End If

            If Not OriginalImage.Equals(objInfo.OriginalImage) Then
                Return False
            End If
            If Not OriginalSize.Equals(objInfo.OriginalSize) Then
                Return False
            End If

            ' SpecialOriginModeType sits among the group members but is a plain CDefineItem. It is
            ' compared through CDefineItem.Equals, just like the first ten checks.
            If Not SpecialOriginModeType.Equals(objInfo.SpecialOriginModeType) Then
                Return False
            End If

            If Not Resolution.Equals(objInfo.Resolution) Then
                Return False
            End If
            ' FileFormat, PdfMergeType and OutputPageMode are CDefineItem members that Copy takes
            ' straight from the source. Between a copy and its source, these checks pass as long
            ' as neither side has had the item replaced since.
            If Not FileFormat.Equals(objInfo.FileFormat) Then
                Return False
            End If
            If Not EncipherPdfSetting.Equals(objInfo.EncipherPdfSetting) Then
                Return False
            End If
            If Not PdfMergeType.Equals(objInfo.PdfMergeType) Then
                Return False
            End If
            If Not OutputPageMode.Equals(objInfo.OutputPageMode) Then
                Return False
            End If
            If Not Zoom.Equals(objInfo.Zoom) Then
                Return False
            End If
            If Not OriginalErase.Equals(objInfo.OriginalErase) Then
                Return False
            End If
            If Not Bind.Equals(objInfo.Bind) Then
                Return False
            End If
            If Not BookCopy.Equals(objInfo.BookCopy) Then
                Return False
            End If
            If Not CatalogShot.Equals(objInfo.CatalogShot) Then
                Return False
            End If
            ' WithPrint and Smime are groups again. Smime is compared with the CSmime.Equals
            ' below, which checks Encryption before Signature.
            If Not WithPrint.Equals(objInfo.WithPrint) Then
                Return False
            End If
            If Not Smime.Equals(objInfo.Smime) Then
                Return False
            End If
            ' PageUnit is the final check. Reaching the Return True below means every one of the
            ' 27 members matched.
            If Not PageUnit.Equals(objInfo.PageUnit) Then
                Return False
            End If
            Return True
        End Function


    End Class
#End Region

#Region "CSendConfiguration"
    ''' <summary>
    ''' Send Configuration Class
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CSendConfiguration
        ''' <summary>
        ''' SendGroup
        ''' </summary>
        ''' <remarks></remarks>
        Private mySendGroup As New CDefineItem
        ''' <summary>
        ''' NotificationMode class
        ''' </summary>
        ''' <remarks></remarks>
        Private myNotificationMode As New CNotificationMode
        ''' <summary>
        ''' Email class
        ''' </summary>
        ''' <remarks></remarks>
        Private myEmailInfo As New CEmailInfo
        ''' <summary>
        ''' AddressInfo
        ''' </summary>
        ''' <remarks></remarks>
        Private myAddressInfo As New CAddressInfo

        ''' <summary>
        ''' SendGroup
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property SendGroup() As CDefineItem
            Get
                Return mySendGroup
            End Get
            Set(ByVal value As CDefineItem)
                mySendGroup = value
            End Set
        End Property

        ''' <summary>
        ''' NotificationMode
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property NotificationMode() As CNotificationMode
            Get
                Return myNotificationMode
            End Get
            Set(ByVal value As CNotificationMode)
                ' This setter replaces the whole notification group. Copy later duplicates
                ' whichever instance is stored here at that moment.
                myNotificationMode = value
            End Set
        End Property
        ''' <summary>
        ''' Email info
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property EmailInfo() As CEmailInfo
            Get
                Return myEmailInfo
            End Get
            Set(ByVal value As CEmailInfo)
                myEmailInfo = value
            End Set
        End Property
        ''' <summary>
        ''' AddressInfo
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property AddressInfo() As CAddressInfo
            Get
                Return myAddressInfo
            End Get
            Set(ByVal value As CAddressInfo)
                myAddressInfo = value
            End Set
        End Property

        ''' <summary>
        ''' Copy 
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Copy() As CSendConfiguration


            ' SendGroup is the only CDefineItem here and is passed over as it is.
            ' NotificationMode, EmailInfo and AddressInfo each get a new instance from their own
            ' Copy, so a Nothing in any of those three makes this call throw
            ' NullReferenceException.
            Return New CSendConfiguration() With {.SendGroup = SendGroup, _
                                                  .NotificationMode = NotificationMode.Copy, _
                                                  .EmailInfo = EmailInfo.Copy, _
                                                  .AddressInfo = AddressInfo.Copy _
                                                  }

        End Function
        ''' <summary>
        ''' Equals method
        ''' </summary>
        ''' <param name="objInfo"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CSendConfiguration) As Boolean

            ' The checks run in order: SendGroup, NotificationMode, EmailInfo, AddressInfo,
            ' stopping at the first difference. objInfo and all four members must be non-Nothing.
            ' Two send configurations that differ only in AddressInfo run all four checks before
            ' returning False.
            If Not SendGroup.Equals(objInfo.SendGroup) Then
                Return False
            End If

            If Not NotificationMode.Equals(objInfo.NotificationMode) Then
                Return False
            End If

            If Not EmailInfo.Equals(objInfo.EmailInfo) Then
                Return False
            End If

            If Not AddressInfo.Equals(objInfo.AddressInfo) Then
                Return False
            End If

            Return True
        End Function

    End Class
#End Region

#Region "Sort"
    ''' <summary>
    ''' CSort pairs an Enable item with a Type item, both CDefineItem. Copy builds a new CSort
    ''' carrying the same two items, and Equals requires both to match.
    ''' </summary>
    Public Class CSort
        ''' <summary>
        ''' Enable starts as a fresh CDefineItem, so it reads as Nothing only if a caller assigns
        ''' Nothing through the property.
        ''' </summary>
        Private myEnable As New CDefineItem
        Private myType As New CDefineItem
        ''' <summary>
        ''' Enable
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Enable() As CDefineItem
            Get
                Return myEnable
            End Get
            Set(ByVal value As CDefineItem)
                myEnable = value
            End Set
        End Property
        ''' <summary>
        ''' Type
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Type() As CDefineItem
            Get
                Return myType
            End Get
            Set(ByVal value As CDefineItem)
                myType = value
            End Set
        End Property

        ''' <summary>
        ''' Copy 
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Copy() As CSort
            ' Neither member goes through a Copy call. Only the CSort container itself is new.
            Return New CSort() With {.Enable = Enable, .Type = Type}
        End Function

        ''' <summary>
        ''' Equals method
        ''' </summary>
        ''' <param name="objInfo"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CSort) As Boolean

            ' Enable is compared first. When both members differ, Enable alone decides the result
            ' and Type is never examined.
            If Not Enable.Equals(objInfo.Enable) Then
                Return False
            End If

            If Not Type.Equals(objInfo.Type) Then
                Return False
            End If
            Return True
        End Function
    End Class
#End Region

#Region "CSMBMode"
    ''' <summary>
    ''' CSmbMode groups four CDefineItem members (Host, User, Password, Folder) with the same
    ''' property, Copy and Equals pattern. The class does no checking of their contents.
    ''' </summary>
    Public Class CSmbMode
        ''' <summary>
        ''' MyHost
        ''' </summary>
        ''' <remarks></remarks>
        Private myHost As New CDefineItem
        ''' <summary>
        ''' MyUser
        ''' </summary>
        ''' <remarks></remarks>
        Private myUser As New CDefineItem
        ''' <summary>
        ''' MyPassword
        ''' </summary>
        ''' <remarks></remarks>
        Private myPassword As New CDefineItem
        ''' <summary>
        ''' MyFolder
        ''' </summary>
        ''' <remarks></remarks>
        Private myFolder As New CDefineItem

        ''' <summary>
        ''' Host
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Host() As CDefineItem
            Get
                Return myHost
            End Get
            Set(ByVal value As CDefineItem)
                myHost = value
            End Set
        End Property

        ''' <summary>
        ''' User
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property User() As CDefineItem
            Get
                Return myUser
            End Get
            Set(ByVal value As CDefineItem)
                myUser = value
            End Set
        End Property
        ''' <summary>
        ''' Password
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Password() As CDefineItem
            Get
                Return myPassword
            End Get
            Set(ByVal value As CDefineItem)
                myPassword = value
            End Set
        End Property
        ''' <summary>
        ''' Folder
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Folder() As CDefineItem
            Get
                Return myFolder
            End Get
            Set(ByVal value As CDefineItem)
                myFolder = value
            End Set
        End Property

        ''' <summary>
        ''' Copy method
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Copy() As CSmbMode

            ' All four items, Password included, are handed to the new object as they are. No Copy
            ' call is made on any of them.
            Return New CSmbMode() With {.Host = Host, _
                                        .User = User, _
                                        .Password = Password, _
                                         .Folder = Folder}

        End Function

        ''' <summary>
        ''' Equals method
        ''' </summary>
        ''' <param name="objInfo"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CSmbMode) As Boolean

            ' The checks run in order: Host, User, Password, Folder, returning False at the first
            ' difference. For example, objects that differ only in Folder pass three checks before
            ' failing.
            If Not Host.Equals(objInfo.Host) Then
                Return False
            End If
            If Not User.Equals(objInfo.User) Then
                Return False
            End If
            If Not Password.Equals(objInfo.Password) Then
                Return False
            End If
            If Not Folder.Equals(objInfo.Folder) Then
                Return False
            End If
            Return True
        End Function
    End Class
#End Region

#Region "CSmime"
    ''' <summary>
    ''' CSmime holds two CDefineItem members, Encryption and Signature. CScanConfiguration holds one
    ''' of these and reaches it only through CSmime.Copy and CSmime.Equals.
    ''' </summary>
    Public Class CSmime
        ''' <summary>
        ''' Both fields start as fresh CDefineItem instances, so a new CSmime can be compared or
        ''' copied without assigning anything first.
        ''' </summary>
        Private myEncryption As New CDefineItem
        Private mySignature As New CDefineItem

        ''' <summary>
        ''' Encryption
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Encryption() As CDefineItem
            Get
                Return myEncryption
            End Get
            Set(ByVal value As CDefineItem)
                myEncryption = value
            End Set
        End Property

        ''' <summary>
        ''' Signature
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Signature() As CDefineItem
            Get
                Return mySignature
            End Get
            Set(ByVal value As CDefineItem)
                mySignature = value
            End Set
        End Property

        ''' <summary>
        ''' Copy method
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Copy() As CSmime
            ' CScanConfiguration.Copy calls this, so a copied scan configuration gets its own
            ' CSmime object. That object's Encryption and Signature are passed over without a Copy
            ' call.
            Return New CSmime() With {.Encryption = Encryption, .Signature = Signature}
        End Function

        ''' <summary>
        ''' Equals method
        ''' </summary>
        ''' <param name="objInfo"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CSmime) As Boolean
            ' Encryption decides first. Signature is compared only once Encryption has matched.
            If Not Encryption.Equals(objInfo.Encryption) Then
                Return False
            End If
            If Not Signature.Equals(objInfo.Signature) Then
                Return False
            End If
            Return True
        End Function
    End Class
#End Region

#Region "CSerialNumber"
    ''' <summary>
    ''' CSerialNumber holds a single Enable item, so its Copy and Equals reduce to that one member.
    ''' </summary>
    Public Class CSerialNumber
        Private myEnable As New CDefineItem
        ''' <summary>
        ''' Enable
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Enable() As CDefineItem
            Get
                Return myEnable
            End Get
            Set(ByVal value As CDefineItem)
                myEnable = value
            End Set
        End Property

        ''' <summary>
        ''' Copy method
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Copy() As CSerialNumber

            ' The only member is passed over as it is, so the result differs from the source only
            ' in being a separate CSerialNumber object.
            Return New CSerialNumber() With {.Enable = Enable}

        End Function

        ''' <summary>
        ''' Equals method
        ''' </summary>
        ''' <param name="objInfo"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CSerialNumber) As Boolean

            ' With one member, the result equals Enable.Equals(objInfo.Enable). objInfo must not
            ' be Nothing.
            If Not Enable.Equals(objInfo.Enable) Then
                Return False
            End If
            Return True
        End Function
    End Class
#End Region

#Region "CSipFaxMode"
    ''' <summary>
    ''' CSipFaxMode holds one PhoneNumber item and follows the same pattern as the other
    ''' single-member classes here.
    ''' </summary>
    Public Class CSipFaxMode


        ''' <summary>
        ''' The field is initialized to a fresh CDefineItem, so PhoneNumber can be read and compared
        ''' before anything assigns it.
        ''' </summary>
        Private myPhoneNumber As New CDefineItem

        ''' <summary>
        ''' PhoneNumber
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property PhoneNumber() As CDefineItem
            Get
                Return myPhoneNumber
            End Get
            Set(ByVal value As CDefineItem)
                myPhoneNumber = value
            End Set
        End Property


        ''' <summary>
        ''' This builds a new object around the same PhoneNumber item, without calling a Copy on it.
        ''' </summary>
        Public Function Copy() As CSipFaxMode
            Return New CSipFaxMode() With {.PhoneNumber = PhoneNumber}
        End Function

        ''' <summary>
        ''' Returns False as soon as PhoneNumber differs. A Nothing objInfo, or a Nothing
        ''' PhoneNumber on this object, throws NullReferenceException.
        ''' </summary>
        Public Function Equals(ByVal objInfo As CSipFaxMode) As Boolean

            If Not PhoneNumber.Equals(objInfo.PhoneNumber) Then
                Return False
            End If

            Return True
        End Function

    End Class
#End Region

#Region "CSheetList"
    ''' <summary>
    ''' Array Copy Simplex Mode
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CSheetList

        ''' <summary>
        ''' ArraySize is a plain CDefineItem. Nothing in this class reads it to size or check Sheet.
        ''' </summary>
        Private myArraySize As New CDefineItem
        ''' <summary>
        ''' The list holds a single CSheet. Unlike ArraySize, it is duplicated with CSheet.Copy when
        ''' the list is copied.
        ''' </summary>
        Private mySheet As New CSheet

        ''' <summary>
        ''' ArraySize
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property ArraySize() As CDefineItem
            Get
                Return myArraySize
            End Get
            Set(ByVal value As CDefineItem)
                myArraySize = value
            End Set
        End Property
        ''' <summary>
        ''' Sheet
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Sheet() As CSheet
            Get
                Return mySheet
            End Get
            Set(ByVal value As CSheet)
                mySheet = value
            End Set
        End Property

        ''' <summary>
        ''' Copy method
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Copy() As CSheetList


            ' The copy has mixed depth. ArraySize is passed as it is, while Sheet becomes a new
            ' CSheet, which in turn passes its PaperSource and Page over without copying them.
            Return New CSheetList() With {.ArraySize = ArraySize, .Sheet = Sheet.Copy()}

        End Function

        ''' <summary>
        ''' Equals method
        ''' </summary>
        ''' <param name="objInfo"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CSheetList) As Boolean

            ' ArraySize is compared before Sheet. The Sheet comparison goes through CSheet.Equals,
            ' which checks PaperSource and then Page.
            If Not ArraySize.Equals(objInfo.ArraySize) Then
                Return False
            End If

            If Not Sheet.Equals(objInfo.Sheet) Then
                Return False
            End If

            Return True
        End Function

    End Class
#End Region

#Region "CSheet"
    ''' <summary>
    ''' Sheet information for Simplex Mode
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CSheet
        ''' <summary>
        ''' PaperSource and Page are the only state. CSheetList reaches them only through
        ''' CSheet.Copy and CSheet.Equals.
        ''' </summary>
        Private myPaperSource As New CDefineItem
        Private myPage As New CDefineItem

        ''' <summary>
        ''' PaperSource
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property PaperSource() As CDefineItem
            Get
                Return myPaperSource
            End Get
            Set(ByVal value As CDefineItem)
                myPaperSource = value
            End Set
        End Property
        ''' <summary>
        ''' Page
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Page() As CDefineItem
            Get
                Return myPage
            End Get
            Set(ByVal value As CDefineItem)
                myPage = value
            End Set
        End Property

        ''' <summary>
        ''' Copy method
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Copy() As CSheet

            ' Both items go to the new CSheet as they are. This is the innermost step of
            ' CSheetList.Copy.
            Return New CSheet() With {.PaperSource = PaperSource, .Page = Page}
        End Function

        ''' <summary>
        ''' Equals method
        ''' </summary>
        ''' <param name="objInfo"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CSheet) As Boolean
            ' Page is examined only after PaperSource matches. Both this object's members and
            ' objInfo must be non-Nothing.
            If Not PaperSource.Equals(objInfo.PaperSource) Then
                Return False
            End If
            If Not Page.Equals(objInfo.Page) Then
                Return False
            End If
            Return True
        End Function
    End Class
#End Region

End Namespace
