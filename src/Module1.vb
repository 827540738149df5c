''' <summary>
''' Holds two program-wide Boolean flags, both False until code sets them.
''' </summary>
Module Module1
    Public DemoMode As Boolean
    Public Cont As Boolean
End Module
