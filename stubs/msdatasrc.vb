' Stand-in for the msdatasrc interop assembly, which no registry serves: only the type that
' AxfpSpread.DataSource names. A real data source reaches the control only on Windows.
Namespace msdatasrc
    Public Interface DataSource
    End Interface
End Namespace
