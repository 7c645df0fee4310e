' Models one JSON Patch operation: op and path are required, while from and value depend on op.
Imports System.ComponentModel.DataAnnotations
Public Class JsonPatchOperation
    <Required>
    Public Property op As String
    <Required>
    Public Property path As String
    Public Property from As String
    Public Property value As Object
End Class
