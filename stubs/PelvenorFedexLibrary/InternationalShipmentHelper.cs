// Stand-in for the courier library PelvenorFedexLibrary (not available here). It ships from its
// input alone: a destination without a postal code or with a country code that names no country
// is refused; any other gets a shipment with a tracking number and its customs documents, kept in
// memory until DeleteShipment removes it.
using System;
using System.Collections.Concurrent;
using System.Collections.Generic;
using System.Globalization;
using PelvenorFedexLibrary.Requests;

namespace PelvenorFedexLibrary
{
    public enum FedExBox { YourPackaging }

    public enum DocumentEncoding { Accepted }

    public class ShipmentDocument
    {
        public DocumentEncoding DocumentEncoding { get; set; }
    }

    public class InternationalShipmentCreationResult
    {
        public string TrackingNumber { get; set; }
        public List<ShipmentDocument> Documents { get; set; }
    }

    public class InternationalShipmentHelper
    {
        private static readonly ConcurrentDictionary<string, InternationalShipmentRequest> Shipments = new ConcurrentDictionary<string, InternationalShipmentRequest>();
        private static long _lastTrackingNumber = 794600000000;
        private readonly InternationalShipmentRequest _request;

        public InternationalShipmentHelper(InternationalShipmentRequest request)
        {
            _request = request;
        }

        public InternationalShipmentCreationResult GetShipmentWithAllCustomsDocuments()
        {
            if (string.IsNullOrWhiteSpace(_request.PostalCode))
                throw new InvalidOperationException("Destination postal code is required.");
            try
            {
                new RegionInfo(_request.CountryCode ?? "");
            }
            catch (ArgumentException)
            {
                throw new InvalidOperationException($"Unknown destination country code '{_request.CountryCode}'.");
            }
            var trackingNumber = System.Threading.Interlocked.Increment(ref _lastTrackingNumber).ToString();
            Shipments[trackingNumber] = _request;
            var documents = new List<ShipmentDocument> { new ShipmentDocument { DocumentEncoding = DocumentEncoding.Accepted } };
            return new InternationalShipmentCreationResult { TrackingNumber = trackingNumber, Documents = documents };
        }

        public void DeleteShipment(string trackingNumber)
        {
            if (!Shipments.TryRemove(trackingNumber, out _))
                throw new InvalidOperationException($"No shipment {trackingNumber}.");
        }
    }
}
