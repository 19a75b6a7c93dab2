' Holds the name of one program page together with an index item, and provides Copy and Equals
' over those two members. Copy hands both items to a new object by assignment, without calling any
' Copy on them. Equals returns True only when both items report equality through their own Equals.
Namespace Define.Objects.Address
    ''' <summary>
    ''' プログラムページのページ名称を管理するクラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CProgramPageName

        ''' <summary>プログラムキーインデックス</summary>
        ''' <remarks></remarks>
        Private myIndex As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>プログラムページ名称</summary>
        ''' <remarks></remarks>
        Private myName As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

#Region " プロパティ定義 "

        ''' <summary>
        ''' プログラムキーインデックス
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Index() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myIndex
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myIndex = value
            End Set
        End Property

        ''' <summary>
        ''' プログラムページ名称
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Name() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myName
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                ' Any value, including Nothing, is stored. Equals calls Name.Equals without a
                ' check, so Nothing here makes Equals throw.
                Me.myName = value
            End Set
        End Property

#End Region

#Region " メソッド定義 "

        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <value></value>
        ''' <returns>自身のコピー</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CProgramPageName
            ' The new object's fresh items are replaced by the two assignments below.
            Dim objProgramPageName As New CProgramPageName
            objProgramPageName.Index = Me.Index
            objProgramPageName.Name = Me.Name
            Return objProgramPageName
        End Function

        ''' <summary>
        ''' 内容比較
        ''' </summary>
        ''' <value></value>
        ''' <returns>内容が等しいならTrue,異なるならFalse</returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CProgramPageName) As Boolean

            ' objInfo must not be Nothing. Index is checked first, so two pages with different
            ' indexes return False without Name being compared.
            If Me.Index.Equals(objInfo.Index) = False Then
                Return False
            End If
            If Me.Name.Equals(objInfo.Name) = False Then
                Return False
            End If

            Return True
        End Function

#End Region

    End Class
End Namespace
