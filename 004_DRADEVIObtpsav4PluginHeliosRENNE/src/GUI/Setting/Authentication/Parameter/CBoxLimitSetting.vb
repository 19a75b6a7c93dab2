' Counterpart of plugin 001's file of the same name, on V719 data.
Namespace GUI.Setting.Authentication.Parameter

    '箱毎の部数制限クラス
    Public Class CBoxLimitSetting
        '箱毎の部数制限
        Private myBoxLimit As New CLimitBox

        '実行フラグ
        Private myExecuteBoxLimitSetting As Boolean = False

        ''' <summary>
        ''' True only while both the on/off flag and the limit text of the box limit have agreed for
        ''' every item compared so far, as combined in CLimitBox.Equals.
        ''' </summary>
        Public ReadOnly Property Equals() As Boolean
            Get
                Return myBoxLimit.Equals
            End Get
        End Property

        Public Sub New()
        End Sub

        '箱毎の部数制限
        Public Property BoxLimit() As CLimitBox
            Get
                Return myBoxLimit
            End Get
            Set(ByVal Value As CLimitBox)
                myBoxLimit = Value
            End Set
        End Property

        ''' <summary>
        ''' False by default. While it is False, both Move overloads copy nothing, so the caller
        ''' must set it True for the box limit to reach the list items.
        ''' </summary>
        Public Property ExecuteBoxLimitSetting() As Boolean
            Get
                Return myExecuteBoxLimitSetting
            End Get
            Set(ByVal Value As Boolean)
                myExecuteBoxLimitSetting = Value
            End Set
        End Property

        ''' <summary>
        ''' Called once per selected item with the edit object and one list item. The edit Limit is
        ''' passed ByRef and copied back, so a mismatch sets the edit object's limit to "0".
        ''' Example: limits "10" and "20" with the same on/off flag leave the edit limit at "0" and
        ''' Equals False.
        ''' </summary>
        Public Sub Compare( _
            ByRef objEdit As DataObjectV719.Device.UserAuth.Parameter.CTrackSetting, _
            ByVal objList As DataObjectV719.Device.UserAuth.Parameter.CTrackSetting _
        )
            '箱毎の部数制限
            myBoxLimit.Compare( _
                objEdit.BoxNumberLimit.IsLimitOn, _
                objEdit.BoxNumberLimit.Limit, _
                objList.BoxNumberLimit.IsLimitOn, _
                objList.BoxNumberLimit.Limit _
            )
        End Sub

        '箱毎の部数制限の場合
        Public Sub Compare( _
            ByRef objEdit As DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting, _
            ByVal objList As DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting _
        )
            '箱毎の部数制限
            myBoxLimit.Compare( _
               objEdit.BoxNumberLimit.IsLimitOn, _
               objEdit.BoxNumberLimit.Limit, _
               objList.BoxNumberLimit.IsLimitOn, _
               objList.BoxNumberLimit.Limit _
           )
        End Sub

        ''' <summary>
        ''' Writes the edited flag and limit into the list item's BoxNumberLimit through the ByRef
        ''' arguments. This is skipped when CLimitBox's check state is Indeterminate, which Compare
        ''' sets when the on/off flags differed.
        ''' </summary>
        Public Sub Move( _
            ByRef objEdit As DataObjectV719.Device.UserAuth.Parameter.CTrackSetting, _
            ByVal objList As DataObjectV719.Device.UserAuth.Parameter.CTrackSetting _
            )
            If myExecuteBoxLimitSetting Then
                '箱毎の部数制限
                myBoxLimit.Move( _
                    objEdit.BoxNumberLimit.IsLimitOn, _
                    objEdit.BoxNumberLimit.Limit, _
                    objList.BoxNumberLimit.IsLimitOn, _
                    objList.BoxNumberLimit.Limit _
                )
            End If
        End Sub

        '箱毎の部数制限の場合
        Public Sub Move( _
            ByRef objEdit As DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting, _
            ByVal objList As DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting _
        )
            If myExecuteBoxLimitSetting Then
                '箱毎の部数制限
                myBoxLimit.Move( _
                   objEdit.BoxNumberLimit.IsLimitOn, _
                   objEdit.BoxNumberLimit.Limit, _
                    objList.BoxNumberLimit.IsLimitOn, _
                    objList.BoxNumberLimit.Limit _
                )
            End If
        End Sub
    End Class
End Namespace
