' Counterpart of plugin 001's file of the same name, on V719 data.
Namespace GUI.Setting.Authentication.Parameter

    '制限クラス
    Public Class CLimitSetting

        'フィールド情報
        Private myTotalLimit As New CLimitBox
        ''' <summary>
        ''' Like the total limit, the colour and black-and-white limits each keep their own flag
        ''' state and text state, so a mismatch in one never blocks writing another in Move.
        ''' </summary>
        Private myColorLimit As New CLimitBox
        Private myBwLimit As New CLimitBox
        ''' <summary>
        ''' The counter-clear flag is not read from the data objects; Compare and Move take it as
        ''' the separate blnEdit and blnList arguments.
        ''' </summary>
        Private myClearCounterCheck As New CCheckBox

        '実行フラグ
        Private myExecuteLimitSetting As Boolean = False
        ''' <summary>
        ''' Both gates start False, so Move writes nothing until the caller sets them; Compare
        ''' ignores them and merges every item regardless.
        ''' </summary>
        Private myExecuteCounterSetting As Boolean = False

        ''' <summary>
        ''' True only if all three limits and the counter-clear flag matched for every compared
        ''' account.
        ''' </summary>
        Public ReadOnly Property Equals() As Boolean
            Get
                ' A limit counts as unequal if either its flag or its text differed, so total
                ' flags of on and off make this False even when every other item agreed;
                ' CheckState is not consulted here, only the Equals values.
                Return myTotalLimit.Equals And myColorLimit.Equals And myBwLimit.Equals And myClearCounterCheck.Equals
            End Get
        End Property

        ''' <summary>
        ''' The four merge objects come from the field initializers, so each new instance starts
        ''' Unchecked and equal everywhere; no method here resets them, so a new batch needs a new
        ''' instance or replaced boxes.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' The getter hands out the live CLimitBox that Compare and Move update, so state the
        ''' caller sets on it, such as CheckState, is what Move later reads; assigning a new box
        ''' discards the merge gathered so far.
        ''' </summary>
        Public Property TotalLimit() As CLimitBox
            Get
                Return myTotalLimit
            End Get
            Set(ByVal Value As CLimitBox)
                myTotalLimit = Value
            End Set
        End Property

        Public Property ColorLimit() As CLimitBox
            Get
                Return myColorLimit
            End Get
            Set(ByVal Value As CLimitBox)
                myColorLimit = Value
            End Set
        End Property

        Public Property BwLimit() As CLimitBox
            Get
                Return myBwLimit
            End Get
            Set(ByVal Value As CLimitBox)
                myBwLimit = Value
            End Set
        End Property

        Public Property ClearCounterCheck() As CCheckBox
            Get
                Return myClearCounterCheck
            End Get
            Set(ByVal Value As CCheckBox)
                myClearCounterCheck = Value
            End Set
        End Property

        Public Property ExecuteLimitSetting() As Boolean
            Get
                Return myExecuteLimitSetting
            End Get
            Set(ByVal Value As Boolean)
                myExecuteLimitSetting = Value
            End Set
        End Property

        Public Property ExecuteCounterSetting() As Boolean
            Get
                Return myExecuteCounterSetting
            End Get
            Set(ByVal Value As Boolean)
                myExecuteCounterSetting = Value
            End Set
        End Property

        ''' <summary>
        ''' CCheckBox.Compare only reads the two flags, so blnEdit is left unchanged here even
        ''' though it is ByRef.
        ''' </summary>
        Public Sub Compare( _
            ByRef objEdit As DataObjectV719.Device.UserAuth.Parameter.CTrackSetting, _
            ByVal objList As DataObjectV719.Device.UserAuth.Parameter.CTrackSetting, _
            ByRef blnEdit As Boolean, _
            ByVal blnList As Boolean _
            )
            ' These are property arguments passed ByRef, so Visual Basic copies the values back
            ' after the call and a mismatch rewrites objEdit's TotalPrint.Limit to "0"; for
            ' example, edit on with 100 against list on with 200 leaves the edit limit "0" and
            ' TotalLimit.Equals False.
            myTotalLimit.Compare( _
                objEdit.TotalPrint.IsLimitOn, _
                objEdit.TotalPrint.Limit, _
                objList.TotalPrint.IsLimitOn, _
                objList.TotalPrint.Limit)
            ' Colour and black-and-white merge the same way and independently of the total, so
            ' these three calls can run in any order.
            myColorLimit.Compare( _
                objEdit.ColorPrint.IsLimitOn, _
                objEdit.ColorPrint.Limit, _
                objList.ColorPrint.IsLimitOn, _
                objList.ColorPrint.Limit)
            myBwLimit.Compare( _
                objEdit.BwPrint.IsLimitOn, _
                objEdit.BwPrint.Limit, _
                objList.BwPrint.IsLimitOn, _
                objList.BwPrint.Limit)
            ' Runs once per compared account; after the first differing flag the counter-clear
            ' state stays Indeterminate for the rest of the batch.
            myClearCounterCheck.Compare( _
                blnEdit, _
                blnList)
        End Sub

        ''' <summary>
        ''' Same rules as the CTrackSetting overload. Here blnEdit is ByVal, which makes no
        ''' difference because the flags are only read.
        ''' </summary>
        Public Sub Compare( _
            ByRef objEdit As DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting, _
            ByVal objList As DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting, _
            ByVal blnEdit As Boolean, _
            ByVal blnList As Boolean _
            )
            ' Same three merges and the same copy-back of "0" into objEdit's limits as in the
            ' CTrackSetting overload.
            myTotalLimit.Compare( _
                objEdit.TotalPrint.IsLimitOn, _
                objEdit.TotalPrint.Limit, _
                objList.TotalPrint.IsLimitOn, _
                objList.TotalPrint.Limit)
            myColorLimit.Compare( _
                objEdit.ColorPrint.IsLimitOn, _
                objEdit.ColorPrint.Limit, _
                objList.ColorPrint.IsLimitOn, _
                objList.ColorPrint.Limit)
            myBwLimit.Compare( _
                objEdit.BwPrint.IsLimitOn, _
                objEdit.BwPrint.Limit, _
                objList.BwPrint.IsLimitOn, _
                objList.BwPrint.Limit)
            myClearCounterCheck.Compare( _
                blnEdit, _
                blnList)
        End Sub

        ''' <summary>
        ''' blnList receives blnEdit through ByRef, but only when ExecuteCounterSetting is set and
        ''' the counter-clear state is not Indeterminate.
        ''' </summary>
        Public Sub Move( _
            ByRef objEdit As DataObjectV719.Device.UserAuth.Parameter.CTrackSetting, _
            ByVal objList As DataObjectV719.Device.UserAuth.Parameter.CTrackSetting, _
            ByRef blnEdit As Boolean, _
            ByRef blnList As Boolean _
            )
            ' Each limit is skipped on its own when its state is Indeterminate, so mixed values
            ' survive while the others are written.
            If myExecuteLimitSetting Then
                ' The written flag and text reach objList.TotalPrint through Visual Basic's
                ' copy-back of ByRef property arguments, not through the objList parameter itself,
                ' which is ByVal.
                myTotalLimit.Move( _
                    objEdit.TotalPrint.IsLimitOn, _
                    objEdit.TotalPrint.Limit, _
                    objList.TotalPrint.IsLimitOn, _
                    objList.TotalPrint.Limit)
                myColorLimit.Move( _
                    objEdit.ColorPrint.IsLimitOn, _
                    objEdit.ColorPrint.Limit, _
                    objList.ColorPrint.IsLimitOn, _
                    objList.ColorPrint.Limit)
                myBwLimit.Move( _
                    objEdit.BwPrint.IsLimitOn, _
                    objEdit.BwPrint.Limit, _
                    objList.BwPrint.IsLimitOn, _
                    objList.BwPrint.Limit)
            End If
            ' Independent of the limit gate: with ExecuteLimitSetting False and this True, only
            ' blnList can change.
            If myExecuteCounterSetting Then
                myClearCounterCheck.Move(blnEdit, blnList)
            End If
        End Sub

        ''' <summary>
        ''' Same gating as the CTrackSetting overload: the limits depend on ExecuteLimitSetting and
        ''' the counter clear on ExecuteCounterSetting.
        ''' </summary>
        Public Sub Move( _
            ByRef objEdit As DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting, _
            ByVal objList As DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting, _
            ByRef blnEdit As Boolean, _
            ByRef blnList As Boolean _
            )
            ' Same order and gating as the CTrackSetting overload; the limit writes again go into
            ' objList's members via ByRef property copy-back.
            If myExecuteLimitSetting Then
                myTotalLimit.Move( _
                    objEdit.TotalPrint.IsLimitOn, _
                    objEdit.TotalPrint.Limit, _
                    objList.TotalPrint.IsLimitOn, _
                    objList.TotalPrint.Limit)
                myColorLimit.Move( _
                    objEdit.ColorPrint.IsLimitOn, _
                    objEdit.ColorPrint.Limit, _
                    objList.ColorPrint.IsLimitOn, _
                    objList.ColorPrint.Limit)
                myBwLimit.Move( _
                    objEdit.BwPrint.IsLimitOn, _
                    objEdit.BwPrint.Limit, _
                    objList.BwPrint.IsLimitOn, _
                    objList.BwPrint.Limit)
            End If
            If myExecuteCounterSetting Then
                myClearCounterCheck.Move(blnEdit, blnList)
            End If
        End Sub
    End Class
End Namespace
