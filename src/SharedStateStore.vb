' Holds two untyped, module-level values readable and writable program-wide; both start as
' Nothing.
Imports Microsoft.Win32
Imports System.Management
Module SharedStateStore
    Public CachedValue As Object
    Public SharedHandle As Object
End Module
