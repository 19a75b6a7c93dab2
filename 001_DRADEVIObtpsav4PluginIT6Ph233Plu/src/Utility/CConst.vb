Namespace Utility
    ''' <summary>
    ''' File export/import constants (as plugin 004's Utility.CConst). Keep MFP_FILE_EXT in step with
    ''' the *.bin pattern in MFP_FILE_FILTER.
    ''' </summary>
    Public Class CConst

        ''' <summary>
        ''' Import/Export時のファイル拡張子
        ''' </summary>
        Public Shared MFP_FILE_EXT As String = "bin"

        ''' <summary>
        ''' Import/Export時のファイルフィルタ
        ''' </summary>
        Public Shared MFP_FILE_FILTER As String = "MFP Backup File (*.bin)|*.bin"
    End Class

End Namespace
