' Holds shared string constants: marks that flag default, alternate, required or unset values,
' separators for display text, data, fields, times and ranges, and two user-reference licence
' labels.
Namespace GUI.Common
Public Class CConst
    ' Update 20140813 Change to Add start
    Public Const DEFAULT_MARK As String = "*"
    Public Const ALTERNATE_MARK As String = "**"
    ' Update 20140813 Change to Add end
    Public Const NO_SETTING_MARK As String = "-"
    Public Const DISP_EQUAL As String = "="
    Public Const DISP_SEPARATER As String = ", "
    Public Const DATA_SEPARATER As String = ","
    Public Const FIELD_SEPARATER As String = ":"
    Public Const TIME_SEPARATER As String = ":"
    Public Const AREA_SEPARATER As String = " - "
    Public Const NECESSARY_MARK As String = "*"


    ' Update 20130909 START
    Public Const USEREFERLICENCE_LEVEL As String = "Level"
    Public Const USEREFERLICENCE_GROUP As String = "Group"
    ' Update 20130909 END
End Class
End Namespace
