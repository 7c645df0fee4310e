Imports System
Imports System.Collections.Generic
Imports System.ComponentModel.DataAnnotations

Namespace Crm

    ''' <summary>
    ''' Represents a Crm activity
    ''' </summary>
    Public Class Activity
        Implements IValidatableObject

        ''' <summary>
        ''' Gets or sets the activity ID
        ''' </summary>
        Public Property ID As Int32

        ''' <summary>
        ''' Gets or sets the activity name
        ''' </summary>
        Public Property Name As String

        ''' <summary>
        ''' Gets or sets the type ID
        ''' </summary>
        Public Property TypeID As Int32

        ''' <summary>
        ''' Gets or sets the name of the account with which the activity is associated
        ''' </summary>
        Public Property AccountName As String

        ''' <summary>
        ''' Gets or sets the ID of the account with which the activity is associated
        ''' </summary>
        Public Property AccountID As Int32

        ''' <summary>
        ''' Gets or sets the contact ID
        ''' </summary>
        Public Property ContactID As Int32

        ''' <summary>
        ''' Gets or sets the contact name
        ''' </summary>
        Public Property ContactFullName As String

        ''' <summary>
        ''' Gets or sets the status ID
        ''' </summary>
        Public Property StatusID As Int32

        ''' <summary>
        ''' Gets or sets the priority ID
        ''' </summary>
        Public Property PriorityID As Int32

        ''' <summary>
        ''' Gets or sets the name of the sales rep assigned to the activity
        ''' </summary>
        Public Property SalesRepFullName As String

        ''' <summary>
        ''' Gets or sets the UID of the sales rep assigned to the activity
        ''' </summary>
        Public Property SalesRepUID As Guid

        ''' <summary>
        ''' Gets the date and time that this Crm activity was created
        ''' </summary>
        Public Property CreatedDate As DateTime

        ''' <summary>
        ''' Gets the full name of the resource that created this Crm activity
        ''' </summary>
        Public Property CreatedFullName As String

        ''' <summary>
        ''' Gets the UID of the resource that created this Crm activity
        ''' </summary>
        Public Property CreatedUID As Guid

        ''' <summary>
        ''' Gets the date and time that this Crm activity was last modified
        ''' </summary>
        Public Property ModifiedDate As DateTime

        ''' <summary>
        ''' Gets or sets the date on which the activity starts
        ''' </summary>
        Public Property StartDate As DateTime

        ''' <summary>
        ''' Gets or sets the date on which the activity ends
        ''' </summary>
        Public Property EndDate As DateTime

        ''' <summary>
        ''' Gets or sets whether this is an all-day activity
        ''' </summary>
        Public Property IsAllDay As [Boolean]

        ''' <summary>
        ''' Gets or sets the activity comments
        ''' </summary>
        Public Property Comments As String = String.Empty

        ''' <summary>
        ''' Custom validation for activity
        ''' </summary>
        ''' <param name="validationContext"></param>
        ''' <returns></returns>
        Public Function Validate(validationContext As ValidationContext) As IEnumerable(Of ValidationResult) Implements IValidatableObject.Validate
            ' Every failed rule adds its own result and checking continues, so a caller sees all
            ' missing fields at once. An empty list means the activity passed.
            Dim results As New List(Of ValidationResult)

            ' An unset Int32 property holds 0, so zero and negative IDs are both reported as
            ' missing. Each member name matches its property so the error binds to that field.
            If TypeID <= 0 Then
                results.Add(
                    New ValidationResult(
                        "The activity type ID is required. Either no value was provided or the value was invalid",
                        New String() {"TypeID"}
                    )
                )
            End If

            If AccountID <= 0 Then
                results.Add(
                    New ValidationResult(
                        "The activity account ID is required. Either no value was provided or the value was invalid",
                        New String() {"AccountID"}
                    )
                )
            End If

            ' Status and priority IDs follow the same rule; whether the ID exists is not checked
            ' here.
            If StatusID <= 0 Then
                results.Add(
                    New ValidationResult(
                        "The activity status ID is required. Either no value was provided or the value was invalid",
                        New String() {"StatusID"}
                    )
                )
            End If

            If PriorityID <= 0 Then
                results.Add(
                    New ValidationResult(
                        "The activity priority ID is required. Either no value was provided or the value was invalid",
                        New String() {"PriorityID"}
                    )
                )
            End If

            ' An unset Guid is Guid.Empty, and that is the only value rejected here; any other UID
            ' passes without a lookup.
            If SalesRepUID.Equals(Guid.Empty) Then
                results.Add(
                    New ValidationResult(
                        "The activity sales rep ID is required. Either no value was provided or the value was invalid",
                        New String() {"SalesRepUID"}
                    )
                )
            End If

            ' An unset DateTime is DateTime.MinValue, so only that exact value counts as missing.
            ' Start and end are checked separately and are not compared with each other.
            If StartDate = DateTime.MinValue Then
                results.Add(
                    New ValidationResult(
                        "The activity start date is required. Either no value was provided or the value was invalid",
                        New String() {"StartDate"}
                    )
                )
            End If

            If EndDate = DateTime.MinValue Then
                results.Add(
                    New ValidationResult(
                        "The activity end date is required. Either no value was provided or the value was invalid",
                        New String() {"EndDate"}
                    )
                )
            End If

            ' Validators treat an empty sequence as a valid object.
            Return results
        End Function
    End Class

End Namespace
