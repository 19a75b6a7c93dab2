' Gathers the scan settings of a permanent device setting into seventeen members: six nested
' groups for the content, subject, prefix and suffix lists, function info and scan defaults, six
' single CDefineItem scan options, the USB scan group with its OCR and graphic outline items, and
' two file-name groups. The constructor gives every member a new object. Copy builds a new
' instance and overwrites each member with a copy from the source, and Equals compares the same
' seventeen members in field order. The constructor, Copy and Equals each name every member by
' hand, so a member added to one must be added to the other two.
Namespace Define.Objects.DevicePermanentSetting

    ''' <summary>
    ''' Scan.ContentInfo.ContentInfo[64,128] - ユーザー定義コンテント設定リスト
    ''' Scan.SubjectInfo.SubjectInfo[64,128] - ユーザー定義件名設定リスト
    ''' Scan.PrefixInfo.PrefixInfo[64,128]   - ユーザー定義プレフィックス設定リスト
    ''' Scan.SuffixInfo.SuffixInfo[64,128]   - ユーザー定義サフィックス設定リスト
    ''' Scan.FunctionInfo.SBox               - E-mail優先設定
    ''' Scan.FunctionInfo.USB                - コンバクトPDF優先設定
    ''' Scan.FunctionInfo.Ftp                - スキャン to USB優先設定
    ''' Scan.ScanDefault.OneColorScanSWDefault    - カラーモード選択時のカラー指定
    ''' Scan.ScanDefault.TwoColorScanSWDefault    - カラーモード選択時のグレー指定
    ''' Scan.ScanDefault.OneColorScanSWDefault    - カラーモード選択時の白黒指定
    ''' Scan.ScanDefault.CoplistScanSWDefault     - 白黒モノ初期値スキャン優先設定
    ''' Scan.CompressMono   - 1bit圧縮モードの設定
    ''' Scan.CompressJpeg   - カラー/グレースケール圧縮率の設定
    ''' Scan.PrefixSuffixDefaultNo  - プレフィックス　サフィックス初期候補設定
    ''' Scan.CompactPDFOperationSetting - コンパクトPDFを作成するスキャン機能に対してコンパクトPDF機能の操作をロックする
    ''' ScanToUsb.Enable - 有り | なし
    ''' ScanToUsb.USBList.ScanToUsb - 有り | なし
    ''' ScanToUsb.USBList.UsbPrint - 有り | なし
    ''' ScanToUsb.USBList.UsbToBox - 使用しない | 有り
    ''' ScanToUsb.OCR   - 0〜13文字
    ''' ScanToUsb.GraphicOutline    - 使用しない | 有り
    ''' ScanFileNameSetting.ScanFileNameSetting.ScanFileNameDate    - 利用しない | 日付付き
    ''' ScanFileNameSetting.ScanFileNameSetting.ScanFileNameArb     - 設定なし | 設定あり
    ''' SearchablePdfFileNameCreate - 作成しない | 利用する
    ''' </summary>
    Public Class CScan

        ' Enhancement.Scan.ContentInfoList.ContentInfoList[64,128] 
        Private myContentInfoList As Parameter.Scan.CContentInfoList
        ' Enhancement.Scan.SubjectInfoList.SubjectInfoList[64,128]
        Private mySubjectInfoList As Parameter.Scan.CSubjectInfoList
        ' Enhancement.Scan.PrefixInfoList.PrefixInfoList[64,128] 
        Private myPrefixInfoList As Parameter.Scan.CPrefixInfoList
        ' Enhancement.Scan.SuffixInfoList.SuffixInfoList[64,128] 
        Private mySuffixInfoList As Parameter.Scan.CSuffixInfoList
        ' Enhancement.Scan.FunctionInfo
        Private myFunctionInfo As Parameter.Scan.CFunctionInfo
        ' Enhancement.Scan.ScanDefault
        Private myScanDefault As Parameter.Scan.CScanDefault

        ' Enhancement.Scan.CompressMono
        Private myCompressMono As Defines.Parameter.CDefineItem
        ' Enhancement.Scan.CompressJpeg
        Private myCompressJpeg As Defines.Parameter.CDefineItem
        ' Enhancement.Scan.CompactPdfQuality
        Private myCompactPdfQuality As Defines.Parameter.CDefineItem
        ' Enhancement.Scan.PrefixSuffixDefaultNo
        Private myPrefixSuffixDefaultNo As Defines.Parameter.CDefineItem
        ' Enhancement.Scan.CompactPDFOperationSetting
        Private myCompactPDFOperationSetting As Defines.Parameter.CDefineItem
        ' Enhancement.Scan.ADFSkewSetting
        Private myADFSkewSetting As Defines.Parameter.CDefineItem

        ' Enhancement.ScanToUsb.ScanToUsb
        Private myScanToUsb As Parameter.Scan.CScanToUsb
        ' Enhancement.ScanToUsb.OcrSetting
        Private myOcrSetting As Defines.Parameter.CDefineItem
        ' Enhancement.ScanToUsb.GraphicOutline
        Private myGraphicOutline As Defines.Parameter.CDefineItem

        ' Enhancement.ScanFileNameSetting.ScanFileName
        Private myScanFileNameSetting As Parameter.Scan.CScanFileNameSetting

        ' Enhancement.Scan.SearchablePdfFileNameCreate
        Private mySearchablePdfFileNameCreate As Parameter.Scan.CSearchablePdfFileNameCreate


        ''' <summary>
        ''' Like every property here, the setter stores the value it is given with no check; a
        ''' Nothing stored in any member makes Copy and Equals throw NullReferenceException when
        ''' they reach it.
        ''' </summary>
        Public Property ContentInfoList As Parameter.Scan.CContentInfoList
            Get
                Return myContentInfoList
            End Get
            Set(ByVal value As Parameter.Scan.CContentInfoList)
                myContentInfoList = value
            End Set
        End Property

        ''' <summary>
        ''' Equals compares this list only after ContentInfoList matches, because it returns at the
        ''' first member that differs.
        ''' </summary>
        Public Property SubjectInfoList As Parameter.Scan.CSubjectInfoList
            Get
                Return mySubjectInfoList
            End Get
            Set(ByVal value As Parameter.Scan.CSubjectInfoList)
                mySubjectInfoList = value
            End Set
        End Property

        ''' <summary>
        ''' The prefix and suffix lists are separate members, each copied and compared through its
        ''' own type, and PrefixSuffixDefaultNo is a third, separate CDefineItem.
        ''' </summary>
        Public Property PrefixInfoList As Parameter.Scan.CPrefixInfoList
            Get
                Return myPrefixInfoList
            End Get
            Set(ByVal value As Parameter.Scan.CPrefixInfoList)
                myPrefixInfoList = value
            End Set
        End Property

        Public Property SuffixInfoList As Parameter.Scan.CSuffixInfoList
            Get
                Return mySuffixInfoList
            End Get
            Set(ByVal value As Parameter.Scan.CSuffixInfoList)
                mySuffixInfoList = value
            End Set
        End Property

        ''' <summary>
        ''' FunctionInfo and ScanDefault are groups with their own Copy and Equals, which this
        ''' class's Copy and Equals call without looking at the items inside.
        ''' </summary>
        Public Property FunctionInfo As Parameter.Scan.CFunctionInfo
            Get
                Return myFunctionInfo
            End Get
            Set(ByVal value As Parameter.Scan.CFunctionInfo)
                myFunctionInfo = value
            End Set
        End Property

        Public Property ScanDefault As Parameter.Scan.CScanDefault
            Get
                Return myScanDefault
            End Get
            Set(ByVal value As Parameter.Scan.CScanDefault)
                myScanDefault = value
            End Set
        End Property

        ''' <summary>
        ''' CompressMono through ADFSkewSetting are plain CDefineItem values. The constructor sets
        ''' no MaxLength or Necessary on them, so a new instance holds them as CDefineItem's own
        ''' constructor leaves them.
        ''' </summary>
        Public Property CompressMono As Defines.Parameter.CDefineItem
            Get
                Return myCompressMono
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myCompressMono = value
            End Set
        End Property

        Public Property CompressJpeg As Defines.Parameter.CDefineItem
            Get
                Return myCompressJpeg
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myCompressJpeg = value
            End Set
        End Property

        Public Property CompactPdfQuality As Defines.Parameter.CDefineItem
            Get
                Return myCompactPdfQuality
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myCompactPdfQuality = value
            End Set
        End Property


        Public Property CompactPDFOperationSetting As Defines.Parameter.CDefineItem
            Get
                Return myCompactPDFOperationSetting
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myCompactPDFOperationSetting = value
            End Set
        End Property

        ''' <summary>
        ''' Equals checks this item after CompactPDFOperationSetting and before the ScanToUsb group,
        ''' so a change here is only found when every earlier member matched.
        ''' </summary>
        Public Property ADFSkewSetting As Defines.Parameter.CDefineItem
            Get
                Return myADFSkewSetting
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myADFSkewSetting = value
            End Set
        End Property

        ''' <summary>
        ''' This property sits last among the single items, but Copy and Equals handle it right
        ''' after CompactPdfQuality, following the field order. The order matters only in Equals,
        ''' and only for which check fails first.
        ''' </summary>
        Public Property PrefixSuffixDefaultNo As Defines.Parameter.CDefineItem
            Get
                Return myPrefixSuffixDefaultNo
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myPrefixSuffixDefaultNo = value
            End Set
        End Property

        ''' <summary>
        ''' ScanToUsb is a nested group, but OcrSetting and GraphicOutline are held as separate
        ''' items on this class. Copying or comparing the ScanToUsb group alone does not cover them.
        ''' </summary>
        Public Property ScanToUsb As Parameter.Scan.CScanToUsb
            Get
                Return myScanToUsb
            End Get
            Set(ByVal value As Parameter.Scan.CScanToUsb)
                myScanToUsb = value
            End Set
        End Property

        Public Property OcrSetting As Defines.Parameter.CDefineItem
            Get
                Return myOcrSetting
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myOcrSetting = value
            End Set
        End Property

        Public Property GraphicOutline As Defines.Parameter.CDefineItem
            Get
                Return myGraphicOutline
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myGraphicOutline = value
            End Set
        End Property

        ''' <summary>
        ''' ScanFileNameSetting and SearchablePdfFileNameCreate are the last two members compared,
        ''' so a difference only there is found after all fifteen earlier checks pass.
        ''' </summary>
        Public Property ScanFileNameSetting As Parameter.Scan.CScanFileNameSetting
            Get
                Return myScanFileNameSetting
            End Get
            Set(ByVal value As Parameter.Scan.CScanFileNameSetting)
                myScanFileNameSetting = value
            End Set
        End Property

        Public Property SearchablePdfFileNameCreate As Parameter.Scan.CSearchablePdfFileNameCreate
            Get
                Return mySearchablePdfFileNameCreate
            End Get
            Set(ByVal value As Parameter.Scan.CSearchablePdfFileNameCreate)
                mySearchablePdfFileNameCreate = value
            End Set
        End Property


        ''' <summary>
        ''' Every member gets its own new object, so a freshly built CScan can go straight to Copy
        ''' or Equals with no Nothing member, and two instances built this way share none of these
        ''' objects.
        ''' </summary>
        Public Sub New()
            myContentInfoList = New Parameter.Scan.CContentInfoList
            mySubjectInfoList = New Parameter.Scan.CSubjectInfoList
            myPrefixInfoList = New Parameter.Scan.CPrefixInfoList
            mySuffixInfoList = New Parameter.Scan.CSuffixInfoList
            myFunctionInfo = New Parameter.Scan.CFunctionInfo
            myScanDefault = New Parameter.Scan.CScanDefault
            myCompressMono = New Defines.Parameter.CDefineItem
            myCompressJpeg = New Defines.Parameter.CDefineItem
            myCompactPdfQuality = New Defines.Parameter.CDefineItem
            myPrefixSuffixDefaultNo = New Defines.Parameter.CDefineItem
            myCompactPDFOperationSetting = New Defines.Parameter.CDefineItem
            myADFSkewSetting = New Defines.Parameter.CDefineItem
            myScanToUsb = New Parameter.Scan.CScanToUsb
            myOcrSetting = New Defines.Parameter.CDefineItem
            myGraphicOutline = New Defines.Parameter.CDefineItem
            myScanFileNameSetting = New Parameter.Scan.CScanFileNameSetting
            mySearchablePdfFileNameCreate = New Parameter.Scan.CSearchablePdfFileNameCreate
        End Sub

        ''' <summary>
        ''' The object initializer runs after the constructor, so all seventeen defaults it creates
        ''' are replaced with values from this instance. The nested groups, ScanToUsb, OcrSetting,
        ''' GraphicOutline and the two file-name settings go through their own Copy. The six
        ''' CDefineItem scan options from CompressMono to ADFSkewSetting also go through their own Copy.
        ''' A member added to the class must also be listed here, or the copy silently keeps the
        ''' constructor default for it.
        ''' </summary>
        Public Function Copy() As CScan
            Return New CScan() With {.ContentInfoList = Me.ContentInfoList.Copy,
            .SubjectInfoList = Me.SubjectInfoList.Copy,
            .PrefixInfoList = Me.PrefixInfoList.Copy,
            .SuffixInfoList = Me.SuffixInfoList.Copy,
            .FunctionInfo = Me.FunctionInfo.Copy,
            .ScanDefault = Me.ScanDefault.Copy,
            .CompressMono = Me.CompressMono.Copy,
            .CompressJpeg = Me.CompressJpeg.Copy,
            .CompactPdfQuality = Me.CompactPdfQuality.Copy,
            .PrefixSuffixDefaultNo = Me.PrefixSuffixDefaultNo.Copy,
            .CompactPDFOperationSetting = Me.CompactPDFOperationSetting.Copy,
            .ADFSkewSetting = Me.ADFSkewSetting.Copy,
            .ScanToUsb = Me.ScanToUsb.Copy,
            .OcrSetting = Me.OcrSetting.Copy,
            .GraphicOutline = Me.GraphicOutline.Copy,
            .ScanFileNameSetting = Me.ScanFileNameSetting.Copy,
            .SearchablePdfFileNameCreate = Me.SearchablePdfFileNameCreate.Copy}
        End Function

        ''' <summary>
        ''' This uses Overloads, not Overrides, so Object.Equals(Object) is left unchanged. A call
        ''' through an Object-typed reference, and library code such as List.Contains or Dictionary
        ''' lookups, therefore uses reference equality and not this member-by-member check. The
        ''' argument must not be Nothing, since its members are read without a check.
        ''' </summary>
        Public Overloads Function Equals(objInfo As CScan) As Boolean

            ' Checks run in field order and return False at the first mismatch. For example, if
            ' two instances differ in CompressJpeg and OcrSetting, the CompressJpeg test returns
            ' False and OcrSetting is never compared.
            If Not Me.ContentInfoList.Equals(objInfo.ContentInfoList) Then Return False
            If Not Me.SubjectInfoList.Equals(objInfo.SubjectInfoList) Then Return False
            If Not Me.PrefixInfoList.Equals(objInfo.PrefixInfoList) Then Return False
            If Not Me.SuffixInfoList.Equals(objInfo.SuffixInfoList) Then Return False
            If Not Me.FunctionInfo.Equals(objInfo.FunctionInfo) Then Return False
            If Not Me.ScanDefault.Equals(objInfo.ScanDefault) Then Return False
            ' What counts as equal for each CDefineItem is decided by CDefineItem's own Equals,
            ' not by this class.
            If Not Me.CompressMono.Equals(objInfo.CompressMono) Then Return False
            If Not Me.CompressJpeg.Equals(objInfo.CompressJpeg) Then Return False
            If Not Me.CompactPdfQuality.Equals(objInfo.CompactPdfQuality) Then Return False
            If Not Me.PrefixSuffixDefaultNo.Equals(objInfo.PrefixSuffixDefaultNo) Then Return False
            If Not Me.CompactPDFOperationSetting.Equals(objInfo.CompactPDFOperationSetting) Then Return False
            If Not Me.ADFSkewSetting.Equals(objInfo.ADFSkewSetting) Then Return False
            If Not Me.ScanToUsb.Equals(objInfo.ScanToUsb) Then Return False
            If Not Me.OcrSetting.Equals(objInfo.OcrSetting) Then Return False
            If Not Me.GraphicOutline.Equals(objInfo.GraphicOutline) Then Return False
            If Not Me.ScanFileNameSetting.Equals(objInfo.ScanFileNameSetting) Then Return False
            If Not Me.SearchablePdfFileNameCreate.Equals(objInfo.SearchablePdfFileNameCreate) Then Return False

            ' This line is reached only when all seventeen comparisons found the members equal.
            Return True
        End Function


    End Class

End Namespace
