' User gender values, where 0 is displayed as "Not Available" through its Description.
Imports System.ComponentModel

Namespace Users

  ''' <summary>
  ''' User Genders
  ''' </summary>
  Public Enum UserGender
    <Description("Not Available")>
    NotAvailable = 0

    Male = 1

    Female = 2
  End Enum
End Namespace
