' Groups two CDefineItem settings, Enable and DivisionSize, under the mail-send parameters. Sub
' New creates both, so every instance starts with non-Nothing values. Copy builds a new instance
' that carries the same two values, and Equals compares them in order. There is no nested settings
' object, so neither method calls another class's Copy, and comparison rests only on
' CDefineItem.Equals.
Option Strict Off
Option Explicit On

Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.MailSend
    Public Class CBinaryDivision

#Region " crase "

        ''' <summary>クラスコンストラクタ BinaryDivision</summary>
        ''' <remarks></remarks>
        Public Sub New()
            ' Both items are created up front because Copy and Equals call members on them without
            ' checking for Nothing.
            myEnable = New CDefineItem
            myDivisionSize = New CDefineItem
        End Sub

#End Region

#Region " private property "

        ''' <summary>個体プロパティ格納変数 BinaryDivision</summary>
        ''' <remarks></remarks>
        Private myEnable As CDefineItem

        ''' <summary>個体プロパティ格納変数 BinaryDivision</summary>
        ''' <remarks></remarks>
        Private myDivisionSize As CDefineItem

#End Region

#Region " public property "

        ''' <summary>個体プロパティ BinaryDivision</summary>
        ''' <value></value>
        ''' <returns>個体プロパティ値</returns>
        ''' <remarks></remarks>
        Public Property Enable() As CDefineItem
            Get
                Return Me.myEnable
            End Get
            Set(ByVal Value As CDefineItem)
                Me.myEnable = Value
            End Set
        End Property

        ''' <summary>個体プロパティ BinaryDivision</summary>
        ''' <value></value>
        ''' <returns>個体プロパティ値</returns>
        ''' <remarks></remarks>
        Public Property DivisionSize() As CDefineItem
            Get
                Return Me.myDivisionSize
            End Get
            Set(ByVal Value As CDefineItem)
                Me.myDivisionSize = Value
            End Set
        End Property


#End Region

#Region " function "

        ''' <summary>
        ''' 自己の複製を返す
        ''' </summary>
        ''' <returns>複製されたインスタンス</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CBinaryDivision

            ' The two items created by the constructor are replaced straight away by this
            ' instance's values.
            Dim objInfo As New CBinaryDivision
            With Me
                ' Both values are assigned directly, with no Copy call on CDefineItem.
                objInfo.Enable = Me.Enable
                objInfo.DivisionSize = Me.DivisionSize
            End With
            Return objInfo

        End Function

        ''' <summary>
        ''' インスタンスの内容を元に等価なインスタンスを返す
        ''' </summary>
        ''' <param name="objInfo"></param>
        ''' <returns>等価なインスタンス</returns> 
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CBinaryDivision) As Boolean

            ' Enable is compared first, and a mismatch returns False without looking at
            ' DivisionSize. Passing Nothing for objInfo raises a NullReferenceException here.
            If Not Me.Enable.Equals(objInfo.Enable) Then
                Return False
            End If

            If Not Me.DivisionSize.Equals(objInfo.DivisionSize) Then
                Return False
            End If

            ' Reached only when both items matched.
            Return True

        End Function

#End Region

    End Class
End Namespace
