/*
 * Serves a course materials portal by combining a local Entity Framework database (tasks,
 * messages, shipments, shipping addresses, subsidized students, semester configs) with remote
 * person, registration, accounting, adoption, provided-materials, auto-access and universe
 * services, plus a FedEx library for address checks. Most database methods open and dispose their
 * own context, so the entities they return are detached, and the update methods reattach them
 * before saving. Terms are strings whose first two characters are a year in the 2000s and whose
 * remainder is a session digit, and several helpers convert them to and from academic sessions.
 * The central flow builds each student's per-course status from registrations, adoptions, ebooks
 * and provided materials. UpdateStudentStatusAsync then combines that status with the shipping
 * address and the semester pull date to open, complete or delete the student's EnterAddress tasks.
 */
using Pelvenor.CourseMaterialsPortal.Business.Entities;
using Pelvenor.CourseMaterialsPortal.Business.Helpers;
using Pelvenor.CourseMaterialsPortal.Business.Model;
using Pelvenor.CourseMaterialsPortal.Business.RegistrationService;
using AcademicSession = Pelvenor.CourseMaterialsPortal.Business.PersonService.AcademicSession;
using PersonClass = Pelvenor.CourseMaterialsPortal.Business.PersonService.PersonClass;
using Session = Pelvenor.CourseMaterialsPortal.Business.PersonService.Session;
using PelvenorFedexLibrary;
using PelvenorFedexLibrary.Requests;
using log4net;
using Newtonsoft.Json;
using Newtonsoft.Json.Linq;
using System;
using System.Collections.Generic;
using System.ComponentModel.DataAnnotations;
using System.ComponentModel.DataAnnotations.Schema;
using System.Data;
using System.Data.Entity;
using System.Linq;
using System.Net.Http;
using System.ServiceModel;
using System.Threading.Tasks;

namespace Pelvenor.CourseMaterialsPortal.Business
{
    /// <summary>
    /// Instance members keep no fields of their own; the only shared state is the static logger and
    /// the four static session code strings, so separate instances behave alike and no setup call
    /// is needed before use.
    /// </summary>
    public class CourseMaterialsPortalBusiness
    {
        #region Logging
        /// <summary>
        /// The logger is named after the declaring type found through reflection at type
        /// initialization, so every method logs under one name.
        /// </summary>
        private static readonly ILog logger = LogManager.GetLogger(System.Reflection.MethodInfo.GetCurrentMethod()?.DeclaringType);
        #endregion

        #region Session Codes
        /// <summary>
        /// These are the values GetSessionCodeFromTerm returns; they are public static and not
        /// readonly, so any assignment elsewhere changes that method's output for every caller.
        /// </summary>
        public static string SPRING = "SP";
        public static string FALL = "FA";
        public static string WINTER = "WI";
        public static string SUMMER = "SU";
        #endregion

        #region Communication Type
        /// <summary>
        /// Loads every communication type row into memory; the context is disposed on return, so
        /// the entities are detached and must be reattached, as UpdateCommunicationType does,
        /// before changes can be saved.
        /// </summary>
        public List<Entities.CommunicationType> GetCommunicationTypes()
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                return db.CommunicationType.ToList();

            }
        }
        #endregion

        #region Communication Type Names
        /// <summary>
        /// Projects only the id and name inside the query, so the database returns two columns and
        /// the results are plain objects, not tracked entities.
        /// </summary>
        public List<CommunicationTypeName> GetCommunicationTypeNames()
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                List<CommunicationTypeName> types = db.CommunicationType.Select(x => new CommunicationTypeName
                {
                    CommunicationTypeId = x.CommunicationTypeId,
                    Name = x.Name
                }).ToList();

                return types;
            }
        }
        #endregion

        #region Communication Type
        /// <summary>
        /// Returns null when no row has the given id.
        /// </summary>
        public Entities.CommunicationType GetCommunicationType(int id)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                return db.CommunicationType.Where(x => x.CommunicationTypeId == id).FirstOrDefault();
            }
        }

        /// <summary>
        /// Setting the state to Modified attaches the object and writes every mapped column from
        /// it, so properties left at default values overwrite stored ones; any failure, including a
        /// concurrency error when no row matches the key, is logged and reported as false rather
        /// than thrown.
        /// </summary>
        public bool UpdateCommunicationType(Entities.CommunicationType comType)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                try
                {
                    db.Entry(comType).State = System.Data.Entity.EntityState.Modified;
                    db.SaveChanges();
                    return true;
                }
                catch (Exception ex)
                {
                    logger.Error(ex.Message, ex);
                    return false;
                }
            }
        }
        #endregion

        #region Fedex and Address Validation
        /// <summary>
        /// Judges validity by asking FedEx to build a real international shipment to the address
        /// and looking for an accepted document; on success the caller's own fields are echoed
        /// back, so no corrected address from FedEx reaches the caller.
        /// </summary>
        public AddressValidationResponse AddressIsValid(Address address)
        {
            // Prebuilt failure result; the catch at the end appends the exception text to its
            // message list, so a failure caused by an exception carries two messages.
            AddressValidationResponse invalidAddress = new AddressValidationResponse()
            {
                AddressIsValid = false,
                ValidAddress = null,
                ValidationErrorMessages = new List<string>()
                {
                    "Failed address validation, please check State/Province and Postal Code"
                }
            };

            // The success result copies the caller's fields one by one into a new Address instead
            // of reusing the input object.
            AddressValidationResponse validAddress = new AddressValidationResponse
            {
                AddressIsValid = true,
                ValidAddress = new Address
                {
                    Street1 = address.Street1,
                    CountryCode = address.CountryCode,
                    Street2 = address.Street2,
                    City = address.City,
                    Country = address.Country,
                    PostalCode = address.PostalCode,
                    State = address.State
                },
                ValidationErrorMessages = new List<string>()
                {
                }
            };
            ///******************************************************************************///
            ///   This is a duplicate shipment that we send to FedEx just to see if they will be able to give                                 
            ///   us an estimate for the shipping to make sure we are able to ship to the destination.                                        
            ///   We are using dummy data for the book to try to get an estimate.                                                 
            ///******************************************************************************///

            InternationalShipmentHelper helper = new InternationalShipmentHelper(new InternationalShipmentRequest
            {
                AddressLine1 = address.Street1,
                AddressLine2 = address.Street2,
                City = address.City,
                StateProvince = address.State,
                PostalCode = address.PostalCode,
                Country = address.Country,
                CountryCode = address.CountryCode,
                Name = "Shipment Validator",
                Email = "service@bookstore.example",
                ShipDate = DateTime.Now,
                DepartmentName = "International Web Service",
                FedExBoxType = FedExBox.YourPackaging,
                Phone = "555-555-0100",
                UsingFedexPackaging = true,
                ReferenceId = "Validation-" + DateTime.Now.ToFileTimeUtc().ToString(),
                WeightInPounds = (decimal)1.0,
                LengthInches = "6",
                HeightInches = "4",
                WidthInches = "6",
                DeclaredItems = new List<CustomsDeclaredItem>
                {
                    new CustomsDeclaredItem
                    {
                        // The package is fixed: one pound, 6 by 4 by 6 inches, one declared item
                        // valued at 3.5, so requests differ only in address, ship date and
                        // reference id; the reference id comes from the current UTC file time,
                        // which makes it distinct per call.
                        CustomsValue = (decimal)3.5,
                        Description = "Using & Understanding Math",
                        Price = (decimal)3.5,
                        Quantity = 1,
                        Weight = (decimal)1.0
                    }
                }
            });

            // Any exception from building the shipment, such as a network or FedEx error, is
            // caught below and turned into an invalid result, so the address is refused rather
            // than accepted when FedEx cannot answer.
            try
            {
                // Builds the shipment and its customs documents in one call; the result's
                // TrackingNumber feeds the delete and its Documents decide the outcome.
                InternationalShipmentCreationResult results = helper.GetShipmentWithAllCustomsDocuments();

                //auto clean up any shipments to keep the shipper admin panel small
                try
                {
                    // The shipment is deleted straight away by tracking number, before its
                    // documents are inspected, since only the response is needed; a failed delete
                    // never changes the validation result.
                    helper.DeleteShipment(results.TrackingNumber);
                }
                catch
                {
                    //squash any error or exception that happend when the deleting of the shipment occured.
                }

                //if we get no results back from FedEx we cannot vaidate the address, so we block it. Better to block then allow.
                if (results == null)
                {
                    return invalidAddress;
                }

                // Three cases reach invalidAddress: no documents list, an empty list, or a list
                // with no Accepted entry; only a document whose encoding is Accepted makes the
                // address valid.
                if (results.Documents != null)
                {
                    var accepted = results.Documents.Any(x => x.DocumentEncoding == DocumentEncoding.Accepted);

                    if (accepted)
                    {
                        return validAddress;
                    }
                }
                else
                {
                    return invalidAddress;
                }

                return invalidAddress;
            }
            catch (Exception ex)
            {
                //something happened when trying to validate the address
                invalidAddress.ValidationErrorMessages.Add(ex.Message);
                return invalidAddress;
            }
        }
        #endregion

        #region Get Student Email Addresses
        /// <summary>
        /// Resolves the INumber to a person record, then fetches that person's email addresses by
        /// PersonID; returns null when the service returns no email list, otherwise one string per
        /// address in the order the service gives. The client is disposed by the using block.
        /// </summary>
        public string[] GetStudentEmailAddresses(string inumber)
        {
            using (PersonService.PersonServiceClient personClient = ServiceHelper.GetPersonServiceClient())
            {
                PersonService.Person person = personClient.GetPerson(new PersonService.PersonIdentifier { INumber = inumber });
                var results = personClient.GetPersonEmailAddresses(person.PersonID);
                var emailAddresses = results?.Select(x => x.EmailAddress).ToArray();
                return emailAddresses;
            }
        }
        #endregion

        #region Country Names
        /// <summary>
        /// The country list is stored as one JSON array in the Properties row named countries, each
        /// element an object with Name and Code; this returns every Name, and an element without
        /// one contributes null. Returns null when the row is absent, and malformed JSON throws
        /// from JArray.Parse.
        /// </summary>
        public List<string> GetCountryNames()
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                var dbResults = db.Properties.FirstOrDefault(x => x.Name == "countries");

                if (dbResults != null)
                {
                    var json = dbResults.Value;

                    JArray countries = JArray.Parse(json);
                    var results = countries.Select(x => (string)x["Name"]).ToList();

                    return results;
                }

                return null;
            }
        }
        #endregion

        #region Properties
        /// <summary>
        /// Blocks on the asynchronous semester lookup through Result and returns its TermToUse;
        /// null when the adoption service reports neither an active nor a next semester.
        /// GetNextSession, and through it the next-session accounting methods, depend on this
        /// value.
        /// </summary>
        public string GetNextTerm()
        {
            return GetActiveOrNextSemesterAsync().Result?.TermToUse;
        }
        #endregion

        #region Country Codes
        /// <summary>
        /// Reads the same countries JSON as GetCountryNames and returns the Code of the first
        /// element whose Name equals the argument under ordinal, case-sensitive comparison.
        /// Example: an element with Name "Canada" and Code "CA" gives "CA" for "Canada" and null
        /// for "canada"; a missing row also gives null.
        /// </summary>
        public string GetCountryCodeFromCountryName(string name)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                var dbResults = db.Properties.FirstOrDefault(x => x.Name == "countries");
                if (dbResults != null)
                {
                    var json = dbResults.Value;
                    JArray countries = JArray.Parse(json);
                    var results = countries.Children<JObject>().FirstOrDefault(x => x["Name"] != null && x["Name"].ToString() == name);
                    if (results != null)
                    {
                        return results["Code"].ToString();
                    }
                }

                return null;
            }
        }
        #endregion

        #region Tasks
        /// <summary>
        /// Returns every task for one student and term, completed or not; UpdateStudentStatusAsync
        /// filters this list further in memory.
        /// </summary>
        public List<PortalTask> GetTasksByInumber(string inumber, string term)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                List<PortalTask> task = db.PortalTasks.Where(x => x.Inumber == inumber && x.Term == term).ToList();

                return task;
            }
        }

        /// <summary>
        /// Open tasks are those with no completion date; the result covers every student in the
        /// term.
        /// </summary>
        public List<PortalTask> GetTasksNotComplete(string term)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                var tasks = db.PortalTasks.Where(x => x.Term == term && x.DateCompleted == null).ToList();
                return tasks;
            }
        }

        /// <summary>
        /// Same as GetTasksByInumber, limited in the query to tasks with no completion date.
        /// </summary>
        public List<PortalTask> GetTasksNotCompletedByInumber(string inumber, string term)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                return db.PortalTasks.Where(x => x.Inumber == inumber && x.DateCompleted == null && x.Term == term).ToList();
            }
        }
        #endregion

        #region Messages
        /// <summary>
        /// Returns read and dismissed messages alike for one student and term.
        /// </summary>
        public List<Message> GetMessagesByInumber(string inumber, string term)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                return db.Messages.Where(x => x.Inumber == inumber && x.Term == term).ToList();
            }
        }

        /// <summary>
        /// Excludes only dismissed messages; a message marked read by UpdateMessageAsRead is also
        /// dismissed and so drops out here.
        /// </summary>
        public List<Message> GetMessagesNotDismissedByInumber(string inumber, string term)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                return db.Messages.Where(x => x.Inumber == inumber && x.IsDismissed == false && x.Term == term).ToList();
            }
        }
        #endregion

        #region Tasks CRUD
        /// <summary>
        /// Stamps the current local time as the completion date and saves through UpdatePortalTask,
        /// which opens its own context and returns null when the save fails.
        /// </summary>
        public PortalTask UpdatePortalTaskAsComplete(PortalTask task, CourseMaterialsModel db)
        {
            task.DateCompleted = DateTime.Now;

            return UpdatePortalTask(task);
        }

        /// <summary>
        /// Attaches the detached task to a new context and marks it Modified, so the whole row is
        /// rewritten from the object; the task must carry its existing key. On failure the error is
        /// logged and null is returned in place of the task.
        /// </summary>
        public PortalTask UpdatePortalTask(PortalTask task)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                try
                {
                    db.PortalTasks.Attach(task);
                    db.Entry(task).State = System.Data.Entity.EntityState.Modified;
                    db.SaveChanges();

                    return task;
                }
                catch (Exception ex)
                {
                    logger.Error(ex.Message, ex);
                }

                return null;
            }
        }

        /// <summary>
        /// Inserts the task; unlike the update methods, exceptions from SaveChanges reach the
        /// caller.
        /// </summary>
        public void AddPortalTask(PortalTask task)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                db.PortalTasks.Add(task);
                db.SaveChanges();
            }
        }

        /// <summary>
        /// Deletes without loading: attaching the object and then removing it issues a delete by
        /// key, so only the key must be correct.
        /// </summary>
        public void DeletePortalTask(PortalTask task)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                db.PortalTasks.Attach(task);
                db.PortalTasks.Remove(task);
                db.SaveChanges();
            }
        }

        /// <summary>
        /// Every task is attached first so RemoveRange can mark it deleted; all deletes go through
        /// one SaveChanges, which Entity Framework runs in one transaction, so they succeed or fail
        /// together.
        /// </summary>
        public void DeletePortalTasks(List<PortalTask> tasks)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                tasks.ForEach(t => db.PortalTasks.Attach(t));
                db.PortalTasks.RemoveRange(tasks);
                db.SaveChanges();
            }
        }
        #endregion

        #region Message CRUD
        /// <summary>
        /// Sets the dismissed flag and saves through UpdateMessage, using a context owned and
        /// disposed here.
        /// </summary>
        public Message UpdateMessageAsDismissed(Message message)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                message.IsDismissed = true;
                return UpdateMessage(message, db);
            }
        }

        /// <summary>
        /// Marks the message dismissed as well as stamping the read time, so a read message also
        /// leaves the not-dismissed list.
        /// </summary>
        public Message UpdateMessageAsRead(Message message)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                message.IsDismissed = true;
                message.DateRead = DateTime.Now;

                return UpdateMessage(message, db);
            }
        }

        /// <summary>
        /// Works on the caller's context, which must still be open; setting the state to Modified
        /// attaches the message if needed and rewrites all its columns. Errors are logged and yield
        /// null.
        /// </summary>
        public Message UpdateMessage(Message message, CourseMaterialsModel db)
        {
            try
            {
                db.Entry(message).State = System.Data.Entity.EntityState.Modified;
                db.SaveChanges();

                return message;
            }
            catch (Exception ex)
            {
                logger.Error(ex.Message, ex);
            }

            return null;
        }
        #endregion

        #region Student Enrolled Courses
        /// <summary>
        /// Fetches the student's registrations for the term, turns each into department, course and
        /// section, then stamps the term on each course because GetCourseDataFromPersonClass does
        /// not set it; that term is sent with every course identifier to the universe service.
        /// </summary>
        public async Task<List<StudentEnrolledCourseStatus>> GetStudentEnrolledCourseStatusAsync(string inumber, string term)
        {
            List<CourseData> courses = GetPersonClassesForTerm(ServiceHelper.GetRegistrationServiceClient(), inumber, term).Select(GetCourseDataFromPersonClass).ToList();
            foreach (CourseData course in courses)
            {
                course.Term = term;
            }
            return await GetStudentEnrolledCourseStatusAsync(inumber, term, courses, ServiceHelper.GetUniverseService(), ServiceHelper.GetProvidedMaterialsService());
        }

        /// <summary>
        /// The term is converted to the registration system's academic session first, because the
        /// registration service takes a session, not a term string.
        /// </summary>
        public List<PersonClass> GetPersonClassesForTerm(RegistrationService.IRegistrationService registrationService, string inumber, string term)
        {
            AcademicSession session = GetSessionFromTerm(term, registrationService);
            return registrationService.GetPersonClassesForTerm(inumber, session);
        }

        /// <summary>
        /// Splits the registration course number at a fixed position. Example: "MATH 108" gives
        /// department "MATH" from the first five characters trimmed and course "108" from the rest;
        /// a course number shorter than five characters makes Substring throw. Term is left unset
        /// here.
        /// </summary>
        public CourseData GetCourseDataFromPersonClass(PersonClass pc)
        {
            CourseData data = new CourseData();

            var courseNumber = pc.ClassSection.Course.CourseNumber;
            //department is 5 characters . 3 digit code . 1 space, course number if 3 digits
            var department = courseNumber.Substring(0, 5).Trim();
            var course = courseNumber.Substring(5).Trim();

            data.Course = course;
            data.Department = department;
            data.Section = pc.ClassSection.SectionNumber;
            return data;
        }

        /// <summary>
        /// Example: "243" gives year "24", then "2024", and session Fall, and the registration
        /// service is asked for that session. The cast to RegistrationService.Session converts by
        /// underlying numeric value, so both enums must number their sessions alike.
        /// </summary>
        public AcademicSession GetSessionFromTerm(string term, RegistrationService.IRegistrationService client)
        {
            string year = term.Substring(0, 2);
            year = "20" + year;
            var session = GetSessionFromTerm(term);

            return client.GetAcademicSession(short.Parse(year), (RegistrationService.Session)session);
        }

        /// <summary>
        /// Reverse of GetSessionFromTerm: keeps the year's digits after the first two and appends
        /// the session digit. Example: Year 2025 with Spring gives "252". Any other session value,
        /// such as Unknown, returns null.
        /// </summary>
        public static string GetTermFromAcademicSession(AcademicSession session)
        {
            string year = (session.Year.ToString() ?? "");
            year = year.Substring(2);
            if (session.Session == Session.Winter)
                return year + "1";
            else if (session.Session == Session.Spring)
                return year + "2";
            else if (session.Session == Session.Fall)
                return year + "3";
            else if (session.Session == Session.Summer)
                return year + "4";

            return null;
        }

        /// <summary>
        /// Everything after the first two characters must equal one digit exactly: "241" gives
        /// Winter, while "2410" or "24" give Unknown, since the remainder is "10" or empty. A term
        /// shorter than two characters throws.
        /// </summary>
        public static Session GetSessionFromTerm(string term)
        {
            string code = term.Substring(2);
            if (code.Equals("1")) { return Session.Winter; }
            else if (code.Equals("2")) { return Session.Spring; }
            else if (code.Equals("3")) { return Session.Fall; }
            else if (code.Equals("4")) { return Session.Summer; }

            return Session.Unknown;
        }

        /// <summary>
        /// Same suffix mapping as GetSessionFromTerm but returns the two-letter code: "242" gives
        /// "SP", and an unrecognized suffix gives null.
        /// </summary>
        public static string GetSessionCodeFromTerm(string term)
        {
            string code = term.Substring(2);
            if (code.Equals("1")) { return WINTER; }
            else if (code.Equals("2")) { return SPRING; }
            else if (code.Equals("3")) { return FALL; }
            else if (code.Equals("4")) { return SUMMER; }

            return null;
        }
        /// <summary>
        /// Prefers the active semester and falls back to the next one; null only when the service
        /// reports neither.
        /// </summary>
        public async Task<Services.Adoption.Semester> GetActiveOrNextSemesterAsync()
        {
            Services.Adoption.SemesterModel response = await GetSemesterResponseAsync();
            return response.ActiveSemester ?? response.Next;
        }

        /// <summary>
        /// One call to the adoption service for the semester configuration; callers choose which
        /// semester to use.
        /// </summary>
        public async Task<Services.Adoption.SemesterModel> GetSemesterResponseAsync()
        {
            return await ServiceHelper.GetAdoptionService().GetSemesterConfigsAsync();
        }
        #endregion
        /// <summary>
        /// Reads the semester configs stored in the local database, a different source from the
        /// adoption service's semester data used by GetSemesterAsync.
        /// </summary>
        public List<SemesterConfig> GetSemesterConfigs()
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                return db.SemesterConfigs.ToList();
            }
        }

        /// <summary>
        /// Picks the semester whose registration start and graduation dates strictly surround the
        /// date; when several overlap, the one graduating soonest wins. A date exactly on either
        /// boundary matches no row there, and null is returned when nothing matches.
        /// </summary>
        public SemesterConfig GetSemesterConfigObjectForDate(DateTime date)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                return db.SemesterConfigs.Where(x => x.RegistrationStartDate < date && x.GraduationDate > date).OrderBy(p => p.GraduationDate).ToList().FirstOrDefault();
            }
        }
        /// <summary>
        /// Fetches one semester by term string; UpdateStudentStatusAsync treats a null result as an
        /// unknown term and reads its PullDate otherwise.
        /// </summary>
        public async Task<Services.Adoption.Semester> GetSemesterAsync(string term)
        {
            return await ServiceHelper.GetAdoptionService().GetSemesterAsync(term);
        }
        #region Student Enrolled Courses
        /// <summary>
        /// Starts the ebook and adoption requests without awaiting them, awaits the
        /// provided-materials call, then awaits the other two, so the three remote calls overlap.
        /// The single request is scored by GetStudentEnrolledCourseStatus and its course list
        /// returned. Any exception is written to the console and null returned, which
        /// UpdateStudentStatusAsync treats as nothing to do.
        /// </summary>
        public async Task<List<StudentEnrolledCourseStatus>> GetStudentEnrolledCourseStatusAsync(string inumber, string term, List<CourseData> courseList, global::UniverseLib.Service.IUniverseServiceClient universeService, Services.IProvidedMaterialsService providedMaterialsService)
        {
            try
            {

                Services.IAutoAccessService autoAccessService = ServiceHelper.GetAutoAccessService();

                Task<List<Services.AutoAccess.Ebook>> autoAccessEbooksTask = autoAccessService.GetEbook(term, "","","");

                // Each course becomes an identifier carrying its own Term, so the term the caller
                // stamped on every CourseData is what the universe service matches on.
                List<UniverseLib.Model.Api.CourseIdentifierRequest> courseIdentifiers = courseList.Select(x => new UniverseLib.Model.Api.CourseIdentifierRequest
                {
                    Term = x.Term,
                    Dept = x.Department,
                    Course = x.Course,
                    Section = x.Section
                }).ToList();
                Task<List<UniverseLib.Model.Core.AdoptionWithTextbook>> courseRequestResults = universeService.GetAdoptionsWithTextbooksAsync(courseIdentifiers);

                List<Services.ProvidedMaterials.ProvidedMaterialsModel> providedMaterials =
                    (await providedMaterialsService.GetProvidedMaterialsAsync(inumber, term)).Data;

                StudentEnrolledCourseStatusRequest request = new StudentEnrolledCourseStatusRequest()
                {
                    Inumber = inumber,
                    Courses = courseList,
                    ProvidedMaterials = providedMaterials
                };

                List<UniverseLib.Model.Core.AdoptionWithTextbook> adoptionsWithBooks = await courseRequestResults;
                // Only adoptions with requirement code R reach the status calculation; other
                // requirement codes never produce required, digital or missing entries.
                adoptionsWithBooks = adoptionsWithBooks.Where(x => x.CourseRequestItem.RequirementCode == "R").ToList();

                List<Services.AutoAccess.Ebook> listOfEbooks = await autoAccessEbooksTask;

                List<StudentEnrolledCourseStatusRequest> requests = new List<StudentEnrolledCourseStatusRequest>();
                requests.Add(request);
                // The one-element list is scored in place; FirstOrDefault takes that request back
                // out and CourseStatus holds its per-course results.
                return GetStudentEnrolledCourseStatus(requests, term, adoptionsWithBooks, listOfEbooks.ToList()).FirstOrDefault()?.CourseStatus;
            }
            catch (Exception e)
            {
                Console.WriteLine(e);
            }

            return null;
        }

        /// <summary>
        /// Batch version for many students in one term: one registration call returns every
        /// person's classes for the session, one adoption call returns every adoption for the term,
        /// and one provided-materials call covers the term; these are then split per INumber in
        /// memory. The returned requests carry their CourseStatus, and unlike the single-student
        /// path, exceptions are not caught here.
        /// </summary>
        public async Task<List<StudentEnrolledCourseStatusRequest>> GetStudentEnrolledCourseStatusAsync(string[] inumbers, string term, global::UniverseLib.Service.IUniverseServiceClient universeService, Services.IProvidedMaterialsService providedMaterialsService)
        {
            RegistrationService.IRegistrationService registrationClient = ServiceHelper.GetRegistrationServiceClient();

            Services.IAutoAccessService autoAccessService = ServiceHelper.GetAutoAccessService();

            Task<List<Services.AutoAccess.Ebook>> autoAccessEbooksTask = autoAccessService.GetEbook(term, "","","");

            AcademicSession session = GetSessionFromTerm(term, registrationClient);
            // Registrations are loaded for the whole session at once rather than per student, so a
            // large term costs one big call instead of one per INumber.
            List<PersonClass> registrations = registrationClient.GetPersonsClassesForTerm(session.Year, (RegistrationService.Session)session.Session);
            Task<List<UniverseLib.Model.Core.AdoptionWithTextbook>> adoptionsTask = universeService.GetAdoptionsWithTextbooksForTermAsync(term);

            var providedMaterialsModelRecord = await providedMaterialsService.GetProvidedMaterialsAsync(term);
            List<Services.ProvidedMaterials.ProvidedMaterialsModel> materials = providedMaterialsModelRecord.Data;

            List<UniverseLib.Model.Core.AdoptionWithTextbook> adoptions = await adoptionsTask;
            adoptions = adoptions.Where(x => x.CourseRequestItem.RequirementCode == "R").ToList();

            // A student with no registrations gets an empty course list and so an empty
            // CourseStatus; a repeated INumber in the input produces a repeated request.
            List<StudentEnrolledCourseStatusRequest> requests = inumbers.Select(x => new StudentEnrolledCourseStatusRequest
            {
                Inumber = x,
                Courses = registrations.Where(p => p.INumber == x).Select(GetCourseDataFromPersonClass).ToList(),
                ProvidedMaterials = materials.Where(m => m.Inumber == x).ToList()
            }).ToList();

            List<Services.AutoAccess.Ebook> listOfEbooks = await autoAccessEbooksTask;

            // The return value is not needed because GetStudentEnrolledCourseStatus sets
            // CourseStatus on the very request objects passed in.
            GetStudentEnrolledCourseStatus(requests, term, adoptions, listOfEbooks.ToList());

            return requests;
        }

        /// <summary>
        /// Builds one status per course in each request and sorts that course's adoptions into
        /// required, digital, missing and satisfied lists, mutating and returning the same
        /// requests. A null term becomes an empty Term on each status, while the adoption match
        /// below still compares against the original term.
        /// </summary>
        public List<StudentEnrolledCourseStatusRequest> GetStudentEnrolledCourseStatus(List<StudentEnrolledCourseStatusRequest> requests, string term, List<UniverseLib.Model.Core.AdoptionWithTextbook> adoptions, List<Services.AutoAccess.Ebook> listOfEbooks)
        {
            foreach (StudentEnrolledCourseStatusRequest request in requests)
            {
                request.CourseStatus = request.Courses.Select(m =>
                new StudentEnrolledCourseStatus
                {
                    Inumber = request.Inumber,
                    Term = term ?? "",
                    Course = m.Course,
                    Department = m.Department,
                    LastUpdated = DateTime.Now,
                    Section = m.Section,
                    IsComplete = false,
                    AllDigital = false
                }).ToList();
                foreach (var stat in request.CourseStatus)
                {
                    stat.RequiredIsbnList = new CourseMaterialCollection();
                    stat.DigitalIsbnList = new CourseMaterialCollection();
                    stat.SatisfiedIsbnList = new CourseMaterialCollection();
                    stat.MissingIsbnList = new CourseMaterialCollection();

                    // An adoption belongs to the course only when term, course, department and
                    // section all match exactly, so course data must be formatted the same way as
                    // the universe service's records.
                    List<UniverseLib.Model.Core.AdoptionWithTextbook> adoptionsWithBooks = adoptions.Where(m => m.CourseRequestItem.Term == term && m.CourseRequestItem.Course == stat.Course && m.CourseRequestItem.Dept == stat.Department && m.CourseRequestItem.Section == stat.Section).ToList();
                    // Provided materials are narrowed to this request's INumber, then their ISBNs
                    // are joined with commas for the containment check below.
                    List<Services.ProvidedMaterials.ProvidedMaterialsModel> providedMaterialsForStudent = request.ProvidedMaterials.Where(m => m.Inumber == request.Inumber).ToList();
                    string isbnListString = string.Join(",", providedMaterialsForStudent.Select(m => m.Isbn));

                    // complete stays true unless some required physical book is absent from the
                    // student's provided ISBNs.
                    bool complete = true;
                    foreach (var adoption in adoptionsWithBooks)
                    {
                        // Adoptions whose author contains NTR or whose title contains Estimated or
                        // iLearn are skipped and affect no list; these tests are case-sensitive.
                        if (!adoption.Textbook.Author.Contains("NTR") && !adoption.Textbook.Title.Contains("Estimated") && !adoption.Textbook.Title.Contains("iLearn"))
                        {
                            // Class 220 is treated as digital and tagged with that class code,
                            // before the digital-option and ebook checks run.
                            if (adoption.Textbook.NewClass == "220")
                            {
                                stat.DigitalIsbnList.Add(new CourseMaterial
                                {
                                    Isbn = adoption.Textbook.Isbn,
                                    Title = adoption.Textbook.Title,
                                    ClassCode = "220"
                                });
                            }
                            else if (!adoption.Textbook.hasDigitalOption && listOfEbooks.FirstOrDefault(x => x.Isbn == adoption.Textbook.Isbn) == null)
                            {
                                CourseMaterial textbook = new CourseMaterial
                                {
                                    Isbn = adoption.Textbook.Isbn,
                                    Title = adoption.Textbook.Title
                                };
                                // Reached only when the book has no digital option and its ISBN is
                                // absent from the auto-access ebook list, so it must be supplied
                                // physically. Example: a course with one such book and one ebook
                                // gets one required entry and one digital entry.
                                stat.RequiredIsbnList.Add(textbook);
                                //if we do not have that isbn required for this request
                                if (!isbnListString.Contains(adoption.Textbook.Isbn))
                                {
                                    // The test is a text search in the comma-joined string: with
                                    // provided ISBNs 111 and 222 the text is "111,222", and any
                                    // ISBN found inside it counts as provided. With nothing
                                    // provided the text is empty, so every required book is
                                    // missing.
                                    complete = false;
                                    stat.MissingIsbnList.Add(textbook);
                                }
                            }
                            else
                            {
                                // Books with a digital option or a matching auto-access ebook go
                                // here, without a class code.
                                stat.DigitalIsbnList.Add(new CourseMaterial
                                {
                                    Isbn = adoption.Textbook.Isbn,
                                    Title = adoption.Textbook.Title
                                });
                            }
                        }
                    }

                    // With no required physical books the course counts as all digital and
                    // complete, including a course that had no adoptions at all.
                    if (stat.RequiredIsbnList.Count == 0)
                    {
                        stat.AllDigital = true;
                        stat.IsComplete = true;
                    }
                    // Example: required books A and B with only A provided leaves B missing,
                    // complete false and IsComplete false; providing both keeps complete true and
                    // sets IsComplete.
                    if (complete)
                    {
                        stat.IsComplete = true;
                    }

                    // Every provided material of the student is listed as satisfied on every
                    // course, not only on the course that required it.
                    foreach (var providedMaterial in providedMaterialsForStudent)
                    {
                        var book = new CourseMaterial
                        {
                            Isbn = providedMaterial.Isbn,
                            Title = providedMaterial.Title,
                            Author = providedMaterial.Author
                        };
                        stat.SatisfiedIsbnList.Add(book);
                    }
                }

            }
            return requests;
        }
        #endregion

        #region BPIR
        /// <summary>
        /// Looks up by username. Faults that still carry a person record return that person flagged
        /// with the fault text, while a not-found fault or any other exception returns null. The
        /// specific fault catches must stay above the general Exception catch, which the C#
        /// compiler enforces.
        /// </summary>
        public virtual PortalPerson GetPersonByUsername(string username)
        {
            using (PersonService.PersonServiceClient personClient = ServiceHelper.GetPersonServiceClient())
            {
                try
                {
                    var person = personClient.GetPerson(new PersonService.PersonIdentifier
                    {
                        Username = username
                    });

                    return BuildPortalPerson(person);
                }
                catch (FaultException<PersonService.PersonDoesNotExistFault> dne)
                {
                    // Example: a PersonDoesNotExistFault whose detail holds a person yields a
                    // PortalPerson with hasSecurityFlag true and SecurityFlag "Person Does Not
                    // Exist"; a detail without a person yields null.
                    return BuildPortalPerson(dne.Detail.Person, "Person Does Not Exist");
                }
                catch (FaultException<PersonService.PersonDoNotGiveOutInfoFault> dnoi)
                {
                    return BuildPortalPerson(dnoi.Detail.Person, "Person Does Not Give Out Info");
                }
                catch (FaultException<PersonService.PersonBannedFromCampusFault> bfc)
                {
                    return BuildPortalPerson(bfc.Detail.Person, "Person Banned From Campus");
                }
                catch (FaultException<PersonService.PersonNotFoundFault>)
                {
                    return null;
                }
                catch (Exception)
                {
                    return null;
                }
            }
        }

        /// <summary>
        /// Reuses the one-argument mapping and only adds the flag, so a null person stays null
        /// instead of becoming a flagged empty record.
        /// </summary>
        private PortalPerson BuildPortalPerson(PersonService.Person person, string faultText)
        {
            PortalPerson portalPerson = BuildPortalPerson(person);
            if (portalPerson == null) { return null; }
            portalPerson.hasSecurityFlag = true;
            portalPerson.SecurityFlag = faultText;
            return portalPerson;
        }

        /// <summary>
        /// Copies four fields: surname, INumber, rest of name and email; the security flag keeps
        /// its default.
        /// </summary>
        private PortalPerson BuildPortalPerson(PersonService.Person person)
        {
            if (person == null) { return null; }

            return new PortalPerson
            {
                Surname = person.Surname,
                INumber = person.INumber,
                RestOfName = person.RestOfName,
                Email = person.Email
            };
        }

        /// <summary>
        /// Same fault handling as GetPersonByUsername, keyed by INumber instead of username.
        /// </summary>
        public PortalPerson GetPortalPersonByInumber(string inumber)
        {
            using (PersonService.PersonServiceClient personClient = ServiceHelper.GetPersonServiceClient())
            {
                try
                {
                    var person = personClient.GetPerson(new PersonService.PersonIdentifier
                    {
                        INumber = inumber
                    });

                    return BuildPortalPerson(person);
                }
                catch (FaultException<PersonService.PersonDoesNotExistFault> dne)
                {
                    return BuildPortalPerson(dne.Detail.Person, "Person Does Not Exist");
                }
                catch (FaultException<PersonService.PersonDoNotGiveOutInfoFault> dnoi)
                {
                    return BuildPortalPerson(dnoi.Detail.Person, "Person Does Not Give Out Info");
                }
                catch (FaultException<PersonService.PersonBannedFromCampusFault> bfc)
                {
                    return BuildPortalPerson(bfc.Detail.Person, "Person Banned From Campus");
                }
                catch (FaultException<PersonService.PersonNotFoundFault>)
                {
                    return null;
                }
                catch (Exception)
                {
                    return null;
                }
            }
        }
        /// <summary>
        /// Sends every INumber in one GetPersons call; any failure discards the whole batch and
        /// returns null rather than a partial list, and a null person in the service result maps to
        /// a null entry.
        /// </summary>
        public List<PortalPerson> GetPortalPersonsByInumber(List<string> inumbers)
        {
            var list = inumbers.Select(x => new PersonService.PersonIdentifier
            { 
                INumber = x
            }).ToList();
            using (PersonService.PersonServiceClient personClient = ServiceHelper.GetPersonServiceClient())
            {
                try
                {
                    var n =  personClient.GetPersons(list).Select(BuildPortalPerson).ToList();
                    
                    return n;
                }
                catch (Exception)
                {
                    return null;
                }
            }
        }


        /// <summary>
        /// Takes two calls because the address lookup needs the internal person id, so the INumber
        /// is resolved to that id first; only the Home address is returned.
        /// </summary>
        public PersonService.Address GetPersonHomeAddressByInumber(string inumber)
        {
            using (PersonService.PersonServiceClient personClient = ServiceHelper.GetPersonServiceClient())
            {
                var Id = personClient.GetPersonId(new PersonService.PersonIdentifier
                {
                    INumber = inumber
                });
                return personClient.GetPersonAddress(Id, PersonService.AddressType.Home);
            }
        }

        /// <summary>
        /// The student filter leaves in only the academic summary and email addresses; every other
        /// section is excluded for the requested INumbers.
        /// </summary>
        public List<PersonService.Student> GetPersonsWithAcademicSummary(List<string> inumbers)
        {
            using (PersonService.PersonServiceClient personClient = ServiceHelper.GetPersonServiceClient())
            {
                var studentFilter = new PersonService.StudentInfoFilter()
                {
                    ExcludeAcademicSummary = false,
                    ExcludeAddresses = true,
                    ExcludeEmailAddresses = false,
                    ExcludeHolds = true,
                    ExcludePersonExtension = true,
                    ExcludePhones = true,
                    ExcludePhoto = true,
                    ExcludeHighSchoolInformation = true,
                    ExcludePreviousNames = true,
                    ExcludeRelatives = true,
                    ExcludeStudentRoles = true,
                    StudentINumbers = inumbers
                };

                return personClient.GetFilteredStudents(new PersonService.PersonFilter(), studentFilter);

            }
        }
        #endregion

        #region Accounting

        /// <summary>
        /// Resolves the next session through the adoption and registration services, then asks
        /// accounting for the student's charged or current rate in that session and returns its
        /// per-credit amount.
        /// </summary>
        public virtual decimal? GetTuitionRateForNextSession(string inumber)
        {
            var term = GetNextSession();

            using (var client = ServiceHelper.GetAccountingServiceClient())
            {
                var pricePerCredit = client.GetChargedOrCurrentTuitionRateForTerm(inumber, term.SessionCode, term.Year);
                return pricePerCredit.PerCreditAmount;
            }
        }

        /// <summary>
        /// Same lookups as GetTuitionRateForNextSession, returning the bill type instead of the
        /// amount; each call repeats all the remote calls.
        /// </summary>
        public virtual string GetBillTypeForNextSession(string inumber)
        {
            var term = GetNextSession();

            using (var client = ServiceHelper.GetAccountingServiceClient())
            {
                var pricePerCredit = client.GetChargedOrCurrentTuitionRateForTerm(inumber, term.SessionCode, term.Year);
                return pricePerCredit.BillType;
            }
        }

        /// <summary>
        /// A student billed as ONLNHIGH gets null instead of an amount; any other bill type returns
        /// the per-credit amount.
        /// </summary>
        public virtual decimal? GetPerCreditTuitionRateForSession(AcademicSession session, string inumber)
        {
            using (var client = ServiceHelper.GetAccountingServiceClient())
            {
                var rate = client.GetChargedOrCurrentTuitionRateForTerm(inumber, session.SessionCode, session.Year);
                if (rate.BillType == "ONLNHIGH")
                    return null;
                return rate.PerCreditAmount;
            }
        }

        /// <summary>
        /// Returns the whole rate record, bill type and amount together, from one accounting call.
        /// </summary>
        public virtual AccountingService.TuitionRate GetTuitionRateForSession(AcademicSession session, string inumber)
        {
            using (var client = ServiceHelper.GetAccountingServiceClient())
            {
                var rate = client.GetChargedOrCurrentTuitionRateForTerm(inumber, session.SessionCode, session.Year);
                return rate;
            }
        }

        /// <summary>
        /// The year is passed separately, so the session supplies only its session code and its own
        /// Year is not used.
        /// </summary>
        public AccountingService.TuitionRate GetGeneralTuitionRateForSession(string billType, AcademicSession session, int year)
        {
            using (var client = ServiceHelper.GetAccountingServiceClient())
            {
                return client.GetTuitionRate(billType, true, session.SessionCode, year);
            }
        }
        /// <summary>
        /// Asks accounting once per bill type code for the general rate and keeps those at or below
        /// the limit, in input order. Example: rates 250, 300 and 400 with a limit of 300 keep the
        /// first two.
        /// </summary>
        public List<AccountingService.TuitionRate> GetTuitionRatesByCodesAndSessionLessThanOrEqualToRate(List<RegistrationService.Code> codes, string sessionCode, int year, decimal rate)
        {
            using (var client = ServiceHelper.GetAccountingServiceClient())
            {
                List<AccountingService.TuitionRate> rates = new List<AccountingService.TuitionRate>();
                foreach (var code in codes)
                {
                    var tuitionRate = client.GetTuitionRate(code.CodeValue, true, sessionCode, year);
                    if (tuitionRate.PerCreditAmount <= rate)
                    {
                        rates.Add(tuitionRate);
                    }
                }

                return rates;
            }
        }
        #endregion

        #region Term
        /// <summary>
        /// Chains GetNextTerm with the registration lookup: a term such as "243" from the adoption
        /// service becomes the registration system's Fall 2024 session.
        /// </summary>
        public virtual AcademicSession GetNextSession()
        {
            var term = GetNextTerm();

            using (var client = ServiceHelper.GetRegistrationServiceClient())
            {
                return GetSessionFromTerm(term, client);
            }
        }
        #endregion

        #region Registration Information
        /// <summary>
        /// Copies the registration service's enrolled-person list for the session into a new list.
        /// </summary>
        public List<string> GetAllEnrolledStudents(AcademicSession term)
        {

            using (var client = ServiceHelper.GetRegistrationServiceClient())
            {
                return client.GetEnrolledPersons(term).ToList();
            }
        }

        /// <summary>
        /// Returns the registration service's valid billing codes; their CodeValue is what
        /// GetTuitionRatesByCodesAndSessionLessThanOrEqualToRate sends to accounting.
        /// </summary>
        public List<RegistrationService.Code> GetBillTypes()
        {
            using (var client = ServiceHelper.GetRegistrationServiceClient())
            {
                return client.GetValidBillingTypes();
            }
        }
        /// <summary>
        /// No term is passed; the registration service decides which classes count as current.
        /// </summary>
        public List<PersonClass> GetCurrentClassesForStudent(string inumber)
        {
            using (var client = ServiceHelper.GetRegistrationServiceClient())
            {
                return client.GetPersonCurrentClasses(inumber).ToList();
            }
        }

        /// <summary>
        /// No session is passed; the registration service returns its academic summaries for the
        /// listed students in one call.
        /// </summary>
        public List<AcademicSummary> GetAcademicSessionsForCurrentSession(List<string> students)
        {
            using (var client = ServiceHelper.GetRegistrationServiceClient())
            {
                return client.GetPersonsAcademicSummaries(students).ToList();
            }
        }
        #endregion

        #region Shipments        
        /// <summary>
        /// The stored FedEx response is a JSON string on the shipment. Text that does not
        /// deserialize is ignored, and that case, a null shipment and a null response all give an
        /// object with CalledFedex false.
        /// </summary>
        public ShipmentFedexResponse GetFedexResponseFromShipment(Shipment shipment)
        {
            //Leave the try and the catch in this code, in case the data has not yet been changed over to the new data attribute.
            if (shipment != null && shipment.FedExResponse != null)
            {
                try
                {
                    return JsonConvert.DeserializeObject<ShipmentFedexResponse>(
                        shipment.FedExResponse);
                }
                catch { }
            }

            //catch case. if all else fails, return back a fake shipment that the system said was a failure to hit fedex.
            return new ShipmentFedexResponse { CalledFedex = false };
        }

        /// <summary>
        /// Only sets the JSON text on the in-memory shipment, so saving needs a separate call such
        /// as UpdateShipment; a null shipment or response changes nothing.
        /// </summary>
        public void UpdateFedexResponseInShipment(Shipment shipment, ShipmentFedexResponse response)
        {
            if (shipment != null && response != null)
            {
                shipment.FedExResponse = JsonConvert.SerializeObject(response);
            }
        }

        /// <summary>
        /// When a student has several addresses for the term, the most recently updated one wins;
        /// null when there are none.
        /// </summary>
        public ShippingAddress GetShippingAddressForTerm(string inumber, string term)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                ShippingAddress address = db.ShippingAddresses
                    .Where(m => m.Inumber == inumber && m.Term == term)
                    .OrderByDescending(x => x.LastUpdatedDate).FirstOrDefault();
                return address;
            }
        }

        /// <summary>
        /// Subtracts 2000 from the year and appends the session digit, so Fall 2024 gives "243";
        /// Unknown gives null, which GetAllSubsidizedStudents turns into a null result.
        /// </summary>
        public static string GetTermCodeFromAcademicSession(AcademicSession session)
        {
            int year = session.Year - 2000;

            switch (session.Session)
            {
                case Session.Fall:
                    return year + "3";
                case Session.Winter:
                    return year + "1";
                case Session.Spring:
                    return year + "2";
                case Session.Summer:
                    return year + "4";
                default:
                    return null;
            }
        }
        #endregion

        #region Students with Digital and Hard Course Materials
        /// <summary>
        /// Converts the session to a term code and loads that term's subsidized students; an
        /// unmappable session returns null rather than an empty list.
        /// </summary>
        public List<SubsidizedStudent> GetAllSubsidizedStudents(AcademicSession session)
        {
            var term = GetTermCodeFromAcademicSession(session);
            if (term == null)
            {
                return null;
            }

            return GetSubsidizedStudentsForTerm(term);
        }

        /// <summary>
        /// Loads the whole term and filters in memory. The query is lowercased; name and bill type
        /// are lowercased before comparing, but INumber and email are compared as stored, so an
        /// uppercase letter stored there never matches.
        /// </summary>
        public List<SubsidizedStudent> GetSubsidizedStudentBySearch(string query, string term)
        {
            query = query.ToLower();
            return GetSubsidizedStudentsForTerm(term)
                .Where(x => (!string.IsNullOrEmpty(x.Inumber) && x.Inumber.Contains(query)) ||
                            (!string.IsNullOrEmpty(x.EmailAddress) && x.EmailAddress.Contains(query)) ||
                            x.Name.ToLower().Contains(query) ||
                            x.BillType.ToLower().Contains(query)).ToList();
        }
        /// <summary>
        /// Passes straight through; the term is whatever the caller supplies, with no next-term
        /// lookup.
        /// </summary>
        public List<SubsidizedStudent> GetAllSubsidizedStudentsForNextTerm(string term)
        {
            return GetSubsidizedStudentsForTerm(term);
        }

        /// <summary>
        /// A student is kept when no shipping address of the term carries their INumber; each
        /// student is checked against the whole address list.
        /// </summary>
        public List<SubsidizedStudent> GetAllStudentsWithoutAddressesForNextTerm(string term)
        {
            var addresses = GetAllShippingAddressesForTerm(term);
            var allSubsidized = GetSubsidizedStudentsForTerm(term);
            return allSubsidized.Where(student => addresses.All(x => x.Inumber != student.Inumber)).ToList();
        }

        /// <summary>
        /// Reads from the separate statistics context. The term string is converted to a number,
        /// "243" becoming 243, and a non-numeric term throws; rows are filtered by term only.
        /// </summary>
        public List<StudentBookCount> GetStudentsWithPhysicalBooksMissingAddresses(string term)
        {
            using (var context = new CourseStatsModel())
            {
                int iTerm = Convert.ToInt16(term);
                var dbResults = context.StudentBookCounts.Where(p => p.Term == iTerm).ToList();
                return dbResults;
            }
        }

        /// <summary>
        /// True when any course has at least one missing physical book; an empty list gives false.
        /// </summary>
        public bool HasPhysicalBooks(List<StudentEnrolledCourseStatus> enrolledCourses)
        {
            return enrolledCourses.Where(x => x.MissingIsbnList.Count > 0).ToList().Any();
        }
        #endregion

        #region Update Subsidized Student Milestones
        /// <summary>
        /// Keeps one student's EnterAddress task in step with whether an address is still needed.
        /// The semester is checked before the student, so an unknown term is reported even for a
        /// null student. A null course-status result, which includes any failure inside the status
        /// lookup, ends the method without changes.
        /// </summary>
        public async Task UpdateStudentStatusAsync(SubsidizedStudent student, string term)
        {
            var config = await GetSemesterAsync(term);
            if (config == null)
            {
                throw new Exception("Term does not exist");
            }

            if (student == null)
            {
                throw new Exception("Student does not exist");
            }

            var enrolledCourses =
                await GetStudentEnrolledCourseStatusAsync(student.Inumber, term);
            if (enrolledCourses == null)
            {
                return;
            }

            // Physical books count only when missing, that is required and not already provided,
            // so a student whose physical books are all provided is treated as not needing an
            // address.
            bool hasPhysicalBooks = enrolledCourses.Any(x => x.MissingIsbnList.Count > 0);

            var shippingAddress = GetShippingAddressForTerm(student.Inumber, term);
            bool notFound = shippingAddress == null;

            // Compared with local time; the pull date itself counts as passed.
            bool pullDatePassed = (config.PullDate <= DateTime.Now);

            var tasks = GetTasksByInumber(student.Inumber, term);

            //Update Milestone
            if (hasPhysicalBooks && notFound)
            {
                // After the pull date, completed EnterAddress tasks are deleted for a student
                // still lacking an address, and no new task is created. Example: pull date
                // yesterday, a missing book, no address and one completed task means that task is
                // deleted.
                if (pullDatePassed)
                {
                    var completedTasks = tasks.Where(x => x.Action == "EnterAddress" && x.Term == term && x.DateCompleted != null).ToList();
                    if (completedTasks.Any())
                    {
                        DeletePortalTasks(completedTasks);
                    }
                }
                else if (!tasks.Where(x => x.Action == "EnterAddress" && x.DateCompleted == null).ToList().Any())
                {
                    // Created only before the pull date and only when no open EnterAddress task
                    // exists, so repeated runs do not add duplicates.
                    PortalTask task = new PortalTask();
                    task.Inumber = student.Inumber;
                    task.Action = "EnterAddress";
                    task.Controller = "Address";
                    task.Term = term;
                    task.Body = "You must submit a valid shipping address. The University Store will not be able to deliver your course materials if you fail to submit an address. You will be required to drop any courses you do not receive materials for.";
                    task.Subject = "Missing Required Address";
                    task.Style = null;
                    task.ButtonName = "Enter Address";
                    task.DateCreated = DateTime.Now;
                    AddPortalTask(task);
                }
            }
            else
            {
                //the address is no longer needed or has been entered, so any open "EnterAddress" tasks are completed
                var uncompletedTask = tasks.Where(x => x.Action == "EnterAddress" && x.Term == term && x.DateCompleted == null).ToList();

                // Each open task is saved separately with its own context; a failed save is logged
                // inside UpdatePortalTask and the loop continues.
                if (uncompletedTask.Any())
                {
                    foreach (var task in uncompletedTask)
                    {
                        task.DateCompleted = DateTime.Now;
                        UpdatePortalTask(task);
                    }
                }
            }
        }
        #endregion

        #region Shipments
        /// <summary>
        /// A null term returns the student's shipments from every term; the term filter is added
        /// before ToList so it runs in the database.
        /// </summary>
        public List<Shipment> GetShipmentsForInumber(string inumber, string term)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                var resultsQuery = db.Shipments.Where(x => x.Inumber == inumber);
                if (term != null)
                {
                    resultsQuery = resultsQuery.Where(x => x.Term == term);
                }

                return resultsQuery.ToList();
            }
        }

        /// <summary>
        /// Newest by creation date; null when the student has none in the term.
        /// </summary>
        public Shipment GetMostRecentShipmentForInumber(string inumber, string term)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                return db.Shipments.Where(x => x.Inumber == inumber && x.Term == term).OrderByDescending(x => x.DateCreated).FirstOrDefault();
            }
        }
        #region CRUD Folders
        /// <summary>
        /// Insert failures are logged and not rethrown, and the method returns nothing either way.
        /// </summary>
        public void AddShipment(Shipment sa)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                try
                {
                    db.Shipments.Add(sa);
                    db.SaveChanges();
                }
                catch (Exception ex)
                {
                    logger.Error(ex.Message, ex);
                }
            }
        }

        /// <summary>
        /// Marks the passed shipment Modified so every column, including the FedEx JSON, is
        /// rewritten; errors are logged and not rethrown.
        /// </summary>
        public void UpdateShipment(Shipment sa)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                try
                {
                    db.Entry(sa).State = EntityState.Modified;
                    db.SaveChanges();
                }
                catch (Exception ex)
                {
                    logger.Error(ex.Message, ex);
                }
            }
        }

        /// <summary>
        /// Looks up by primary key; null when absent, and the entity is detached once the context
        /// is disposed.
        /// </summary>
        public Shipment GetShipmentById(int ShipmentId)
        {
            using (var db = new CourseMaterialsModel())
            {
                return db.Shipments
                    .Find(ShipmentId);
            }
        }
        #endregion
        #endregion

        #region Shipping Addresses
        /// <summary>
        /// Covers all terms for the student, in no defined order.
        /// </summary>
        public List<ShippingAddress> GetShippingAddressesByInumber(string Inumber)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                var dbResults = db.ShippingAddresses.Where(x => x.Inumber == Inumber).ToList();
                return dbResults;
            }
        }

        /// <summary>
        /// Same query as GetShippingAddressForTerm: the latest LastUpdatedDate for the student and
        /// term.
        /// </summary>
        public ShippingAddress GetMostUpdatedShippingAddressByInumber(string inumber, string term)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                ShippingAddress sa = db.ShippingAddresses
                    .Where(x => x.Inumber == inumber && x.Term == term)
                    .OrderByDescending(x => x.LastUpdatedDate)
                    .FirstOrDefault();
                return sa;
            }
        }

        /// <summary>
        /// True when at least one address exists for the student and term.
        /// </summary>
        public bool HasShipppingAddress(string inumber, string term)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                var dbResults = db.ShippingAddresses.Where(x => x.Inumber == inumber && x.Term == term).FirstOrDefault();
                if (dbResults != null)
                {
                    return true;
                }

                return false;
            }
        }
        #region CRUD
        /// <summary>
        /// Insert failures are logged and not rethrown.
        /// </summary>
        public void AddShippingAddress(ShippingAddress sa)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                try
                {
                    db.ShippingAddresses.Add(sa);
                    db.SaveChanges();
                }
                catch (Exception ex)
                {
                    logger.Error(ex.Message, ex);
                }
            }
        }

        /// <summary>
        /// Loads the stored row by id and copies the listed address fields onto it, so fields not
        /// copied, such as the INumber, keep their stored values. LastUpdatedDate becomes now,
        /// which makes this row the one GetShippingAddressForTerm returns. Save errors are logged
        /// and not rethrown.
        /// </summary>
        public void UpdateShipppingAddress(ShippingAddress sa)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                GetNextTerm();

                ShippingAddress tempSa = db.ShippingAddresses.Find(sa.ShippingAddressId);

                tempSa.City = sa.City;
                tempSa.CountryCode = sa.CountryCode;
                tempSa.PhoneNumber = sa.PhoneNumber;
                tempSa.ShipName = sa.ShipName;
                tempSa.StateProvince = sa.StateProvince;
                tempSa.Street1 = sa.Street1;
                tempSa.Street2 = sa.Street2;
                tempSa.Street3 = sa.Street3;
                tempSa.Country = sa.Country;
                tempSa.Term = sa.Term;
                tempSa.LastUpdatedDate = DateTime.Now;
                tempSa.PostalCode = sa.PostalCode;

                try
                {
                    db.Entry(tempSa).State = System.Data.Entity.EntityState.Modified;
                    db.SaveChanges();
                }
                catch (Exception ex)
                {
                    logger.Error(ex.Message, ex);
                }
            }
        }

        /// <summary>
        /// Looks up by primary key; null when absent.
        /// </summary>
        public ShippingAddress GetShippingAddressById(int ShippingAddressId)
        {
            using (var db = new CourseMaterialsModel())
            {
                return db.ShippingAddresses
                    .Find(ShippingAddressId);
            }
        }
        #endregion
        #endregion

        #region Subsidized Students

        /// <summary>
        /// Every address in the term; GetAllStudentsWithoutAddressesForNextTerm checks students
        /// against this list.
        /// </summary>
        public List<ShippingAddress> GetAllShippingAddressesForTerm(string term)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                return db.ShippingAddresses.Where(x => x.Term == term).ToList();
            }
        }

        /// <summary>
        /// Covers every term; only the country code is filtered.
        /// </summary>
        public List<ShippingAddress> GetAllShippingAddressesByCountryCode(string countryCode)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                return db.ShippingAddresses.Where(x => x.CountryCode == countryCode).ToList();
            }
        }

        /// <summary>
        /// Enrollments are loaded in the same query because the context is disposed on return,
        /// after which navigation properties could no longer be loaded on demand.
        /// </summary>
        public List<SubsidizedStudent> GetSubsidizedStudentsForTerm(string term)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                return db.SubsidizedStudents.Include("Enrollments").Where(x => x.Term == term)
                    .ToList();
            }
        }

        /// <summary>
        /// Returns the first match with no ordering, so if a student has several records for a
        /// term, which one comes back is not fixed.
        /// </summary>
        public SubsidizedStudent GetSubsidizedStudent(string inumber, string term)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                return db.SubsidizedStudents.Where(x => x.Inumber == inumber && x.Term == term).FirstOrDefault();
            }
        }

        /// <summary>
        /// Searches all terms and returns the first match with no ordering, so which term's record
        /// comes back is not determined here.
        /// </summary>
        public SubsidizedStudent GetSubsidizedStudent(string inumber)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                return db.SubsidizedStudents.Where(x => x.Inumber == inumber).FirstOrDefault();
            }
        }

        /// <summary>
        /// Same query as GetSubsidizedStudentsByBillTypeAndTerm.
        /// </summary>
        public List<SubsidizedStudent> GetSubsidizedStudentsByBillType(string billType, string term)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                return db.SubsidizedStudents.Where(x => x.BillType == billType && x.Term == term).ToList();
            }
        }

        public List<SubsidizedStudent> GetSubsidizedStudentsByBillTypeAndTerm(string billType, string term)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                return db.SubsidizedStudents.Where(x => x.BillType == billType && x.Term == term).ToList();
            }
        }

        /// <summary>
        /// Loads the student by key, appends the state to its States collection and saves in the
        /// same context, so the state is inserted linked to that student; an unknown id throws.
        /// </summary>
        public void AddStudentStateToSubsidizedStudent(int subsidizedStudentId, StudentState state)
        {
            using (CourseMaterialsModel db = new CourseMaterialsModel())
            {
                var student = db.SubsidizedStudents.Find(subsidizedStudentId);
                if (student == null)
                {
                    throw new Exception("Student does not exist");
                }
                student.States.Add(state);
                db.SaveChanges();
            }
        }
        #endregion


    }
}
