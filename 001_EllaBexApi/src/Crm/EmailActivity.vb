Imports System
Imports System.Collections.Generic
Imports System.ComponentModel.DataAnnotations
Imports System.Linq

Namespace Crm

    ''' <summary>
    ''' Represents a CRM email activity
    ''' </summary>
    Public Class EmailActivity
        Implements IValidatableObject

        ''' <summary>
        ''' Gets or sets the email subject
        ''' </summary>
        Public Property Subject As String = String.Empty

        ''' <summary>
        ''' Gets or sets the email body
        ''' </summary>
        Public Property Body As String = String.Empty

        ''' <summary>
        ''' Gets or sets the sales rep email address
        ''' </summary>
        Public Property SalesRepEmailAddress As String

        ''' <summary>
        ''' Gets or sets the list of contact email addresses
        ''' </summary>
        Public Property ContactEmailAddresses As List(Of EmailAddress)

        ''' <summary>
        ''' Gets or sets whether CRM contact records should be created for email addresses that
        ''' do not yet have corresponding contacts.
        ''' </summary>
        Public Property CreateCrmContactsIfNoneExist As Boolean

        ''' <summary>
        ''' Gets or sets a template activity containing properties that will be applied to the
        ''' activity created for this email.
        ''' </summary>
        Public Property TemplateActivity As Activity

        ''' <summary>
        ''' Custom validation
        ''' </summary>
        ''' <param name="validationContext"></param>
        ''' <returns></returns>
        Public Function Validate(validationContext As ValidationContext) As IEnumerable(Of ValidationResult) Implements IValidatableObject.Validate
            Dim results As New List(Of ValidationResult)

            ' OrElse stops on a null or blank value before Trim is called. Otherwise trailing
            ' commas and then trailing semicolons are stripped, so a value such as ";;" or ","
            ' counts as missing.
            If String.IsNullOrWhiteSpace(SalesRepEmailAddress) OrElse
                String.IsNullOrWhiteSpace(SalesRepEmailAddress.Trim().TrimEnd(","c).TrimEnd(";"c)) Then
                results.Add(
                    New ValidationResult(
                        "The sales rep email address is required.",
                        New String() {"SalesRepEmailAddress"}
                    )
                )
            End If

            ' The null test must come first so All is never called on Nothing. All returns True
            ' for an empty list, so the collection passes only when at least one entry has a
            ' non-blank Address. Blank entries beside that one are allowed.
            If ContactEmailAddresses Is Nothing OrElse
                ContactEmailAddresses.Count <= 0 OrElse
                ContactEmailAddresses.All(Function(x) String.IsNullOrWhiteSpace(x.Address)) Then
                results.Add(
                    New ValidationResult(
                        "The contact email address collection is required. The collection must contain at least one address with a non-empty Address property.",
                        New String() {"ContactEmailAddresses"}
                    )
                )
            End If

            ' The template field checks sit in the Else branch so its properties are read only
            ' when it exists.
            If TemplateActivity Is Nothing Then
                results.Add(
                    New ValidationResult(
                        "The template activity is required.",
                        New String() {"TemplateActivity"}
                    )
                )
            Else
                ' Only these four template fields are checked here; its sales rep and dates are
                ' not required by this method. Member names use the dotted path so each error maps
                ' to the nested property.
                If TemplateActivity.AccountID <= 0 Then
                    results.Add(
                        New ValidationResult(
                            "The template activity default account ID is required. Either no value was provided or the value was invalid.",
                            New String() {"TemplateActivity.AccountID"}
                        )
                    )
                End If

                If TemplateActivity.TypeID <= 0 Then
                    results.Add(
                        New ValidationResult(
                            "The template activity type ID is required. Either no value was provided or the value was invalid.",
                            New String() {"TemplateActivity.TypeID"}
                        )
                    )
                End If

                If TemplateActivity.StatusID <= 0 Then
                    results.Add(
                        New ValidationResult(
                            "The template activity status ID is required. Either no value was provided or the value was invalid.",
                            New String() {"TemplateActivity.StatusID"}
                        )
                    )
                End If

                If TemplateActivity.PriorityID <= 0 Then
                    results.Add(
                        New ValidationResult(
                            "The template activity priority ID is required. Either no value was provided or the value was invalid.",
                            New String() {"TemplateActivity.PriorityID"}
                        )
                    )
                End If
            End If

            Return results
        End Function
    End Class

End Namespace
