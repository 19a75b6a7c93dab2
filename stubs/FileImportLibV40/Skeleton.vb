' Stand-in for the maker's file import library DRADEVIO.bt.psa.v3.Library.FileImportLibV40.
Namespace DRADEVIO.bt.psa.v3.Library.FileImportLibV40
    Public Class CFileImportController
    End Class
End Namespace
Namespace DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Data
    Public Class CRequest
    End Class
    Public Class CResult
    End Class
End Namespace
Namespace DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Data.Info.Parameter
    Public Class CDeviceData
    End Class
End Namespace
