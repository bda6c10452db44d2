' Stands in for ComSys.LIST_SY_GAKI, the system's list of terms; the files only declare it.
Namespace ComSys
    Public Class LIST_SY_GAKI
    End Class
End Namespace
