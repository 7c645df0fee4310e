' Turns a data-annotation ValidationResult into a workflow validation message, keeping step IDs
' apart from ordinary member names.
Imports System.ComponentModel.DataAnnotations

Namespace WorkflowEngine
  Public Class WorkflowValidationMessage
    Inherits ValidationMessage

    Public Property StepIDs As List(Of Guid) = New List(Of Guid)


    Public Sub New()
    End Sub


    ''' <summary>
    ''' Copies the error text, then sorts each member name: one that parses as a Guid goes to
    ''' StepIDs and any other goes to MemberNames, so {"Name", a Step.ID string} fills one entry in
    ''' each list.
    ''' </summary>
    Public Sub New(validationResult As ValidationResult)
      ' A Nothing result throws at once, before any state is set.
      If validationResult Is Nothing Then Throw New ArgumentNullException("validationResult")
      Message = validationResult.ErrorMessage
      If validationResult.MemberNames IsNot Nothing Then
        For Each name As String In validationResult.MemberNames
          Dim stepId As Guid
          If Guid.TryParse(name, stepId) Then
            StepIDs.Add(stepId)
          Else
            MemberNames.Add(name)
          End If
        Next
      End If
    End Sub
  End Class
End Namespace
