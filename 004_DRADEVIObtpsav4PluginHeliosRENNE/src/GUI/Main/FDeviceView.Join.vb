' Subscribes the window's handlers to its form, tree, link, button and menu events in one pass,
' using AddHandler rather than Handles clauses. JoinHandlers has to run once, before the form is
' first shown, or the Load handler will miss the first Load event. Nothing here calls
' RemoveHandler, so a second call would attach every handler again and make each one run twice per
' event.
Namespace GUI.Main

    Partial Public Class FDeviceView

        ''' <summary>
        ''' Joins the window's events to the handlers written for them (the designer declares the
        ''' controls without WithEvents and no handler carries a Handles clause): the form's own
        ''' Load/Activated/Closing/FormClosed, the function tree, the help link, the toolbar
        ''' buttons and every menu command. The HID card menu only opens its H10301/H10302/H10304
        ''' sub-items, which have handlers of their own.
        ''' </summary>
        Private Sub JoinHandlers()
            ' Load is raised when the form is first shown, so this line must run before the form
            ' appears or the load handler never sees that event.
            AddHandler Me.Load, AddressOf FDeviceView_Load
            AddHandler Me.Activated, AddressOf FDeviceView_Activated
            AddHandler Me.Closing, AddressOf FDeviceView_Closing
            ' FormClosed goes to CMdiEditForm_FormClosed, not to a handler with the FDeviceView_
            ' prefix that the other form events use, so renaming either side must keep this line
            ' in step.
            AddHandler Me.FormClosed, AddressOf CMdiEditForm_FormClosed
            ' AfterSelect is raised once the new node is already selected, so its handler reads
            ' the new selection rather than the old one.
            AddHandler treFunc.AfterSelect, AddressOf treFunc_AfterSelect
            AddHandler lnkHelp.LinkClicked, AddressOf lnkHelp_LinkClicked
            ' btnLoad_AcsD_Click and btnWrite_AcsD_Click disable all three buttons before they
            ' start a reload or write, so these Click events cannot start a second run while one
            ' is in progress.
            AddHandler btnLoad_AcsD.Click, AddressOf btnLoad_AcsD_Click
            AddHandler btnWrite_AcsD.Click, AddressOf btnWrite_AcsD_Click
            AddHandler btnCancel_AcsD.Click, AddressOf btnCancel_AcsD_Click
            AddHandler mnuLoadFromDevice.Click, AddressOf mnuLoadFromDevice_Click
            AddHandler mnuWriteToDevice.Click, AddressOf mnuWriteToDevice_Click
            AddHandler mnuFileImportFromFile.Click, AddressOf mnuFileImportFromFile_Click
            AddHandler mnuFileImportFromLDAP.Click, AddressOf mnuFileImportFromLDAP_Click
            AddHandler mnuFileImportFromDevice.Click, AddressOf mnuFileImportFromDevice_Click
            AddHandler mnuFileImportFromOldDeviceFile.Click, AddressOf mnuFileImportFromOldDeviceFile_Click
            AddHandler mnuFileImportFromICCardFile.Click, AddressOf mnuFileImportFromICCardFile_Click
            AddHandler mnuFileImportFromICCardFileSerial.Click, AddressOf mnuFileImportFromICCardFileSerial_Click
            AddHandler mnuFileImportFromH10301File.Click, AddressOf mnuFileImportFromH10301File_Click
            AddHandler mnuFileImportFromH10302File.Click, AddressOf mnuFileImportFromH10302File_Click
            AddHandler mnuFileImportFromH10304File.Click, AddressOf mnuFileImportFromH10304File_Click
            AddHandler mnuFileImportRtua.Click, AddressOf mnuFileImportRtua_Click
            AddHandler mnuFileExportUser.Click, AddressOf mnuFileExportUser_Click
            AddHandler mnuFileExportTrack.Click, AddressOf mnuFileExportTrack_Click
            AddHandler mnuFileExportAddress.Click, AddressOf mnuFileExportAddress_Click
            AddHandler mnuFileExportRtua.Click, AddressOf mnuFileExportRtua_Click
            ' The whole-file import and export commands get handlers of their own, separate from
            ' the per-kind items above.
            AddHandler mnuFileImportFromFileAll.Click, AddressOf mnuFileImportFromFileAll_Click
            AddHandler mnuFileExportAll.Click, AddressOf mnuFileExportAll_Click
            AddHandler mnuAuthRestore.Click, AddressOf mnuAuthRestore_Click
            AddHandler mnuAuthModeChange.Click, AddressOf mnuAuthModeChange_Click
            AddHandler mnuAuthCounterDivisionChange.Click, AddressOf mnuAuthCounterDivisionChange_Click
            AddHandler mnuFileClose.Click, AddressOf mnuFileClose_Click
            AddHandler mnuEditAdd.Click, AddressOf mnuEditAdd_Click
            AddHandler mnuEditModify.Click, AddressOf mnuEditModify_Click
            AddHandler mnuEditRemove.Click, AddressOf mnuEditRemove_Click
            AddHandler mnuEditCopy.Click, AddressOf mnuEditCopy_Click
            AddHandler mnuEditPaste.Click, AddressOf mnuEditPaste_Click
            AddHandler mnuEditSearch.Click, AddressOf mnuEditSearch_Click
            AddHandler mnuEditSetDefault.Click, AddressOf mnuEditSetDefault_Click
            AddHandler mnuListColumnSetting.Click, AddressOf mnuListColumnSetting_Click
            AddHandler mnuAddressSettingClear.Click, AddressOf mnuAddressSettingClear_Click
            AddHandler mnuClearCounterUser.Click, AddressOf mnuClearCounterUser_Click
            AddHandler mnuClearCounterTrack.Click, AddressOf mnuClearCounterTrack_Click
            AddHandler mnuSettingLimitUser.Click, AddressOf mnuSettingLimitUser_Click
            ' Each menu item here is joined to exactly one handler, so any new menu command needs
            ' its own AddHandler line, or clicking it does nothing.
            AddHandler mnuSettingLimitTrack.Click, AddressOf mnuSettingLimitTrack_Click
        End Sub

    End Class

End Namespace
