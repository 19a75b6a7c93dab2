' Validates a device's Rawport port settings against a definition object, records each mismatch as
' an error item and returns False if any were recorded. Valids first clears the shared
' Validater.ErrorLists, so each call reports only its own failures. It then checks the list size,
' and only when the size matches does it check each port's fields and print settings element by
' element. chkDefineItem decides each match, and setErrorItem records the failing item code from
' ROW_PORT.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail

Namespace Define.Valid.DeviceInfoDetail
''' <summary>
'''プロトコル(Rawport)チェッククラス
''' </summary>
''' <remarks></remarks>
Public Class RawPort
    Inherits Check.CommonCheck
    ''' <summary>
    ''' 妥当性チェック
    ''' </summary>
    ''' <param name="objCheckObject">チェック対象</param>
    ''' <param name="objDefObject">定義情報</param>
    ''' <returns>True:OK　False:NG</returns>
    ''' <remarks></remarks>
    Public Overloads Shared Function Valids(ByVal objCheckObject As DataObjectV719.Device.AdminSetting.Network.CRawPort, ByVal objDefObject As CRawPort) As Boolean

        'エラーコードリスト初期化
        Validater.ErrorLists.Clear()

        'Rawport
        '事業領域データがNULLの場合
        If objCheckObject.PortSettingList Is Nothing Then
            '定義データArraySize = 0 の場合、デバイスだけがDDSを送信しない
            If chkDefineItem("0", objDefObject.PortInfoList.ArraySize) = False Then
                ' A missing list is treated as a count of "0": if the definition's ArraySize
                ' accepts "0" no error is raised, otherwise the ArraySize item is recorded; either
                ' way no per-port checks run.
                setErrorItem(ROW_PORT.PortInfoList_ArraySize)
            End If
            '理由： DDSを送信しない設定を対応しない
        ElseIf chkDefineItem(CType(objCheckObject.PortSettingList.Count, String), objDefObject.PortInfoList.ArraySize) = False Then
            '定義データArraySize とPortSetting配列数が異なる場合
            setErrorItem(ROW_PORT.PortInfoList_ArraySize)
        Else
            ' Runs only when the count matches ArraySize, so indexing stays inside the list; e.g.
            ' with 3 settings and an ArraySize accepting "3", indexes 0 to 2 are checked, while 2
            ' settings against 3 give just the ArraySize error and no field checks.
            For ArrayCount As Integer = 0 To objCheckObject.PortSettingList.Count - 1
                'Index
                If chkDefineItem(objCheckObject.PortSettingList(ArrayCount).Index, objDefObject.PortInfoList.PortInfo.Index) = False Then
                    ' The failing element's position is stored in the shared Validater just before
                    ' its item is recorded, so the error is tied to that port; a later failure
                    ' overwrites it, e.g. a PortNo failure at index 1 sets ErrorArrayPoint to 1.
                    Validater.ErrorArrayPoint = ArrayCount
                    setErrorItem(ROW_PORT.PortInfoList_PortInfo_Index)
                End If
                'Enable
                If chkDefineItem(objCheckObject.PortSettingList(ArrayCount).Enable, objDefObject.PortInfoList.PortInfo.Enable) = False Then
                    Validater.ErrorArrayPoint = ArrayCount
                    setErrorItem(ROW_PORT.PortInfoList_PortInfo_Enable)
                End If
                'PortNo
                If chkDefineItem(objCheckObject.PortSettingList(ArrayCount).PortNo, objDefObject.PortInfoList.PortInfo.PortNo) = False Then
                    Validater.ErrorArrayPoint = ArrayCount
                    setErrorItem(ROW_PORT.PortInfoList_PortInfo_PortNo)
                End If
                'PrintEnable
                If chkDefineItem(objCheckObject.PortSettingList(ArrayCount).PrintSetting.Enable, objDefObject.PortInfoList.PortInfo.PrintSetting.Enable) = False Then
                    Validater.ErrorArrayPoint = ArrayCount
                    setErrorItem(ROW_PORT.PortInfoList_PortInfo_PrintSetting_Enable)
                End If
                'PrintNumber
                If chkDefineItem(objCheckObject.PortSettingList(ArrayCount).PrintSetting.PrintNumber, objDefObject.PortInfoList.PortInfo.PrintSetting.PrintNumber) = False Then
                    Validater.ErrorArrayPoint = ArrayCount
                    setErrorItem(ROW_PORT.PortInfoList_PortInfo_PrintSetting_PrintNumber)
                End If
                'Duplex
                If chkDefineItem(objCheckObject.PortSettingList(ArrayCount).PrintSetting.Duplex, objDefObject.PortInfoList.PortInfo.PrintSetting.Duplex) = False Then
                    Validater.ErrorArrayPoint = ArrayCount
                    setErrorItem(ROW_PORT.PortInfoList_PortInfo_PrintSetting_Duplex)
                End If
                'Staple
                If chkDefineItem(objCheckObject.PortSettingList(ArrayCount).PrintSetting.Staple, objDefObject.PortInfoList.PortInfo.PrintSetting.Staple) = False Then
                    Validater.ErrorArrayPoint = ArrayCount
                    setErrorItem(ROW_PORT.PortInfoList_PortInfo_PrintSetting_Staple)
                End If
                'Punch
                If chkDefineItem(objCheckObject.PortSettingList(ArrayCount).PrintSetting.Punch, objDefObject.PortInfoList.PortInfo.PrintSetting.Punch) = False Then
                    Validater.ErrorArrayPoint = ArrayCount
                    setErrorItem(ROW_PORT.PortInfoList_PortInfo_PrintSetting_Punch)
                End If
                'Binding
                If chkDefineItem(objCheckObject.PortSettingList(ArrayCount).PrintSetting.Binding, objDefObject.PortInfoList.PortInfo.PrintSetting.Binding) = False Then
                    Validater.ErrorArrayPoint = ArrayCount
                    setErrorItem(ROW_PORT.PortInfoList_PortInfo_PrintSetting_Binding)
                End If
            Next
        End If


        ' Every failed check above adds to ErrorLists, so any single failure, including a size
        ' mismatch alone, makes the whole Rawport setting NG.
        If Validater.ErrorLists.Count > 0 Then
            '１つ以上項目があればNG
            Return False
        End If
        Return True
    End Function

End Class
End Namespace
