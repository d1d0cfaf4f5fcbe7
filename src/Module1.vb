''' <summary>
''' Holds one shared SoftwareLock instance reachable from anywhere in the program.
''' </summary>
Module Module1
Public SL As New SoftwareLock.SoftwareLock
End Module
