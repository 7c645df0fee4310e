// Stand-in for the courier library PelvenorFedexLibrary (not available here): the request types
// that CourseMaterialsPortalBusiness.AddressIsValid fills.
using System;
using System.Collections.Generic;

namespace PelvenorFedexLibrary.Requests
{
    public class InternationalShipmentRequest
    {
        public string AddressLine1 { get; set; }
        public string AddressLine2 { get; set; }
        public string City { get; set; }
        public string StateProvince { get; set; }
        public string PostalCode { get; set; }
        public string Country { get; set; }
        public string CountryCode { get; set; }
        public string Name { get; set; }
        public string Email { get; set; }
        public string Phone { get; set; }
        public string DepartmentName { get; set; }
        public string ReferenceId { get; set; }
        public DateTime ShipDate { get; set; }
        public FedExBox FedExBoxType { get; set; }
        public bool UsingFedexPackaging { get; set; }
        public decimal WeightInPounds { get; set; }
        public string LengthInches { get; set; }
        public string HeightInches { get; set; }
        public string WidthInches { get; set; }
        public List<CustomsDeclaredItem> DeclaredItems { get; set; }
    }

    public class CustomsDeclaredItem
    {
        public decimal CustomsValue { get; set; }
        public string Description { get; set; }
        public decimal Price { get; set; }
        public int Quantity { get; set; }
        public decimal Weight { get; set; }
    }
}
