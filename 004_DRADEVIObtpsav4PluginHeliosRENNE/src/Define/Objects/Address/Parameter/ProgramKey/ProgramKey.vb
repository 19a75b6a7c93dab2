' Holds the per-ProgramKey parameter groups of an address entry. Each group is a small class whose
' fields are CDefineItem values or other groups, exposed through plain get/set properties. Every
' field starts with a fresh instance from its initializer, so a new object never holds Nothing
' until a setter stores it. Copy builds a new instance and fills it through the setters, calling
' Copy on any nested group and assigning CDefineItem members directly. Equals walks the fields in
' declaration order and stops at the first mismatch; CEncipherPdfSetting, CFaxCommonMode and
' CFaxConfiguration chain into the Equals of the groups they hold.
Namespace Define.Objects.Address.Parameter.ProgramKey
''' -----------------------------------------------------
''' <summary>
''' 宛先 - アドレス項目 - ProgramKey - x,y座標位置
''' </summary>
''' <remarks>ProgramKeyごとの座標位置のパラメータ</remarks>
''' -----------------------------------------------------
Public Class CDimension2
    ''' <summary>X座標</summary>
    Private myX As Defines.Parameter.CDefineItem = New Defines.Parameter.CDefineItem
    ''' <summary>Y座標</summary>
    Private myY As Defines.Parameter.CDefineItem = New Defines.Parameter.CDefineItem
#Region "プロパティ"
    ''' <summary>
    ''' X座標を設定、参照します。
    ''' </summary>
    ''' <value>CDefineItem</value>
    ''' <returns>CDefineItem</returns>
    Public Property X() As Defines.Parameter.CDefineItem
        Get
            ' Returns whatever the field holds. Before any set, that is the instance made by the
            ' field initializer, so a freshly constructed CDimension2 can be read without a null
            ' check.
            Return Me.myX
        End Get
        Set(ByVal value As Defines.Parameter.CDefineItem)
            ' The value is stored without validation. If Nothing is stored, the later X.Equals
            ' call in Equals invokes a member on Nothing and throws.
            Me.myX = value
        End Set
    End Property
    ''' <summary>
    ''' Y座標を設定、参照します。
    ''' </summary>
    ''' <value>CDefineItem</value>
    ''' <returns>CDefineItem</returns>
    Public Property Y() As Defines.Parameter.CDefineItem
        Get
            ' Same pattern as X: the initializer-created item is returned until a setter replaces
            ' it.
            Return Me.myY
        End Get
        Set(ByVal value As Defines.Parameter.CDefineItem)
            ' Stored as given. Copy and Equals both read this field back through the property, so
            ' whatever is set here is what they see.
            Me.myY = value
        End Set
    End Property
#End Region
#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
    End Sub
#End Region
    ''' <summary>
    ''' コピーします。
    ''' </summary>
    ''' <returns> CDimension2</returns>
    ''' <remarks>
    ''' newでインスタンス化をした後にコピーを行ないます。
    ''' </remarks>
    Public Function Copy() As CDimension2
        ' The clone starts with its own initializer-created items, and the two assignments below
        ' then replace them.
        Dim cloneObj As CDimension2 = New CDimension2

        ' The items are passed straight through the setters; no Copy is called on them. This
        ' differs from the nested groups in CEncipherPdfSetting and CFaxConfiguration, which are
        ' copied with their own Copy.
        cloneObj.X = Me.X
        cloneObj.Y = Me.Y

        ' Both fields have been set by this point, so the clone never keeps the default items
        ' built by its constructor.
        Return cloneObj
    End Function
    ''' <summary>
    ''' インスタンスの値と比較し結果を返します。
    ''' </summary>
    ''' <param name="objInfo">比較元</param>
    ''' <returns>
    ''' True:比較成功
    ''' False:比較失敗
    ''' </returns>
    ''' <remarks>
    ''' インスタンスを選択して使用します。
    ''' </remarks>
    Public Overloads Function Equals(ByVal objInfo As CDimension2) As Boolean

        ' Equals is declared Overloads, so it sits beside the inherited Object.Equals(Object)
        ' rather than overriding it. A call made through an Object-typed reference or a
        ' non-generic comparer still reaches the inherited method. Reading objInfo.X needs a
        ' non-Nothing argument; passing Nothing throws NullReferenceException at this line.
        If Not (X.Equals(objInfo.X)) Then
            Return False
        End If

        ' Reached only when X matched. For example, if X matches and Y differs, this check returns
        ' False after two comparisons.
        If Not (Y.Equals(objInfo.Y)) Then
            Return False
        End If

        ' True means each coordinate's own Equals reported a match; no other state is compared.
        Return True

    End Function
End Class
''' -----------------------------------------------------
''' <summary>
''' 宛先 - アドレス項目 - ProgramKey - 画面表示向き
''' </summary>
''' <remarks>ProgramKeyごとの画面表示向きのパラメータ</remarks>
''' -----------------------------------------------------
Public Class CDirection
    ''' <summary>画面表示向きAutoKey</summary>
    Private myAuto As Defines.Parameter.CDefineItem = New Defines.Parameter.CDefineItem
    ''' <summary>画面表示向きキー</summary>
    Private myDirection As Defines.Parameter.CDefineItem = New Defines.Parameter.CDefineItem
#Region "プロパティ"
    ''' <summary>
    ''' 画面表示向きAutoKeyを設定、取得します。
    ''' </summary>
    ''' <value>CDefineItem</value>
    ''' <returns>CDefineItem</returns>
    Public Property AutoInfo() As Defines.Parameter.CDefineItem
        Get
            ' Returns the auto item held by this instance; before any set it is the default from
            ' the field initializer.
            Return Me.myAuto
        End Get
        Set(ByVal value As Defines.Parameter.CDefineItem)
            ' No check is made, so Nothing can be stored here; Equals would then fail at its first
            ' comparison.
            Me.myAuto = value
        End Set
    End Property
    ''' <summary>
    ''' 画面表示向きキーを設定、取得します。
    ''' </summary>
    ''' <value>CDefineItem</value>
    ''' <returns>CDefineItem</returns>
    Public Property Direction() As Defines.Parameter.CDefineItem
        Get
            ' The direction item is handed out as held, and Equals and Copy read the same field
            ' through this property.
            Return Me.myDirection
        End Get
        Set(ByVal value As Defines.Parameter.CDefineItem)
            ' Stored without validation, like the other setters in this file.
            Me.myDirection = value
        End Set
    End Property
#End Region
#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
    End Sub
#End Region
    ''' <summary>
    ''' コピーします。
    ''' </summary>
    ''' <returns> CDirection</returns>
    ''' <remarks>
    ''' newでインスタンス化をした後にコピーを行ないます。
    ''' </remarks>
    Public Function Copy() As CDirection
        ' The copy begins as a default CDirection, and both of its items are overwritten below.
        Dim cloneObj As CDirection = New CDirection

        ' AutoInfo is assigned directly, without calling a Copy method on the item.
        cloneObj.AutoInfo = Me.AutoInfo
        ' Direction is assigned the same way, so the clone's two members come from this instance's
        ' current values.
        cloneObj.Direction = Me.Direction

        ' The clone is returned after both members are set; the order of the two assignments has
        ' no effect on the result.
        Return cloneObj
    End Function
    ''' <summary>
    ''' インスタンスの値と比較し結果を返します。
    ''' </summary>
    ''' <param name="objInfo">比較元</param>
    ''' <returns>
    ''' True:比較成功
    ''' False:比較失敗
    ''' </returns>
    ''' <remarks>
    ''' インスタンスを選択して使用します。
    ''' </remarks>
    Public Overloads Function Equals(ByVal objInfo As CDirection) As Boolean

        ' AutoInfo is compared first. A mismatch returns False at once, and Direction is never
        ' examined. Passing Nothing as objInfo throws here.
        If Not (AutoInfo.Equals(objInfo.AutoInfo)) Then
            Return False
        End If

        ' Checked only when AutoInfo already matched.
        If Not (Direction.Equals(objInfo.Direction)) Then
            Return False
        End If

        ' Both items matched through their own Equals.
        Return True

    End Function
End Class
''' -----------------------------------------------------
''' <summary>
''' 宛先 - アドレス項目 - ProgramKey - DirectMethod
''' </summary>
''' <remarks>ProgramKeyごとのDirectMethodのパラメータ</remarks>
''' -----------------------------------------------------
Public Class CDirectMethod
    ''' <summary>IPAddress/URI</summary>
    Private myIPAddressURI As Defines.Parameter.CDefineItem = New Defines.Parameter.CDefineItem
    ''' <summary>ポート番号</summary>
    Private myPortNumber As Defines.Parameter.CDefineItem = New Defines.Parameter.CDefineItem
#Region "プロパティ"
    ''' <summary>
    ''' IPAddress/URIを設定、取得します。
    ''' </summary>
    ''' <value>CDefineItem</value>
    ''' <returns>CDefineItem</returns>
    Public Property IPAddressURI() As Defines.Parameter.CDefineItem
        Get
            ' Returns the address/URI item as held. No parsing or formatting happens in this
            ' class; the content lives wholly in the CDefineItem.
            Return Me.myIPAddressURI
        End Get
        Set(ByVal value As Defines.Parameter.CDefineItem)
            ' Stored as given; nothing here checks that the item holds an address or a URI.
            Me.myIPAddressURI = value
        End Set
    End Property
    ''' <summary>
    ''' ポート番号を設定、取得します。
    ''' </summary>
    ''' <value>CDefineItem</value>
    ''' <returns>CDefineItem</returns>
    Public Property PortNumber() As Defines.Parameter.CDefineItem
        Get
            ' Returns the port item unchanged; no range check is made in this class.
            Return Me.myPortNumber
        End Get
        Set(ByVal value As Defines.Parameter.CDefineItem)
            ' Any item, including Nothing, is accepted; Equals relies on a non-Nothing value.
            Me.myPortNumber = value
        End Set
    End Property
#End Region
#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
    End Sub
#End Region
    ''' <summary>
    ''' コピーします。
    ''' </summary>
    ''' <returns>CDirectMethod</returns>
    ''' <remarks>
    ''' newでインスタンス化をした後にコピーを行ないます。
    ''' </remarks>
    Public Function Copy() As CDirectMethod
        ' Fresh instance whose default items are replaced by the next two lines.
        Dim cloneObj As CDirectMethod = New CDirectMethod

        ' Address item assigned directly through the setter, without a Copy call on the item.
        cloneObj.IPAddressURI = Me.IPAddressURI
        ' Port item assigned the same way, so the clone mirrors both members of this instance.
        cloneObj.PortNumber = Me.PortNumber

        ' Returned with both members filled; no nested group exists in this class to copy.
        Return cloneObj
    End Function
    ''' <summary>
    ''' インスタンスの値と比較し結果を返します。
    ''' </summary>
    ''' <param name="objInfo">比較元</param>
    ''' <returns>
    ''' True:比較成功
    ''' False:比較失敗
    ''' </returns>
    ''' <remarks>
    ''' インスタンスを選択して使用します。
    ''' </remarks>
    Public Overloads Function Equals(ByVal objInfo As CDirectMethod) As Boolean

        ' The address is compared before the port. For example, with equal addresses and ports 80
        ' and 8080 in the two items, this check passes and the next one decides.
        If Not (IPAddressURI.Equals(objInfo.IPAddressURI)) Then
            Return False
        End If

        ' Runs only when the address items matched; a port mismatch returns False.
        If Not (PortNumber.Equals(objInfo.PortNumber)) Then
            Return False
        End If

        ' Both the address and the port compared equal.
        Return True

    End Function
End Class
''' -----------------------------------------------------
''' <summary>
''' 宛先 - アドレス項目 - ProgramKey - 配信号数付加
''' </summary>
''' <remarks>ProgramKeyごとの配信号数付加のパラメータ</remarks>
''' -----------------------------------------------------
Public Class CDistributionNumber
    ''' <summary>付加設定</summary>
    Private myEnable As Defines.Parameter.CDefineItem = New Defines.Parameter.CDefineItem
    ''' <summary>FormNumber</summary>
    Private myFormNumber As Defines.Parameter.CDefineItem = New Defines.Parameter.CDefineItem
    ''' <summary>開始番号</summary>
    Private myStartNumber As Defines.Parameter.CDefineItem = New Defines.Parameter.CDefineItem
#Region "プロパティ"
    ''' <summary>
    ''' 付加設定を設定、取得します。
    ''' </summary>
    ''' <value>CDefineItem</value>
    ''' <returns>CDefineItem</returns>
    Public Property Enable() As Defines.Parameter.CDefineItem
        Get
            ' Returns the enable item; this class does not tie its value to the other two members.
            Return Me.myEnable
        End Get
        Set(ByVal value As Defines.Parameter.CDefineItem)
            ' Stored without checks. Nothing here keeps Enable consistent with FormNumber or
            ' StartNumber.
            Me.myEnable = value
        End Set
    End Property
    ''' <summary>
    ''' FormNumberを設定、取得します。
    ''' </summary>
    ''' <value>CDefineItem</value>
    ''' <returns>CDefineItem</returns>
    Public Property FormNumber() As Defines.Parameter.CDefineItem
        Get
            ' Returns the FormNumber item as held.
            Return Me.myFormNumber
        End Get
        Set(ByVal value As Defines.Parameter.CDefineItem)
            ' Replaces the FormNumber item; Copy and Equals pick up the new value.
            Me.myFormNumber = value
        End Set
    End Property
    ''' <summary>
    ''' 開始番号を設定、取得します。
    ''' </summary>
    ''' <value>CDefineItem</value>
    ''' <returns>CDefineItem</returns>
    Public Property StartNumber() As Defines.Parameter.CDefineItem
        Get
            ' Returns the start-number item; no numeric range is enforced here.
            Return Me.myStartNumber
        End Get
        Set(ByVal value As Defines.Parameter.CDefineItem)
            ' Stored as given, including Nothing.
            Me.myStartNumber = value
        End Set
    End Property
#End Region
#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
    End Sub
#End Region
    ''' <summary>
    ''' コピーします。
    ''' </summary>
    ''' <returns>CDistributionNumber</returns>
    ''' <remarks>
    ''' newでインスタンス化をした後にコピーを行ないます。
    ''' </remarks>
    Public Function Copy() As CDistributionNumber
        ' The clone starts with three default items, each of which is replaced below.
        Dim cloneObj As CDistributionNumber = New CDistributionNumber

        ' Each of the three items is assigned directly, in declaration order; no Copy is called on
        ' them.
        cloneObj.Enable = Me.Enable
        cloneObj.FormNumber = Me.FormNumber
        cloneObj.StartNumber = Me.StartNumber

        ' Returned after all three assignments; a member added later must also be added here or
        ' the clone keeps its default item.
        Return cloneObj
    End Function
    ''' <summary>
    ''' インスタンスの値と比較し結果を返します。
    ''' </summary>
    ''' <param name="objInfo">比較元</param>
    ''' <returns>
    ''' True:比較成功
    ''' False:比較失敗
    ''' </returns>
    ''' <remarks>
    ''' インスタンスを選択して使用します。
    ''' </remarks>
    Public Overloads Function Equals(ByVal objInfo As CDistributionNumber) As Boolean

        ' The three items are compared in declaration order and the first mismatch ends the call.
        ' If Enable differs, FormNumber and StartNumber are not read.
        If Not (Enable.Equals(objInfo.Enable)) Then
            Return False
        End If

        ' Reached only after Enable matched.
        If Not (FormNumber.Equals(objInfo.FormNumber)) Then
            Return False
        End If

        ' Last check; reached only when Enable and FormNumber both matched.
        If Not (StartNumber.Equals(objInfo.StartNumber)) Then
            Return False
        End If

        ' All three items matched.
        Return True

    End Function
End Class
''' -----------------------------------------------------
''' <summary>
''' 宛先 - アドレス項目 - ProgramKey - 部数表示
''' </summary>
''' <remarks>ProgramKeyごとの部数表示のパラメータ</remarks>
''' -----------------------------------------------------
Public Class CDistributionNumberInf
    ''' <summary>NumberString</summary>
    Private myNumberString As Defines.Parameter.CDefineItem = New Defines.Parameter.CDefineItem
    ''' <summary>FormNumber</summary>
    Private myFormNumber As Defines.Parameter.CDefineItem = New Defines.Parameter.CDefineItem
    ''' <summary>スタート番号</summary>
    Private myStartNumber As Defines.Parameter.CDefineItem = New Defines.Parameter.CDefineItem
#Region "プロパティ"
    ''' <summary>
    ''' NumberStringを設定、取得します。
    ''' </summary>
    ''' <value>CDefineItem</value>
    ''' <returns>CDefineItem</returns>
    Public Property NumberString() As Defines.Parameter.CDefineItem
        Get
            ' Returns the NumberString item. This class has the same three-member shape as
            ' CDistributionNumber but is a separate type, so neither Equals accepts the other.
            Return Me.myNumberString
        End Get
        Set(ByVal value As Defines.Parameter.CDefineItem)
            ' Stored without validation.
            Me.myNumberString = value
        End Set
    End Property
    ''' <summary>
    ''' FormNumberを設定、取得します。
    ''' </summary>
    ''' <value>CDefineItem</value>
    ''' <returns>CDefineItem</returns>
    Public Property FormNumber() As Defines.Parameter.CDefineItem
        Get
            ' Returns the FormNumber item as held.
            Return Me.myFormNumber
        End Get
        Set(ByVal value As Defines.Parameter.CDefineItem)
            ' Replaces the FormNumber item with no checks.
            Me.myFormNumber = value
        End Set
    End Property
    ''' <summary>
    ''' スタート番号を設定、取得します。
    ''' </summary>
    ''' <value>CDefineItem</value>
    ''' <returns>CDefineItem</returns>
    Public Property StartNumber() As Defines.Parameter.CDefineItem
        Get
            ' Returns the start-number item.
            Return Me.myStartNumber
        End Get
        Set(ByVal value As Defines.Parameter.CDefineItem)
            ' Stored as given; Equals will call Equals on this value.
            Me.myStartNumber = value
        End Set
    End Property
#End Region
#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
    End Sub
#End Region
    ''' <summary>
    ''' コピーします。
    ''' </summary>
    ''' <returns>CDistributionNumberInf</returns>
    ''' <remarks>
    ''' newでインスタンス化をした後にコピーを行ないます。
    ''' </remarks>
    Public Function Copy() As CDistributionNumberInf
        ' Default instance; its three items are overwritten below.
        Dim cloneObj As CDistributionNumberInf = New CDistributionNumberInf

        ' Members are assigned directly in declaration order, with no Copy call on the items.
        cloneObj.NumberString = Me.NumberString
        cloneObj.FormNumber = Me.FormNumber
        cloneObj.StartNumber = Me.StartNumber

        ' The returned clone holds the three values that were current in this instance at the time
        ' of the call.
        Return cloneObj
    End Function
    ''' <summary>
    ''' インスタンスの値と比較し結果を返します。
    ''' </summary>
    ''' <param name="objInfo">比較元</param>
    ''' <returns>
    ''' True:比較成功
    ''' False:比較失敗
    ''' </returns>
    ''' <remarks>
    ''' インスタンスを選択して使用します。
    ''' </remarks>
    Public Overloads Function Equals(ByVal objInfo As CDistributionNumberInf) As Boolean

        ' NumberString is compared first, and a mismatch returns False without reading the other
        ' two items. A Nothing argument throws here.
        If Not (NumberString.Equals(objInfo.NumberString)) Then
            Return False
        End If

        ' Reached only when NumberString matched.
        If Not (FormNumber.Equals(objInfo.FormNumber)) Then
            Return False
        End If

        ' Checked last; reached only after the first two items matched.
        If Not (StartNumber.Equals(objInfo.StartNumber)) Then
            Return False
        End If

        ' Every member's Equals reported a match.
        Return True

    End Function
End Class
''' -----------------------------------------------------
''' <summary>
''' 宛先 - アドレス項目 - ProgramKey - dpi
''' </summary>
''' <remarks>ProgramKeyごとのdpiのパラメータ</remarks>
''' -----------------------------------------------------
Public Class CDpi
    ''' <summary>縦桁</summary>
    Private myX As Defines.Parameter.CDefineItem = New Defines.Parameter.CDefineItem
    ''' <summary>横桁</summary>
    Private myY As Defines.Parameter.CDefineItem = New Defines.Parameter.CDefineItem
#Region "プロパティ"
    ''' <summary>
    ''' 縦桁を設定、取得します。
    ''' </summary>
    ''' <value>CDefineItem</value>
    ''' <returns>CDefineItem</returns>
    Public Property X() As Defines.Parameter.CDefineItem
        Get
            ' Returns the X item; this class keeps no relation between X and Y.
            Return Me.myX
        End Get
        Set(ByVal value As Defines.Parameter.CDefineItem)
            ' Stored without validation.
            Me.myX = value
        End Set
    End Property
    ''' <summary>
    ''' 横桁を設定、取得します。
    ''' </summary>
    ''' <value>CDefineItem</value>
    ''' <returns>CDefineItem</returns>
    Public Property Y() As Defines.Parameter.CDefineItem
        Get
            ' Returns the Y item as held.
            Return Me.myY
        End Get
        Set(ByVal value As Defines.Parameter.CDefineItem)
            ' Replaces the Y item; nothing is recomputed.
            Me.myY = value
        End Set
    End Property
#End Region
#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
    End Sub
#End Region
    ''' <summary>
    ''' コピーします。
    ''' </summary>
    ''' <returns>CDpi</returns>
    ''' <remarks>
    ''' newでインスタンス化をした後にコピーを行ないます。
    ''' </remarks>
    Public Function Copy() As CDpi
        ' New CDpi with default items, replaced by the two assignments below.
        Dim cloneObj As CDpi = New CDpi

        ' X and Y are assigned directly, the same as in CDimension2, which has the same two-item
        ' shape but is a distinct type.
        cloneObj.X = Me.X
        cloneObj.Y = Me.Y

        ' The clone carries the same two values this instance held when Copy was called.
        Return cloneObj
    End Function
    ''' <summary>
    ''' インスタンスの値と比較し結果を返します。
    ''' </summary>
    ''' <param name="objInfo">比較元</param>
    ''' <returns>
    ''' True:比較成功
    ''' False:比較失敗
    ''' </returns>
    ''' <remarks>
    ''' インスタンスを選択して使用します。
    ''' </remarks>
    Public Overloads Function Equals(ByVal objInfo As CDpi) As Boolean

        ' X is compared first and a mismatch ends the call; a Nothing argument throws
        ' NullReferenceException here.
        If Not (X.Equals(objInfo.X)) Then
            Return False
        End If

        ' Reached only when X matched.
        If Not (Y.Equals(objInfo.Y)) Then
            Return False
        End If

        ' Both items matched.
        Return True

    End Function
End Class
''' -----------------------------------------------------
''' <summary>
''' 宛先 - アドレス項目 - ProgramKey - 件名本文
''' </summary>
''' <remarks>ProgramKeyごとの件名本文のパラメータ</remarks>
''' -----------------------------------------------------
Public Class CEmailInfo
    ''' <summary>件名番号</summary>
    Private mySubjectNo As Defines.Parameter.CDefineItem = New Defines.Parameter.CDefineItem
    ''' <summary>本文番号</summary>
    Private myContentsNo As Defines.Parameter.CDefineItem = New Defines.Parameter.CDefineItem
#Region "プロパティ"
    ''' <summary>
    ''' 件名番号を設定、取得します。
    ''' </summary>
    ''' <value>CDefineItem</value>
    ''' <returns>CDefineItem</returns>
    Public Property SubjectNo() As Defines.Parameter.CDefineItem
        Get
            ' Returns the subject item as held.
            Return Me.mySubjectNo
        End Get
        Set(ByVal value As Defines.Parameter.CDefineItem)
            ' Stored without validation; no check ties it to the body item.
            Me.mySubjectNo = value
        End Set
    End Property
    ''' <summary>
    ''' 本文番号を設定、取得します。
    ''' </summary>
    ''' <value>CDefineItem</value>
    ''' <returns>CDefineItem</returns>
    Public Property ContentsNo() As Defines.Parameter.CDefineItem
        Get
            ' Returns the body item as held.
            Return Me.myContentsNo
        End Get
        Set(ByVal value As Defines.Parameter.CDefineItem)
            ' Replaces the body item with no checks.
            Me.myContentsNo = value
        End Set
    End Property
#End Region
#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
    End Sub
#End Region
    ''' <summary>
    ''' コピーします。
    ''' </summary>
    ''' <returns> CEmailInfo </returns>
    ''' <remarks>
    ''' newでインスタンス化をした後にコピーを行ないます。
    ''' </remarks>
    Public Function Copy() As CEmailInfo
        ' The declared type is written with a namespace path relative to the enclosing
        ' Define.Objects namespace. It names the same CEmailInfo class being constructed, so the
        ' variable and the returned value share one type.
        Dim cloneObj As Address.Parameter.ProgramKey.CEmailInfo = New CEmailInfo

        ' Subject assigned directly, without a Copy call on the item.
        cloneObj.SubjectNo = Me.SubjectNo
        ' Body assigned the same way.
        cloneObj.ContentsNo = Me.ContentsNo

        ' Returned with both members taken from this instance.
        Return cloneObj
    End Function
    ''' <summary>
    ''' インスタンスの値と比較し結果を返します。
    ''' </summary>
    ''' <param name="objInfo">比較元</param>
    ''' <returns>
    ''' True:比較成功
    ''' False:比較失敗
    ''' </returns>
    ''' <remarks>
    ''' インスタンスを選択して使用します。
    ''' </remarks>
    Public Overloads Function Equals(ByVal objInfo As CEmailInfo) As Boolean

        ' The subject is compared before the body, and a mismatch returns False at once.
        If Not (SubjectNo.Equals(objInfo.SubjectNo)) Then
            Return False
        End If

        ' Reached only when the subject matched.
        If Not (ContentsNo.Equals(objInfo.ContentsNo)) Then
            Return False
        End If

        ' Both items matched.
        Return True

    End Function
End Class
''' -----------------------------------------------------
''' <summary>
''' 宛先 - アドレス項目 - ProgramKey - E-mailモード
''' </summary>
''' <remarks>ProgramKeyごとのE-mailモードのパラメータ</remarks>
''' -----------------------------------------------------
Public Class CEmailMode
    ''' <summary>Toの情報をコピーかCCにコピーかBCCにコピーか</summary>
    Private myToInfo As Defines.Parameter.CDefineItem = New Defines.Parameter.CDefineItem
#Region "プロパティ"
    ''' <summary>
    ''' Toの情報をコピーかCCにコピーかBCCにコピーかを設定、取得します。
    ''' </summary>
    ''' <value>CDefineItem</value>
    ''' <returns>CDefineItem</returns>
    Public Property ToInfo() As Defines.Parameter.CDefineItem
        Get
            ' Returns the single item of this group. Because it is the only member, Copy and
            ' Equals each handle one field.
            Return Me.myToInfo
        End Get
        Set(ByVal value As Defines.Parameter.CDefineItem)
            ' Stored as given, with nothing checked. Storing Nothing makes Equals throw on its
            ' only comparison.
            Me.myToInfo = value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
    End Sub
    ''' <summary>
    ''' コピーします。
    ''' </summary>
    ''' <returns>CEmailMode </returns>
    ''' <remarks>
    ''' newでインスタンス化をした後にコピーを行ないます。
    ''' </remarks>
    Public Function Copy() As CEmailMode
        ' Default instance; its one item is replaced on the next line.
        Dim cloneObj As CEmailMode = New CEmailMode

        ' The only member, assigned directly without a Copy call.
        cloneObj.ToInfo = Me.ToInfo

        ' Returned holding this instance's ToInfo value.
        Return cloneObj
    End Function
    ''' <summary>
    ''' インスタンスの値と比較し結果を返します。
    ''' </summary>
    ''' <param name="objInfo">比較元</param>
    ''' <returns>
    ''' True:比較成功
    ''' False:比較失敗
    ''' </returns>
    ''' <remarks>
    ''' インスタンスを選択して使用します。
    ''' </remarks>
    Public Overloads Function Equals(ByVal objInfo As CEmailMode) As Boolean

        ' The whole result rests on this single comparison: a mismatch gives False and a match
        ' falls through to True.
        If Not (ToInfo.Equals(objInfo.ToInfo)) Then
            Return False
        End If

        ' ToInfo matched.
        Return True

    End Function
End Class
''' -----------------------------------------------------
''' <summary>
''' 宛先 - アドレス項目 - ProgramKey - 暗号化PDF設定
''' </summary>
''' <remarks>ProgramKeyごとの暗号化PDF設定のパラメータ</remarks>
''' -----------------------------------------------------
Public Class CEncipherPdfSetting
    ''' <summary>暗号化レベル</summary>
    Private myEncipherLevel As Defines.Parameter.CDefineItem = New Defines.Parameter.CDefineItem
    ''' <summary>パスワード</summary>
    Private myOpenPassword As Defines.Parameter.CDefineItem = New Defines.Parameter.CDefineItem
    ''' <summary>パスワード設定</summary>
    Private myAuthorizeSetting As CAuthorizeSetting = New CAuthorizeSetting
#Region "プロパティ"
    ''' <summary>
    ''' 暗号化レベルを設定、取得します。
    ''' </summary>
    ''' <value>CDefineItem</value>
    ''' <returns>CDefineItem</returns>
    Public Property EncipherLevel() As Defines.Parameter.CDefineItem
        Get
            ' Returns the encryption-level item as held.
            Return Me.myEncipherLevel
        End Get
        Set(ByVal value As Defines.Parameter.CDefineItem)
            ' Stored without validation; no check links the level to the password or to
            ' AuthorizeSetting.
            Me.myEncipherLevel = value
        End Set
    End Property
    ''' <summary>
    ''' パスワードを設定、取得します。
    ''' </summary>
    ''' <value>CDefineItem</value>
    ''' <returns>CDefineItem</returns>
    Public Property OpenPassword() As Defines.Parameter.CDefineItem
        Get
            ' Returns the password item as held; this class does no masking or transformation.
            Return Me.myOpenPassword
        End Get
        Set(ByVal value As Defines.Parameter.CDefineItem)
            ' Replaces the password item without checks.
            Me.myOpenPassword = value
        End Set
    End Property
    ''' <summary>
    ''' パスワード設定を設定、取得します。
    ''' </summary>
    ''' <value>CAuthorizeSetting</value>
    ''' <returns>CAuthorizeSetting</returns>
    Public Property AuthorizeSetting() As CAuthorizeSetting
        Get
            ' Returns the nested CAuthorizeSetting group. It is a group object, not a CDefineItem,
            ' so Copy handles it with its own Copy.
            Return Me.myAuthorizeSetting
        End Get
        Set(ByVal value As CAuthorizeSetting)
            ' Replaces the whole nested group. Storing Nothing makes the Copy call inside Copy,
            ' and the last comparison in Equals, fail on a Nothing reference.
            Me.myAuthorizeSetting = value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
    End Sub
    ''' <summary>
    ''' コピーします。
    ''' </summary>
    ''' <returns> CEncipherPdfSetting </returns>
    ''' <remarks>
    ''' newでインスタンス化をした後にコピーを行ないます。
    ''' </remarks>
    Public Function Copy() As CEncipherPdfSetting
        ' The clone starts with its own default items and a default CAuthorizeSetting, and all of
        ' them are replaced below.
        Dim cloneObj As CEncipherPdfSetting = New CEncipherPdfSetting

        ' The encryption level and password are assigned directly, like the other CDefineItem
        ' members in this file.
        cloneObj.EncipherLevel = Me.EncipherLevel
        cloneObj.OpenPassword = Me.OpenPassword
        ' The nested group goes through CAuthorizeSetting's own Copy instead of a direct
        ' assignment, so the clone receives whatever that method builds rather than this
        ' instance's group object.
        cloneObj.AuthorizeSetting = Me.AuthorizeSetting.Copy()

        ' Returned with the two items and the copied group in place.
        Return cloneObj
    End Function
    ''' <summary>
    ''' インスタンスの値と比較し結果を返します。
    ''' </summary>
    ''' <param name="objInfo">比較元</param>
    ''' <returns>
    ''' True:比較成功
    ''' False:比較失敗
    ''' </returns>
    ''' <remarks>
    ''' インスタンスを選択して使用します。
    ''' </remarks>
    Public Overloads Function Equals(ByVal objInfo As CEncipherPdfSetting) As Boolean

        ' The comparison order is level, then password, then the nested group. A differing level
        ' returns False before either of the others is read.
        If Not (EncipherLevel.Equals(objInfo.EncipherLevel)) Then
            Return False
        End If

        ' Reached only when the level matched.
        If Not (OpenPassword.Equals(objInfo.OpenPassword)) Then
            Return False
        End If

        ' Delegates to CAuthorizeSetting's Equals and runs only after both items matched.
        If Not (AuthorizeSetting.Equals(objInfo.AuthorizeSetting)) Then
            Return False
        End If

        ' The level, the password and the nested group all matched.
        Return True

    End Function
End Class
''' -----------------------------------------------------
''' <summary>
''' 宛先 - アドレス項目 - ProgramKey - FAX共通設定
''' </summary>
''' <remarks>ProgramKeyごとのFAX共通設定のパラメータ</remarks>
''' -----------------------------------------------------
Public Class CFaxCommonMode
    ''' <summary>FAX機能を使用していいかの設定</summary>
    Private myFaxCapability As Defines.Parameter.CDefineItem = New Defines.Parameter.CDefineItem
    ''' <summary>通信回選</summary>
    Private myCommLine As CCommLine = New CCommLine
    ''' <summary>海外送信モード設定</summary>
    Private myOverseas As Defines.Parameter.CDefineItem = New Defines.Parameter.CDefineItem
    ''' <summary>送信時のECM設定</summary>
    Private myEcm As Defines.Parameter.CDefineItem = New Defines.Parameter.CDefineItem
    ''' <summary>送信時のMaxModem設定</summary>
    Private myV34Modem As Defines.Parameter.CDefineItem = New Defines.Parameter.CDefineItem
    ''' <summary>FAX in/out 行モード設定</summary>
    Private myInOutSide As CInOutSide = New CInOutSide
    ''' <summary>FAX送信の際、原稿を読み込んでいる時に"次の原稿を探してください"状態を表示するかどうか</summary>
    Private myNumberOfOriginal As Defines.Parameter.CDefineItem = New Defines.Parameter.CDefineItem
    ''' <summary>原稿載せかえ待機中画面の表示設定</summary>
    Private myCheck As Defines.Parameter.CDefineItem = New Defines.Parameter.CDefineItem
#Region "プロパティ"
    ''' <summary>
    ''' FAX機能を使用していいかの設定を設定、取得します。
    ''' </summary>
    ''' <value>CDefineItem</value>
    ''' <returns>CDefineItem</returns>
    Public Property FaxCapability() As Defines.Parameter.CDefineItem
        Get
            ' Returns the FAX-capability item as held.
            Return Me.myFaxCapability
        End Get
        Set(ByVal value As Defines.Parameter.CDefineItem)
            ' Stored without validation; no check is made against the other FAX members.
            Me.myFaxCapability = value
        End Set
    End Property
    ''' <summary>
    ''' 通信回選を設定、取得します。
    ''' </summary>
    ''' <value>CCommLine</value>
    ''' <returns>CCommLine</returns>
    Public Property CommLine() As CCommLine
        Get
            ' Returns the nested CCommLine group. Copy and Equals treat it through that type's own
            ' methods.
            Return Me.myCommLine
        End Get
        Set(ByVal value As CCommLine)
            ' Replaces the whole group. Storing Nothing makes Copy fail at its CommLine.Copy call.
            Me.myCommLine = value
        End Set
    End Property
    ''' <summary>
    ''' 海外送信モード設定を設定、取得します。
    ''' </summary>
    ''' <value>CDefineItem</value>
    ''' <returns>CDefineItem</returns>
    Public Property Overseas() As Defines.Parameter.CDefineItem
        Get
            ' Returns the overseas-mode item as held.
            Return Me.myOverseas
        End Get
        Set(ByVal value As Defines.Parameter.CDefineItem)
            ' Stored as given.
            Me.myOverseas = value
        End Set
    End Property
    ''' <summary>
    ''' 送信時のECM設定を設定、取得します。
    ''' </summary>
    ''' <value>CDefineItem</value>
    ''' <returns>CDefineItem</returns>
    Public Property Ecm() As Defines.Parameter.CDefineItem
        Get
            ' Returns the ECM item as held.
            Return Me.myEcm
        End Get
        Set(ByVal value As Defines.Parameter.CDefineItem)
            ' Stored without checks.
            Me.myEcm = value
        End Set
    End Property
    ''' <summary>
    ''' 送信時のMaxModem設定を設定、取得します。
    ''' </summary>
    ''' <value>CDefineItem</value>
    ''' <returns>CDefineItem</returns>
    Public Property V34Modem() As Defines.Parameter.CDefineItem
        Get
            ' Returns the V34Modem item as held.
            Return Me.myV34Modem
        End Get
        Set(ByVal value As Defines.Parameter.CDefineItem)
            ' Stored as given.
            Me.myV34Modem = value
        End Set
    End Property
    ''' <summary>
    ''' FAX in/out 行モードを設定、取得します。
    ''' </summary>
    ''' <value>CInOutSide</value>
    ''' <returns>CInOutSide</returns>
    Public Property InOutSide() As CInOutSide
        Get
            ' Returns the nested CInOutSide group, which Copy duplicates through its own Copy.
            Return Me.myInOutSide
        End Get
        Set(ByVal value As CInOutSide)
            ' Replaces the group without checks; Nothing here breaks Copy and the sixth comparison
            ' in Equals.
            Me.myInOutSide = value
        End Set
    End Property
    ''' <summary>
    ''' FAX送信の際、原稿を読み込んでいる時に"次の原稿を探してください"状態を表示するかどうかを設定、取得します。
    ''' </summary>
    ''' <value>CDefineItem</value>
    ''' <returns>CDefineItem</returns>
    Public Property NumberOfOriginal() As Defines.Parameter.CDefineItem
        Get
            ' Returns the NumberOfOriginal item as held.
            Return Me.myNumberOfOriginal
        End Get
        Set(ByVal value As Defines.Parameter.CDefineItem)
            ' Stored without validation.
            Me.myNumberOfOriginal = value
        End Set
    End Property
    ''' <summary>
    ''' 原稿載せかえ待機中画面の表示設定を設定、取得します。
    ''' </summary>
    ''' <value>CDefineItem</value>
    ''' <returns>CDefineItem</returns>
    Public Property Check() As Defines.Parameter.CDefineItem
        Get
            ' Returns the Check item as held.
            Return Me.myCheck
        End Get
        Set(ByVal value As Defines.Parameter.CDefineItem)
            ' Stored as given.
            Me.myCheck = value
        End Set
    End Property
#End Region
#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
    End Sub
#End Region
    ''' <summary>
    ''' コピーします。
    ''' </summary>
    ''' <returns> CFaxCommonMode </returns>
    ''' <remarks>
    ''' newでインスタンス化をした後にコピーを行ないます。
    ''' </remarks>
    Public Function Copy() As CFaxCommonMode
        ' The clone starts with six default items and two default groups. Every one of the eight
        ' members is overwritten below.
        Dim cloneObj As CFaxCommonMode = New CFaxCommonMode

        ' The six CDefineItem members are assigned directly, while the two groups, CommLine and
        ' InOutSide, are built through their own Copy. That is why those two lines differ from the
        ' rest.
        cloneObj.FaxCapability = Me.FaxCapability
        ' Copy is called here without parentheses, which Visual Basic allows for a call with no
        ' arguments; the result is the CCommLine that method returns.
        cloneObj.CommLine = Me.CommLine.Copy
        cloneObj.Overseas = Me.Overseas
        cloneObj.Ecm = Me.Ecm
        cloneObj.V34Modem = Me.V34Modem
        ' As with CommLine, the group's own Copy supplies the clone's value. A Nothing group
        ' throws at this line.
        cloneObj.InOutSide = Me.InOutSide.Copy
        cloneObj.NumberOfOriginal = Me.NumberOfOriginal
        ' The last of the eight assignments. A member added to the class must also be added here,
        ' or the clone keeps its default.
        cloneObj.Check = Me.Check

        ' Returned with all eight members set from this instance.
        Return cloneObj
    End Function
    ''' <summary>
    ''' インスタンスの値と比較し結果を返します。
    ''' </summary>
    ''' <param name="objInfo">比較元</param>
    ''' <returns>
    ''' True:比較成功
    ''' False:比較失敗
    ''' </returns>
    ''' <remarks>
    ''' インスタンスを選択して使用します。
    ''' </remarks>
    Public Overloads Function Equals(ByVal objInfo As CFaxCommonMode) As Boolean

        ' The eight members are compared in declaration order, and the first mismatch returns
        ' False. For example, if only Check differs, seven comparisons pass before the last one
        ' returns False.
        If Not (FaxCapability.Equals(objInfo.FaxCapability)) Then
            Return False
        End If

        ' Delegates to CCommLine's Equals for the nested group.
        If Not (CommLine.Equals(objInfo.CommLine)) Then
            Return False
        End If

        ' Reached only when FaxCapability and CommLine both matched.
        If Not (Overseas.Equals(objInfo.Overseas)) Then
            Return False
        End If

        ' ECM item comparison; it runs after the first three members matched.
        If Not (Ecm.Equals(objInfo.Ecm)) Then
            Return False
        End If

        ' V34Modem item comparison, the fifth of the eight checks.
        If Not (V34Modem.Equals(objInfo.V34Modem)) Then
            Return False
        End If

        ' Delegates to CInOutSide's Equals for the second nested group.
        If Not (InOutSide.Equals(objInfo.InOutSide)) Then
            Return False
        End If

        ' Seventh check, reached only when all the earlier members matched.
        If Not (NumberOfOriginal.Equals(objInfo.NumberOfOriginal)) Then
            Return False
        End If

        ' Final check; only a mismatch in Check can fail here.
        If Not (Check.Equals(objInfo.Check)) Then
            Return False
        End If

        ' All eight members matched.
        Return True

    End Function
End Class
''' -----------------------------------------------------
''' <summary>
''' 宛先 - アドレス項目 - ProgramKey - Fax設定
''' </summary>
''' <remarks>ProgramKeyごとのFAX設定のパラメータ</remarks>
''' -----------------------------------------------------
Public Class CFaxConfiguration
    ''' <summary>FAX共通設定項目</summary>
    Private myFaxCommonMode As CFaxCommonMode = New CFaxCommonMode
    ''' <summary>ファックス送信モード項目</summary>
    Private myFaxSendMode As CFaxSendMode = New CFaxSendMode
    ''' <summary>Network Fax項目</summary>
    Private myNetworkFaxMode As CNetworkFaxMode = New CNetworkFaxMode()
    ''' <summary>IFAX項目</summary>
    Private myIfaxMode As CIfaxCapability = New CIfaxCapability()
#Region "プロパティ"
    ''' <summary>
    ''' FAX共通設定項目を設定、取得します。
    ''' </summary>
    ''' <value>CFaxCommonMode</value>
    ''' <returns>CFaxCommonMode</returns>
    Public Property FaxCommonMode() As CFaxCommonMode
        Get
            ' Returns the nested CFaxCommonMode group, whose own Copy and Equals this class relies
            ' on.
            Return Me.myFaxCommonMode
        End Get
        Set(ByVal value As CFaxCommonMode)
            ' Replaces the whole group. Storing Nothing breaks both Copy and Equals at their first
            ' step.
            Me.myFaxCommonMode = value
        End Set
    End Property
    ''' <summary>
    ''' ファックス送信モード項目を設定、取得します。
    ''' </summary>
    ''' <value>CFaxSendMode</value>
    ''' <returns>CFaxSendMode</returns>
    Public Property FaxSendMode() As CFaxSendMode
        Get
            ' Returns the CFaxSendMode group as held.
            Return Me.myFaxSendMode
        End Get
        Set(ByVal value As CFaxSendMode)
            ' Stored without checks.
            Me.myFaxSendMode = value
        End Set
    End Property
    ''' <summary>
    ''' Network Fax項目を設定、取得します。
    ''' </summary>
    ''' <value>CNetworkFaxMode</value>
    ''' <returns>CNetworkFaxMode</returns>
    Public Property NetworkFaxMode() As CNetworkFaxMode
        Get
            ' Returns the CNetworkFaxMode group as held.
            Return Me.myNetworkFaxMode
        End Get
        Set(ByVal value As CNetworkFaxMode)
            ' Stored as given.
            Me.myNetworkFaxMode = value
        End Set
    End Property
    ''' <summary>
    ''' IFAX項目を設定、取得します。
    ''' </summary>
    ''' <value>CIfaxCapability</value>
    ''' <returns>CIfaxCapability</returns>
    Public Property IfaxMode() As CIfaxCapability
        Get
            ' Returns the IFAX group, which has type CIfaxCapability even though the property is
            ' named IfaxMode.
            Return Me.myIfaxMode
        End Get
        Set(ByVal value As CIfaxCapability)
            ' Replaces the IFAX group without checks.
            Me.myIfaxMode = value
        End Set
    End Property
#End Region
#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
    End Sub
#End Region
    ''' <summary>
    ''' コピーします。
    ''' </summary>
    ''' <returns>CFaxConfiguration</returns>
    ''' <remarks>
    ''' newでインスタンス化をした後にコピーを行ないます。
    ''' </remarks>
    Public Function Copy() As CFaxConfiguration
        ' This class holds only groups, so each of the four members below is copied through that
        ' group's own Copy rather than assigned directly.
        Dim cloneObj As CFaxConfiguration = New CFaxConfiguration

        ' CFaxCommonMode.Copy in turn copies its CommLine and InOutSide groups, so this one call
        ' covers the whole common-mode group.
        cloneObj.FaxCommonMode = Me.FaxCommonMode.Copy
        cloneObj.FaxSendMode = Me.FaxSendMode.Copy
        cloneObj.NetworkFaxMode = Me.NetworkFaxMode.Copy
        ' The last of the four group copies; a Nothing IFAX group throws here.
        cloneObj.IfaxMode = Me.IfaxMode.Copy

        ' Returned with all four groups taken from their Copy results.
        Return cloneObj
    End Function
    ''' <summary>
    ''' インスタンスの値と比較し結果を返します。
    ''' </summary>
    ''' <param name="objInfo">比較元</param>
    ''' <returns>
    ''' True:比較成功
    ''' False:比較失敗
    ''' </returns>
    ''' <remarks>
    ''' インスタンスを選択して使用します。
    ''' </remarks>
    Public Overloads Function Equals(ByVal objInfo As CFaxConfiguration) As Boolean

        ' Delegates to CFaxCommonMode's Equals, which walks its own eight members. A mismatch
        ' anywhere inside it returns False here, before the other three groups are compared.
        If Not (FaxCommonMode.Equals(objInfo.FaxCommonMode)) Then
            Return False
        End If

        ' Reached only when the common-mode group matched.
        If Not (FaxSendMode.Equals(objInfo.FaxSendMode)) Then
            Return False
        End If

        ' Network FAX group comparison, the third of the four.
        If Not (NetworkFaxMode.Equals(objInfo.NetworkFaxMode)) Then
            Return False
        End If

        ' IFAX group comparison, reached only when the first three groups matched.
        If Not (IfaxMode.Equals(objInfo.IfaxMode)) Then
            Return False
        End If

        ' All four groups reported a match through their own Equals.
        Return True

    End Function
End Class
''' -----------------------------------------------------
''' <summary>
''' 宛先 - アドレス項目 - ProgramKey - FAXのお気に入り設定
''' </summary>
''' <remarks>ProgramKeyごとのFAXのお気に入り設定パラメータ</remarks>
''' -----------------------------------------------------
Public Class CFaxMode
    ''' <summary>電話番号</summary>
    Private myPhoneNumber As Defines.Parameter.CDefineItem = New Defines.Parameter.CDefineItem
#Region "プロパティ"
    ''' <summary>
    ''' 電話番号を設定、取得します。
    ''' </summary>
    ''' <value>CDefineItem</value>
    ''' <returns>CDefineItem</returns>
    Public Property PhoneNumber() As Defines.Parameter.CDefineItem
        Get
            ' Returns the phone-number item as held; no formatting or validation happens in this
            ' class.
            Return Me.myPhoneNumber
        End Get
        Set(ByVal value As Defines.Parameter.CDefineItem)
            ' Stored as given, with nothing checked.
            Me.myPhoneNumber = value
        End Set
    End Property
#End Region
#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
    End Sub
#End Region
    ''' <summary>
    ''' コピーします。
    ''' </summary>
    ''' <returns>CFaxMode</returns>
    ''' <remarks>
    ''' newでインスタンス化をした後にコピーを行ないます。
    ''' </remarks>
    Public Function Copy() As CFaxMode
        ' Default instance; its single item is replaced on the next line.
        Dim cloneObj As CFaxMode = New CFaxMode

        ' The only member, assigned directly without a Copy call.
        cloneObj.PhoneNumber = Me.PhoneNumber

        ' Returned holding this instance's phone-number item.
        Return cloneObj
    End Function
    ''' <summary>
    ''' インスタンスの値と比較し結果を返します。
    ''' </summary>
    ''' <param name="objInfo">比較元</param>
    ''' <returns>
    ''' True:比較成功
    ''' False:比較失敗
    ''' </returns>
    ''' <remarks>
    ''' インスタンスを選択して使用します。
    ''' </remarks>
    Public Overloads Function Equals(ByVal objInfo As CFaxMode) As Boolean

        ' The result depends on this one comparison alone; a Nothing argument throws here.
        If Not (PhoneNumber.Equals(objInfo.PhoneNumber)) Then
            Return False
        End If

        ' The phone-number item matched.
        Return True

    End Function
End Class
''' -----------------------------------------------------
''' <summary>
''' 宛先 - アドレス項目 - ProgramKey - FAX解像度
''' </summary>
''' <remarks>ProgramKeyごとのFAX解像度のパラメータ</remarks>
''' -----------------------------------------------------
<Xml.Serialization.XmlType(TypeName:="FaxResolution")> _
Public Class CFaxResolution
    ''' <summary>解像度</summary>
    Private myType As Defines.Parameter.CDefineItem = New Defines.Parameter.CDefineItem
#Region "プロパティ"
    ''' <summary>
    ''' 解像度を設定、取得します。
    ''' </summary>
    ''' <value>CDefineItem</value>
    ''' <returns>CDefineItem</returns>
    Public Property Type() As Defines.Parameter.CDefineItem
        Get
            ' Returns the resolution item. The XmlType attribute on the class makes XmlSerializer
            ' use the name FaxResolution for this type rather than the class name, while this
            ' property keeps its own name, Type, as its element name.
            Return Me.myType
        End Get
        Set(ByVal value As Defines.Parameter.CDefineItem)
            ' Stored without validation.
            Me.myType = value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
    End Sub
    ''' <summary>
    ''' コピーします。
    ''' </summary>
    ''' <returns> CFaxResolution </returns>
    ''' <remarks>
    ''' newでインスタンス化をした後にコピーを行ないます。
    ''' </remarks>
    Public Function Copy() As CFaxResolution
        ' Default instance; its one item is overwritten on the next line.
        Dim cloneObj As CFaxResolution = New CFaxResolution

        ' Assigned directly, like the other single-item groups in this file.
        cloneObj.Type = Me.Type

        ' Returned holding this instance's resolution item.
        Return cloneObj
    End Function
    ''' <summary>
    ''' インスタンスの値と比較し結果を返します。
    ''' </summary>
    ''' <param name="objInfo">比較元</param>
    ''' <returns>
    ''' True:比較成功
    ''' False:比較失敗
    ''' </returns>
    ''' <remarks>
    ''' インスタンスを選択して使用します。
    ''' </remarks>
    Public Overloads Function Equals(ByVal objInfo As CFaxResolution) As Boolean

        ' The only comparison, so its result decides the call. A Nothing argument throws
        ' NullReferenceException at this line.
        If Not (Type.Equals(objInfo.Type)) Then
            Return False
        End If

        ' The resolution item matched.
        Return True

    End Function
End Class
End Namespace
