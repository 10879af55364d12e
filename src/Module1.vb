''' <summary>
''' Holds one module-level value, typed Object, that any code in the project can read or change.
''' </summary>
Module Module1
    Public url As Object
End Module
