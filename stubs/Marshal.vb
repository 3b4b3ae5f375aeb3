' Stand-in for COM's Marshal.ReleaseComObject (System.Runtime.InteropServices): there is no COM
' here, and the real one refuses any object that is not a COM object. Nothing holds a COM
' reference count, so releasing leaves none.
Namespace Global.System.Runtime.InteropServices

    Public NotInheritable Class Marshal
        Public Shared Function ReleaseComObject(o As Object) As Integer
            Return 0
        End Function
    End Class

End Namespace
