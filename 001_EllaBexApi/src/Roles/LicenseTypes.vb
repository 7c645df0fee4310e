' License types, where Description attributes give display text to names that need a space or a
' plus sign; members without one have no such text.
Imports System.ComponentModel

Namespace Roles

  ''' <summary>
  ''' Enumeration of License Types
  ''' </summary>
  Public Enum LicenseTypes
    None = 0
    Enterprise = 1

    <Description("Project Manager")>
    ProjectManager = 2

    Technician = 3

    <Description("Team Member")>
    TeamMember = 4

    <Description("Student Technician")>
    StudentTechnician = 5

    Client = 6

    ''' <summary>
    ''' The Reporting variants take values 7 to 10, after the base types at 1 to 6.
    ''' </summary>
    <Description("Client + Reporting")>
    ClientWithReporting = 7

    <Description("Project Manager + Reporting")>
    ProjectManagerWithReporting = 8

    <Description("Technician + Reporting")>
    TechnicianWithReporting = 9

    <Description("Team Member + Reporting")>
    TeamMemberWithReporting = 10
  End Enum
End Namespace
