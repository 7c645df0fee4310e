/*
 * Plain data types for the course materials portal: addresses, course data, enrollments, charges,
 * semester data and student state. The two collection classes mirror their items through a
 * Serialized string property, so their contents can be stored as JSON text and rebuilt later.
 * StudentEnrolledCourseStatus carries behaviour: its GetMaterialsList overloads create a
 * CourseMaterialsPortalBusiness, block on a semester lookup and then give each required, digital
 * or included item a status. StudentToCharge splits its dot-separated Crf to report a term or
 * course label.
 */
using Pelvenor.CourseMaterialsPortal.Business.AccountingService;
using Pelvenor.CourseMaterialsPortal.Business.Entities;
using Pelvenor.CourseMaterialsPortal.Business.RegistrationService;
using Pelvenor.CourseMaterialsPortal.Business.Services;
using UniverseLib.Service;
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Linq;
using System.Threading.Tasks;
using Newtonsoft.Json;

namespace Pelvenor.CourseMaterialsPortal.Business.Model
{
    public class Address
    {
        public string City { get; set; }
        public string Country { get; set; }
        public string CountryCode { get; set; }
        public string PostalCode { get; set; }
        public string State { get; set; }
        public string Street1 { get; set; }
        public string Street2 { get; set; }
        public string Street3 { get; set; }
    }

    public class AddressValidationResponse
    {
        public AddressValidationResponse()
        {
            // Created here so callers can append messages without checking for null first.
            ValidationErrorMessages = new List<string>();
        }
        public bool AddressIsValid { get; set; }
        public List<string> ValidationErrorMessages { get; set; }
        public Address ValidAddress { get; set; }
    }

    public class CommunicationTypeName
    {
        public int CommunicationTypeId { get; set; }
        public string Name { get; set; }
    }

    public class CourseData
    {
        public string Course { get; set; }
        public string Department { get; set; }
        public string Section { get; set; }
        public string Instructor { get; set; }
        public string Title { get; set; }
        public string Term { get; set; }
    }

    public class CourseMaterial
    {
        public string Isbn { get; set; }
        public string Title { get; set; }
        public string Author { get; set; }
        public string Type { get; set; }
        public string ClassCode { get; set; }
    }

    /// <summary>
    /// Collection of materials with a bulk add and a Serialized property whose getter writes the
    /// items as a JSON array and whose setter replaces the items from such an array.
    /// </summary>
    public class CourseMaterialCollection : Collection<CourseMaterial>
    {


        /// <summary>
        /// Adds each item in enumeration order through the base Add, keeping duplicates; a null
        /// argument fails in the foreach.
        /// </summary>
        public void Add(ICollection<CourseMaterial> materials)
        {
            foreach (var m in materials)
            {
                Add(m);
            }
        }

        [JsonIgnore]
        public string Serialized
        {
            get
            {
                try
                {
                    // The collection serializes as a JSON array of CourseMaterial objects.
                    return JsonConvert.SerializeObject(this);
                }
                catch (Exception)
                {
                    // Any serialization exception yields an empty string, which the setter treats
                    // as a no-op, so copying a failed value into another collection leaves that
                    // collection unchanged.
                    return ""; //return empty string if serialization fails
                }
            }
            set
            {
                // A null or empty value leaves the current items in place instead of clearing
                // them.
                if (string.IsNullOrEmpty(value))
                {
                    return; //don't serialize null strings
                }
                // Deserializing before clearing means malformed JSON throws while the existing
                // items are still intact.
                var serializedList = JsonConvert.DeserializeObject<List<CourseMaterial>>(value);

                // Clearing first makes the setter a replacement rather than an append.
                Items.Clear();//clear all items
                Add(serializedList);
            }
        }

    }

    public class DigitalContent
    {
        public string Isbn { get; set; }
        public string BookId { get; set; }
        public string Provider { get; set; }
    }

    public class EmailProducerException
    {
        public string OriginalContent { get; set; }
        public Exception ExceptionReceived { get; set; }
        public string Comment { get; set; }
    }

    public class EnrollmentModel
    {
        public string Inumber { get; set; }
        public string Department { get; set; }
        public string Course { get; set; }
        public string Section { get; set; }
        public decimal Credits { get; set; }
        public string Term { get; set; }
        public Block Block { get; set; }

        /// <summary>
        /// Enrollment.Status as the enrollment sync writes it.
        /// </summary>
        public enum EEnrollmentStatus
        {
            Dropped = 0,
            Enrolled = 1
        }
    }

    public class Fixture
    {
        /// <summary>
        /// The internal setter lets only code in this assembly assign the accounting client, unlike
        /// the other members, which are publicly settable.
        /// </summary>
        public AccountingServiceClient AccountingService { get; internal set; }
        public IAdoptionService AdoptionService { get; set; }
        public IUniverseServiceClient UniverseService { get; set; }
        public CourseMaterialsModel Model { get; set; }
        public RegistrationServiceClient RegistrationService { get; set; }
        public CourseMaterialsPortalBusiness Business { get; set; }
        public IInternationalService InternationalService { get; set; }
    }

    public class PortalPerson
    {
        public string INumber { get; set; }
        public decimal? TuitionAmount { get; set; }
        public string BillType { get; set; }
        public string RestOfName { get; set; }
        public string Surname { get; set; }
        public string Email { get; set; }
        public bool hasSecurityFlag { get; set; }
        public string SecurityFlag { get; set; }
        public int PhysicalBooks { get; set; }
        public DateTime LastUpdated { get; set; }
    }

    public class SemesterDates
    {
        public DateTime SemesterStart { get; set; }
        public DateTime Shipping { get; set; }
        public DateTime Pulling { get; set; }
        public DateTime VerifyBy { get; set; }
    }

    public class SendEmailRequest
    {
        public string[] EmailList { get; set; }
        public string Subject { get; set; }
        public string Body { get; set; }
        public string SendingName { get; set; }
    }

    public class ShipmentFedexResponse
    {
        public bool CalledFedex { get; set; }
    }

    public class StudentEnrolledCourseMaterial : CourseMaterial
    {
        public string Status { get; set; }
        public string BookId { get; set; }
    }

    public class StudentEnrolledCourseStatus
    {
        public int StudentEnrolledCourseStatusId { get; set; }
        public string Inumber { get; set; }
        public string Department { get; set; }
        public string Course { get; set; }
        public string Section { get; set; }
        public bool AllDigital { get; set; }
        /// <summary>
        /// For Physical items this is a list of isbn the student already has
        /// </summary>
        public virtual CourseMaterialCollection SatisfiedIsbnList { get; set; }
        /// <summary>
        /// For Physical items, this is a list of isbn the bookstore requires
        /// </summary>
        public virtual CourseMaterialCollection RequiredIsbnList { get; set; }
        /// <summary>
        /// For digital items this is a list of urls for the student
        /// </summary>
        public virtual IEnumerable<DigitalContent> DigitalContent { get; set; }
        /// <summary>
        /// No urls so we just have a list of isbn for the course data
        /// </summary>
        public virtual CourseMaterialCollection DigitalIsbnList { get; set; }
        /// <summary>
        /// Derived list of physical isbn that are required but student does not have
        /// </summary>
        public virtual CourseMaterialCollection MissingIsbnList { get; set; }
        /// <summary>
        /// Derived list of digital isbn that are required but student does not have url
        /// </summary>
        public virtual CourseMaterialCollection MissingDigitalIsbnList { get; set; }
        /// <summary>
        /// If Physical all isbn have been provided
        /// Or Digital, all isbn have digital urls
        /// Or if items in both lists are required
        /// </summary>
        public bool IsComplete { get; set; }
        public DateTime LastUpdated { get; set; }
        public string Term { get; set; }

        /// <summary>
        /// Computed on every read: each access builds a business object, looks up the semester for
        /// Term synchronously and rebuilds the whole list, so nothing is cached and statuses follow
        /// the current clock; it throws when the semester is not found.
        /// </summary>
        public List<StudentEnrolledCourseMaterial> Materials => GetMaterialsList(Term);
        /// <summary>
        /// Uses the active or next semester rather than Term; Task.Run plus Wait blocks the calling
        /// thread, and a failure inside the async call surfaces wrapped in an AggregateException.
        /// </summary>
        public List<StudentEnrolledCourseMaterial> GetMaterialsList()
        {
            var business = new CourseMaterialsPortalBusiness();
            var task = Task.Run(async () => await business.GetActiveOrNextSemesterAsync());
            task.Wait();
            var semesterConfig = task.Result;
            // A missing configuration throws, so callers never receive an empty list for an
            // unknown semester.
            if (semesterConfig == null)
            {
                throw new Exception("Could not load Semester Config");
            }
            return GetMaterialsList(semesterConfig);
        }

        /// <summary>
        /// Same as the parameterless overload, but the semester is looked up by the given term
        /// string.
        /// </summary>
        public List<StudentEnrolledCourseMaterial> GetMaterialsList(string term)
        {
            var business = new CourseMaterialsPortalBusiness();
            var task = Task.Run(async () => await business.GetSemesterAsync(term));
            task.Wait();
            var semesterConfig = task.Result;
            if (semesterConfig == null)
            {
                throw new Exception("Could not load Semester Config");
            }
            return GetMaterialsList(semesterConfig);
        }

        /// <summary>
        /// Builds one entry per required or digital ISBN, or a single placeholder entry, and sets
        /// each entry's Status from the satisfied list, the digital content, the ship date and
        /// whether a shipping address exists; RequiredIsbnList, DigitalIsbnList, SatisfiedIsbnList
        /// and DigitalContent must be non-null where they are reached.
        /// </summary>
        public List<StudentEnrolledCourseMaterial> GetMaterialsList(Services.Adoption.Semester semesterConfig)
        {
            var business = new CourseMaterialsPortalBusiness();

            // The address is fetched once for TermToUse and reused for every physical item to
            // choose between "Missing Address" and "Pending".
            var currentAddress = business.GetMostUpdatedShippingAddressByInumber(Inumber, semesterConfig.TermToUse);
            var materials = new List<StudentEnrolledCourseMaterial>();
            //All materials are included in the online course
            if (!RequiredIsbnList.Any() && !DigitalIsbnList.Any())
            {
                materials.Add(new StudentEnrolledCourseMaterial()
                {
                    Isbn = "In ILearn",
                    Title = "Content in ILearn",
                    Status = "See iLearn",
                    Type = "Included"
                });
                return materials;
            }

            if (RequiredIsbnList.Any()) //Is Physical
            {
                // Physical entries copy Author, Isbn and Title only; ClassCode stays null for
                // them.
                materials.AddRange(RequiredIsbnList.Select(x =>
                    new StudentEnrolledCourseMaterial
                    {
                        Author = x.Author,
                        Isbn = x.Isbn,
                        Title = x.Title,
                        Type = "Physical Book"
                    }));
                var physicalMaterials = materials.Where(x => x.Type == "Physical Book").ToList();
                business.GetMostRecentShipmentForInumber(Inumber, semesterConfig.TermToUse);
                foreach (var physicalMat in physicalMaterials)
                {
                    // Status precedence for a physical item: "Provided" if its ISBN appears in
                    // SatisfiedIsbnList, otherwise "Missed Deadline" once ShipDate has passed,
                    // otherwise "Pending" with an address or "Missing Address" without one. For
                    // example, an unsatisfied ISBN with ShipDate yesterday becomes "Missed
                    // Deadline" even when an address exists.
                    if (SatisfiedIsbnList.Count(x => x.Isbn == physicalMat.Isbn) > 0)
                    {
                        physicalMat.Status = "Provided";

                    }
                    else
                    {
                        // Compares against local DateTime.Now, so the cutoff falls at whatever
                        // moment ShipDate represents in server local time.
                        if (semesterConfig.ShipDate < DateTime.Now)
                        {
                            //deadline Passed
                            physicalMat.Status = "Missed Deadline";
                        }
                        else
                        {
                            physicalMat.Status = currentAddress == null ? "Missing Address" : "Pending";
                        }

                    }
                }
            }

            if (DigitalIsbnList.Any()) //Is Digital
            {
                // Digital entries also copy ClassCode because the "220" check below reads it.
                materials.AddRange(DigitalIsbnList.Select(x =>
                    new StudentEnrolledCourseMaterial
                    {
                        Author = x.Author,
                        Isbn = x.Isbn,
                        Title = x.Title,
                        Type = "Digital Book",
                        ClassCode = x.ClassCode
                    }
                ));
                // Filtering by Type keeps the physical entries added above out of this loop.
                var digitalMaterials = materials.Where(x => x.Type == "Digital Book").ToList();
                foreach (var digitalMat in digitalMaterials)
                {
                    if (DigitalContent.Any())
                    {

                        // Only the first content entry with a matching ISBN is used; later
                        // duplicates are ignored.
                        var content = DigitalContent.FirstOrDefault(x => x.Isbn == digitalMat.Isbn);
                        if (content != null)
                        {
                            // Class code "220" gets Type "Auto Access" and status "see iLearn"
                            // with no BookId copied, so the entry offers no book to open.
                            if(digitalMat.ClassCode == "220") //auto access, can't send to student
                            {
                                digitalMat.Isbn = content.Isbn;
                                digitalMat.Status = "see iLearn";
                                digitalMat.Type = "Auto Access";
                                continue;
                            }
                            // Isbn is reassigned from the matched content, which holds the same
                            // value because the match was on equal ISBNs.
                            digitalMat.Isbn = content.Isbn;
                            digitalMat.Status = "Read Book";
                            digitalMat.BookId = content.BookId;
                            continue; //we already found the item we are looking for. no other status to update
                        }
                    }
                    // Reached only when no content matched: "Ebook Provided" if the ISBN is in
                    // SatisfiedIsbnList, otherwise "Pending"; unlike physical items, digital items
                    // have no deadline check.
                    if (SatisfiedIsbnList.Count(x => x.Isbn == digitalMat.Isbn) > 0)
                    {
                        digitalMat.Status = "Ebook Provided";
                    }
                    else
                    {
                        digitalMat.Status = "Pending";
                    }
                }
            }

            return materials;
        }

    }

    public class DetailedSubsidizedStudent
    {
        public string Inumber { get; set; }
        public string BillType { get; set; }
        public decimal? TuitionRate { get; set; }
        public string EmailAddress { get; set; }
        public DateTime? DateAdded { get; set; }
        public DateTime? DateLastUpdated { get; set; }
        public string Term { get; set; }
        /// <summary>
        /// Checks for valid shipping address.  Is not necessarily the current shipping address in all cases.
        /// </summary>
        public bool HasValidAddress { get; set; }
        public Entities.ShippingAddress ShippingAddress { get; set; }
        public Shipment Shipment { get; set; }
    }

    public class StudentEnrolledCourseStatusRequest
    {
        public string Inumber { get; set; }
        public List<Services.ProvidedMaterials.ProvidedMaterialsModel> ProvidedMaterials { get; set; }
        public List<CourseData> Courses { get; set; }
        public List<StudentEnrolledCourseStatus> CourseStatus { get; set; }

        /// <summary>
        /// True when any course has at least one missing physical ISBN, and false for an empty
        /// CourseStatus; CourseStatus and each MissingIsbnList must be non-null.
        /// </summary>
        public bool HasMissingPhysicalMaterials()
        {
            return CourseStatus.Any(x => x.MissingIsbnList.Any());
        }
    }

    public class StudentState
    {
        public string Name { get; set; }
        public string Value { get; set; }
        /// <summary>
        /// Flags and Events are public fields, not properties; Newtonsoft serializes public fields
        /// by default, so they still round-trip through StudentStateCollection.Serialized.
        /// </summary>
        public List<string> Flags;
        public DateTime LastUpdated { get; set; }
        public List<StudentStateEvent> Events;
    }

    public static class StudentStateName
    {
        /// <summary>
        /// A static field that is not readonly, so any code can reassign this key at run time.
        /// </summary>
        public static string Tickets = "tickets";
    }

    public class StudentStateEvent
    {
        public string EventName { get; set; }
        public string StateAtTimeOfEvent { get; set; }
        public string TypeOfEvent { get; set; }
        public string Detail { get; set; }
        public DateTime DateOfEvent { get; set; }
    }
    public static class StudentStateEventName
    {
        /// <summary>
        /// Static fields that are not readonly, used as event-name constants but reassignable like
        /// StudentStateName.Tickets.
        /// </summary>
        public static string TicketCreated = "Ticket Created";
        public static string TicketUriCreated = "Ticket Uri Created";
    }

    /// <summary>
    /// Same pattern as CourseMaterialCollection: a bulk add, plus a Serialized string that writes
    /// the states as a JSON array and replaces them from one.
    /// </summary>
    public class StudentStateCollection : Collection<StudentState>
    {
        public void Add(ICollection<StudentState> states)
        {
            foreach (var s in states)
            {
                Add(s);
            }
        }

        [JsonIgnore]
        public string Serialized
        {
            get
            {
                try
                {
                    return JsonConvert.SerializeObject(this);
                }
                catch (Exception)
                {
                    // The empty string on failure is ignored by the setter, so a failed round trip
                    // leaves the target's states untouched.
                    return "";//return empty string if serialization fails
                }
            }
            set
            {
                if (string.IsNullOrEmpty(value))
                {
                    return; //don't serialize null strings
                }
                // Parsing happens before Items.Clear, so bad JSON throws without losing the
                // current states.
                var serializedList = JsonConvert.DeserializeObject<List<StudentState>>(value);

                Items.Clear();//clear all items
                Add(serializedList);
            }
        }

    }

    public class StudentToCharge
    {
        public string Inumber { get; set; }
        public string BillType { get; set; }
        public string Name { get; set; }
        public string Email { get; set; }
        public decimal PerCreditTuitionAmount { get; set; }
        public decimal TotalCredits { get; set; }
        public decimal AmountToCharge { get; set; }
        public bool ChargeCompleted { get; set; }
        public string UniverseChargeId { get; set; }
        /// <summary>
        /// Course registration Number For example:   202280.BSAD.250.101
        /// </summary>
        public string Crf { get; set; }
        public string ErrorMessage { get; set; }

        /// <summary>
        /// Records the outcome and the charge id together; ErrorMessage from an earlier
        /// FailedCharge is not cleared.
        /// </summary>
        public void UpdateCharge(bool chargeCompleted, string vstId)
        {
            ChargeCompleted = chargeCompleted;
            UniverseChargeId = vstId;
        }

        /// <summary>
        /// Marks the charge as not completed and keeps any UniverseChargeId already set.
        /// </summary>
        public void FailedCharge(string errorMessage)
        {
            ChargeCompleted = false;
            ErrorMessage = errorMessage;
        }

        /// <summary>
        /// Returns the first dot-separated segment of Crf, e.g. "202280.BSAD.250.101" gives
        /// "202280"; a Crf without dots is returned whole. Split always returns at least one
        /// element, so null comes back only for a null or empty Crf.
        /// </summary>
        public string GetTerm()
        {
            if (string.IsNullOrEmpty(Crf))
            {
                return null;
            }
            var crfItems = Crf.Split('.');
            if (crfItems != null && crfItems.Any())
            {

                return crfItems[0];
            }
            return null;

        }

        /// <summary>
        /// Needs at least four dot-separated segments: "202280.BSAD.250.101" gives "BSAD 250
        /// Section 101", segments after the fourth are ignored, fewer than four give "", and a null
        /// or empty Crf gives "Empty".
        /// </summary>
        public string GetCourseAsString()
        {
            if (string.IsNullOrEmpty(Crf))
            {
                return "Empty";
            }
            var crfItems = Crf.Split('.');
            if (crfItems != null && crfItems.Length > 3)
            {

                return $"{crfItems[1]} {crfItems[2]} Section {crfItems[3]}";
            }
            return "";

        }
    }

    public class WorkItem
    {
        /// <summary>
        /// The parameterless constructor leaves Term and Blocks null, which lets a serializer or
        /// object initializer fill them.
        /// </summary>
        public WorkItem()
        {
        }

        /// <summary>
        /// With params, a call that passes only a term gets an empty Blocks array rather than null.
        /// </summary>
        public WorkItem(string term, params Block[] blocks)
        {
            Term = term;
            Blocks = blocks;
        }

        public string Term { get; set; }
        public Block[] Blocks { get; set; }
        public bool AllowDrops { get; set; }
        public bool ReportAdds { get; set; }
    }

    public class SemesterResponse
    {
        public SemesterConfig ActiveSemester { get; set; }
        public IEnumerable<SemesterConfig> OpenList { get; set; }
        public SemesterConfig Next { get; set; }
        public SemesterConfig Buying { get; set; }
    }
}
