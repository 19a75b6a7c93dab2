Namespace Utility
    ''' <summary>Columns of the mail text list (the ItemNo of each CSubjectContent content column).</summary>
    Public Enum EContentListColumn
        EditFlagIcon = CSubjectContent.SUBITEM_EDIT_MODE
        ContentNo = CSubjectContent.SUBITEM_NUMBER
        Content = CSubjectContent.SUBITEM_NAME
    End Enum
End Namespace
