' Holds the validation rules for one parameter item as text and flags: type name, whether checking
' is on, whether the item is required, length and value limits, allowed enumeration values and
' regular expression patterns. The rules are filled in two ways. SetElement reads an XML schema
' element and the facets of its inline simple type. SetItems overlays one row of string entries.
' When SetItems runs after SetElement, non-empty entries replace the schema values, but the schema
' type name is kept unless the entry is bytestring or utf83. Copy and Equals let the container
' classes duplicate and compare whole trees of these items.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Schema.Info.Parameter
Namespace Define.Objects.Defines.Parameter
    ''' <summary>
    ''' パラメータ定義情報ノード-項目定義情報
    ''' </summary>
    Public Class CDefineItem
#Region "Member"
        ''' <summary>タイプ名称</summary>
        Private myTypeName As String = ""
        ''' <summary>
        ''' 項目チェック
        ''' </summary>
        Private myItemCheck As Boolean = True
        ''' <summary>必須</summary>
        Private myNecessary As Boolean = False
        ''' <summary>文字列長(最小文字数)</summary>
        Private myMinLength As String = ""
        ''' <summary>文字列長(最大文字数)</summary>
        Private myMaxLength As String = ""
        ''' <summary>最小値</summary>
        Private myMin As String = ""
        ''' <summary>最大値</summary>
        Private myMax As String = ""
        ''' <summary>列挙型</summary>
        Private myEnumValue As System.Collections.ArrayList = New System.Collections.ArrayList
        ''' <summary>フォーマットチェック</summary>
        Private myFormatCheckPattern As String = ""
        ''' <summary>正規表現パターン</summary>
        Private myFormatPattern As ArrayList = New ArrayList
        ''' <summary>スキーマ定義情報ノード要素情報</summary>
        Private myElement As CElement = New CElement()
#End Region

#Region "Property"
        ''' <summary>TypeName</summary>
        Public Property TypeName() As String
            Set(ByVal Value As String)
                myTypeName = Value
            End Set
            Get
                Return myTypeName
            End Get
        End Property
        ''' <summary>項目チェック</summary>
        Public Property ItemCheck() As Boolean
            Set(ByVal Value As Boolean)
                ' ItemCheck starts as True and only SetItems turns it off.
                myItemCheck = Value
            End Set
            Get
                Return myItemCheck
            End Get
        End Property
        ''' <summary>必須</summary>
        Public Property Necessary() As Boolean
            Set(ByVal Value As Boolean)
                ' Necessary starts as False until SetElement derives it from minOccurs or SetItems
                ' sets it.
                myNecessary = Value
            End Set
            Get
                Return myNecessary
            End Get
        End Property
        ''' <summary>文字列長(最小文字数)</summary>
        Public Property MinLength() As String
            Set(ByVal Value As String)
                ' Length and value limits are kept as the text that was read, with no numeric
                ' parsing. The empty string is the unset value, and neither SetElement nor
                ' SetItems ever writes an empty string here.
                myMinLength = Value
            End Set
            Get
                Return myMinLength
            End Get
        End Property
        ''' <summary>文字列長(最大文字数)</summary>
        Public Property MaxLength() As String
            Set(ByVal Value As String)
                myMaxLength = Value
            End Set
            Get
                Return myMaxLength
            End Get
        End Property
        ''' <summary>最小値</summary>
        Public Property Min() As String
            Set(ByVal Value As String)
                myMin = Value
            End Set
            Get
                Return myMin
            End Get
        End Property
        ''' <summary>最大値</summary>
        Public Property Max() As String
            Set(ByVal Value As String)
                myMax = Value
            End Set
            Get
                Return myMax
            End Get
        End Property
        ''' <summary>列挙型</summary>
        Public Property EnumValue() As System.Collections.ArrayList
            Set(ByVal Value As System.Collections.ArrayList)
                ' The setter stores the list reference itself. SetElement later appends to
                ' whichever list is held, so a list passed in here, or shared through Copy, is
                ' changed by those calls.
                myEnumValue = Value
            End Set
            Get
                Return myEnumValue
            End Get
        End Property
        ''' <summary>フォーマットチェック</summary>
        Public Property FormatCheckPattern() As String
            Set(ByVal Value As String)
                myFormatCheckPattern = Value
            End Set
            Get
                Return myFormatCheckPattern
            End Get
        End Property
        ''' <summary>正規表現パターン</summary>
        Public Property FormatPattern() As ArrayList
            Set(ByVal Value As ArrayList)
                ' As with EnumValue, the list object is stored as given, and SetElement appends
                ' patterns to it.
                myFormatPattern = Value
            End Set
            Get
                Return myFormatPattern
            End Get
        End Property
        ''' <summary>スキーマ定義情報ノード要素情報</summary>
        Public Property Element() As CElement
            Set(ByVal Value As CElement)
                ' Element can end up as Nothing through SetElement, and Equals never compares it.
                myElement = Value
            End Set
            Get
                Return myElement
            End Get
        End Property
#End Region

#Region "Method"
        ''' <summary>
        ''' クラスコピー
        ''' </summary>
        ''' <returns>クラスコピー</returns>
        Public Function Copy() As CDefineItem
            ' Builds a new item by assigning each property. Strings and booleans carry over as
            ' values, but EnumValue, FormatPattern and Element are the same object instances, so
            ' adding to a list on the copy also changes the original.
            Dim objInfo As New CDefineItem
            objInfo.TypeName = Me.TypeName
            objInfo.ItemCheck = Me.ItemCheck
            objInfo.Necessary = Me.Necessary
            objInfo.MinLength = Me.MinLength
            objInfo.MaxLength = Me.MaxLength
            objInfo.Min = Me.Min
            objInfo.Max = Me.Max
            objInfo.EnumValue = Me.EnumValue
            objInfo.FormatCheckPattern = Me.FormatCheckPattern
            objInfo.FormatPattern = Me.FormatPattern
            objInfo.Element = Me.Element

            Return objInfo
        End Function

        ''' <summary>
        ''' クラス比較
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns>比較結果</returns>
        Public Function Equals(ByVal objInfo As CDefineItem) As Boolean
            ' Compares member by member and returns at the first difference. String.Equals is
            ' ordinal, so "10" and "010" differ. The argument must not be Nothing.
            If TypeName.Equals(objInfo.TypeName) = False Then Return False
            If ItemCheck.Equals(objInfo.ItemCheck) = False Then Return False
            If Necessary.Equals(objInfo.Necessary) = False Then Return False
            If MinLength.Equals(objInfo.MinLength) = False Then Return False
            If MaxLength.Equals(objInfo.MaxLength) = False Then Return False
            If Min.Equals(objInfo.Min) = False Then Return False
            If Max.Equals(objInfo.Max) = False Then Return False
            ' ArrayList does not override Equals, so this tests reference identity. An item and
            ' its Copy match because they share the list, while two items holding equal values in
            ' separate lists do not.
            If EnumValue.Equals(objInfo.EnumValue) = False Then Return False
            If FormatCheckPattern.Equals(objInfo.FormatCheckPattern) = False Then Return False
            ' The pattern list is compared by reference in the same way.
            If FormatPattern.Equals(objInfo.FormatPattern) = False Then Return False

            Return True
        End Function

        ''' <summary>
        ''' 要素情報設定
        ''' </summary>
        ''' <param name="objElement">要素情報</param>
        Public Overloads Sub SetElement(ByVal objElement As CElement)
            ' Element is stored before the Nothing check, so passing Nothing clears Element and
            ' leaves every other rule unchanged.
            Me.Element = objElement

            If objElement Is Nothing Then
                Exit Sub
            End If

            ' Only the exact minOccurs text "0" makes the item optional. Any other text, including
            ' no value at all, makes it required.
            If objElement.SchemaElement.MinOccursString = "0" Then
                Me.Necessary = False
            Else
                Me.Necessary = True
            End If

            Dim aryPattern As New System.Collections.ArrayList
            ' SchemaType is set only for an inline type. An element that names its type through
            ' the type attribute leaves it Nothing and carries only SchemaTypeName. The implicit
            ' conversion here expects a simple type.
            Dim objSimpleType As System.Xml.Schema.XmlSchemaSimpleType = objElement.SchemaElement.SchemaType
            If objSimpleType Is Nothing Then
                If objElement.SchemaElement.SchemaTypeName IsNot Nothing Then
                    ' For a named type only the local name is kept, so type="xs:string" gives
                    ' "string", and no facets are read in this case.
                    Me.TypeName = objElement.SchemaElement.SchemaTypeName.Name
                End If

            Else
                Dim TypeRestriction As System.Xml.Schema.XmlSchemaSimpleTypeRestriction
                Dim i As Integer
                Dim strFacet As String
                Dim blnOwnMinLength As Boolean = False
                Dim blnOwnMaxLength As Boolean = False

                If objSimpleType.Content IsNot Nothing Then
                    TypeRestriction = objSimpleType.Content
                    ' getTypeName follows nested inline base types down to the innermost
                    ' restriction and returns the name in its base attribute.
                    Me.TypeName = Me.getTypeName(TypeRestriction)

                    Dim ObjContentCollection As System.Xml.Schema.XmlSchemaObjectCollection
                    If TypeRestriction IsNot Nothing Then
                        ObjContentCollection = TypeRestriction.Facets
                        If ObjContentCollection IsNot Nothing Then
                            ' Facets are told apart by their runtime class name. Kinds not listed
                            ' below, such as minExclusive, maxExclusive, length, totalDigits or
                            ' whiteSpace, are ignored. A facet with an empty value is skipped, and
                            ' a later facet of the same kind overwrites an earlier one.
                            For i = 0 To ObjContentCollection.Count - 1
                                strFacet = ObjContentCollection(i).GetType.Name
                                Select Case strFacet
                                    Case "XmlSchemaMinInclusiveFacet"
                                        Dim dataMinInclusive As System.Xml.Schema.XmlSchemaMinInclusiveFacet = _
                                        ObjContentCollection(i)
                                        If dataMinInclusive.Value <> "" Then
                                            Me.Min = dataMinInclusive.Value
                                        End If
                                    Case "XmlSchemaMaxInclusiveFacet"
                                        Dim dataMaxInclusive As System.Xml.Schema.XmlSchemaMaxInclusiveFacet = _
                                        ObjContentCollection(i)
                                        If dataMaxInclusive.Value <> "" Then
                                            Me.Max = dataMaxInclusive.Value
                                        End If
                                    Case "XmlSchemaMinLengthFacet"
                                        Dim dataMinLength As System.Xml.Schema.XmlSchemaMinLengthFacet =
                                        ObjContentCollection(i)
                                        If dataMinLength.Value <> "" Then
                                            Me.MinLength = dataMinLength.Value
                                            ' Marks the minimum length as the element's own, so
                                            ' the base-type pass below will not replace it.
                                            blnOwnMinLength = True
                                        End If
                                    Case "XmlSchemaMaxLengthFacet"
                                        Dim dataMaxLength As System.Xml.Schema.XmlSchemaMaxLengthFacet =
                                        ObjContentCollection(i)
                                        If dataMaxLength.Value <> "" Then
                                            Me.MaxLength = dataMaxLength.Value
                                            blnOwnMaxLength = True
                                        End If
                                    Case "XmlSchemaEnumerationFacet"
                                        Dim dataEnum As System.Xml.Schema.XmlSchemaEnumerationFacet = _
                                        ObjContentCollection(i)
                                        If dataEnum.Value <> "" Then
                                            ' Enumerations and patterns are appended to the lists
                                            ' already held, not to fresh ones. Facets A and B give
                                            ' EnumValue [A, B], and a second SetElement call on
                                            ' the same item would give [A, B, A, B].
                                            Me.EnumValue.Add(dataEnum.Value)
                                        End If
                                    Case "XmlSchemaPatternFacet"
                                        Dim dataPattern As System.Xml.Schema.XmlSchemaPatternFacet = _
                                        ObjContentCollection(i)
                                        If dataPattern.Value <> "" Then
                                            Me.FormatPattern.Add(dataPattern.Value)
                                        End If
                                End Select
                            Next
                        End If
                    End If

                    ' The inline base type's facets are read after the element's own. A base
                    ' minLength or maxLength is taken only when the element sets none itself, and base
                    ' patterns follow the element's patterns in the list. Only one base level is
                    ' read, and its enumerations and value limits are not taken.
                    If TypeRestriction.BaseType IsNot Nothing Then
                        Dim objBaseSimpleType As System.Xml.Schema.XmlSchemaSimpleType = TypeRestriction.BaseType
                        If objBaseSimpleType IsNot Nothing Then
                            Dim ObjCloseType As System.Xml.Schema.XmlSchemaSimpleTypeRestriction = _
                            objBaseSimpleType.Content
                            If ObjCloseType IsNot Nothing Then
                                Dim objCollection As System.Xml.Schema.XmlSchemaObjectCollection = _
                                ObjCloseType.Facets
                                For i = 0 To objCollection.Count - 1
                                    strFacet = objCollection(i).GetType.Name
                                    Select Case strFacet
                                        Case "XmlSchemaMinLengthFacet"
                                            Dim dataMinLength As System.Xml.Schema.XmlSchemaMinLengthFacet =
                                            objCollection(i)
                                            If dataMinLength.Value <> "" AndAlso Not blnOwnMinLength Then
                                                Me.MinLength = dataMinLength.Value
                                            End If
                                        Case "XmlSchemaMaxLengthFacet"
                                            Dim dataMaxLength As System.Xml.Schema.XmlSchemaMaxLengthFacet =
                                            objCollection(i)
                                            If dataMaxLength.Value <> "" AndAlso Not blnOwnMaxLength Then
                                                ' Example: an own maxLength of 10 with a base
                                                ' maxLength of 20 keeps "10". With no own maxLength,
                                                ' the base gives "20".
                                                Me.MaxLength = dataMaxLength.Value
                                            End If
                                        Case "XmlSchemaPatternFacet"
                                            Dim dataPattern As System.Xml.Schema.XmlSchemaPatternFacet = _
                                            objCollection(i)
                                            If dataPattern.Value <> "" Then
                                                Me.FormatPattern.Add(dataPattern.Value)
                                            End If
                                    End Select
                                Next
                            End If
                        End If
                    End If

                End If
            End If
        End Sub

        ''' <summary>
        ''' タイプ名取得(共通定義が存在する場合)
        ''' </summary>
        Private Function getTypeName(ByVal objSchemaSimpleTypeRestriction As System.Xml.Schema.XmlSchemaSimpleTypeRestriction) As String
            ' Recurses while the base is another inline simple type with content. So a restriction
            ' whose inline base restricts base="xs:int" yields "int". When the base is named by
            ' attribute, BaseType is Nothing and BaseTypeName supplies the name.
            If objSchemaSimpleTypeRestriction.BaseType IsNot Nothing _
            AndAlso objSchemaSimpleTypeRestriction.BaseType.Content IsNot Nothing Then
                Return Me.getTypeName(objSchemaSimpleTypeRestriction.BaseType.Content)
            End If
            Return objSchemaSimpleTypeRestriction.BaseTypeName.Name
        End Function

        ''' <summary>
        ''' 項目情報設定
        ''' </summary>
        ''' <param name="aryItems">項目情報</param>
        Public Sub SetItems(ByVal aryItems() As String)
            ' Reads entries 1 to 9 of one item row and overwrites only the rules whose entry is
            ' non-empty. Entry 0 is not read, the array needs at least ten entries, and
            ' aryItems(1) must not be Nothing because Equals is called on it.
            Dim i As Integer

            ' The names bytestring and utf83 always replace the type name, even one taken from the
            ' schema.
            If (aryItems(1).Equals("bytestring")) Then
                Me.TypeName = "bytestring"
            Else
                If (aryItems(1).Equals("utf83")) Then
                    Me.TypeName = "utf83"
                End If
            End If

            ' Any other name in aryItems(1) is used only when no type name is set yet. For
            ' example, a schema type "string" with the entry "int" stays "string".
            If Me.TypeName Is Nothing OrElse Me.TypeName.Length = 0 Then
                If aryItems(1).Equals(String.Empty) = False Then
                    Me.TypeName = aryItems(1)
                End If

            End If

            If aryItems(2) <> "" Then
                ' A "1" turns item checking off. Any other non-empty text, such as "0", turns it
                ' on.
                Me.ItemCheck = Not (aryItems(2) = "1")
            End If
            If aryItems(3) <> "" Then
                ' Only "1" makes the item required. Any other non-empty text makes it optional,
                ' overriding what minOccurs gave.
                Me.Necessary = (aryItems(3) = "1")
            End If
            If aryItems(4) <> "" Then
                Me.MinLength = aryItems(4)
            End If
            If aryItems(5) <> "" Then
                Me.MaxLength = aryItems(5)
            End If
            If aryItems(6) <> "" Then
                Me.Min = aryItems(6)
            End If
            If aryItems(7) <> "" Then
                Me.Max = aryItems(7)
            End If
            If aryItems(8) <> "" Then
                ' A pattern entry replaces the whole list with a new one holding just that
                ' pattern. Schema patterns are dropped, and the list is no longer shared with
                ' earlier copies.
                Me.FormatPattern = New ArrayList
                Me.FormatPattern.Add(aryItems(8))
            End If
            If aryItems(9) <> "" Then
                ' Splits on commas without trimming. "A,B,C" gives three values, "A, B" keeps the
                ' leading space in " B", and "A,,B" keeps an empty middle value. The new list
                ' replaces any schema enumerations.
                Dim aryEnum() As String = aryItems(9).Split(","c)
                Me.EnumValue = New ArrayList
                For i = 0 To aryEnum.GetUpperBound(0)
                    Me.EnumValue.Add(aryEnum(i))
                Next
            End If

        End Sub
#End Region

    End Class
End Namespace
