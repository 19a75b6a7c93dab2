Namespace GUI.MdiChild.AdminSetting.UserControl
    ''' <summary>
    ''' Item numbers of the columns of the admin list controls that name their columns by item
    ''' (CListColumn's item number, read back when a row's text is built): number, then the fax ID
    ''' name and its line, in the order the columns are made.
    ''' </summary>
    Public NotInheritable Class Enumerations
        Public Enum CommonItemNo
            Number = 0
            AdminFaxIdName = 1
            AdminFaxIdLine = 2
        End Enum
    End Class
End Namespace
