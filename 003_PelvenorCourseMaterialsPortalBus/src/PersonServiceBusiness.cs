/*
 * Maps people from the person service client into PortalPerson objects. Single lookups by username
 * or by I-number handle service faults that carry a Person. They turn such a fault into a
 * PortalPerson whose security flag is set and whose flag text names the fault. They return null
 * for a not-found fault or any other exception. The batch lookup, home address and academic
 * summary calls pass results through with less handling, as noted on each.
 */
using Pelvenor.CourseMaterialsPortal.Business.Model;
using Pelvenor.CourseMaterialsPortal.Business.PersonService;
using System;
using System.Collections.Generic;
using System.Linq;
using System.Threading.Tasks;

namespace Pelvenor.CourseMaterialsPortal.Business
{
    public class PersonServiceBusiness
    {
        /// <summary>
        /// Supplied through the constructor and used by every method; it is not checked for null.
        /// </summary>
        private readonly PersonServiceClient _personServiceClient;

        public PersonServiceBusiness(PersonServiceClient personServiceClient)
        {
            _personServiceClient = personServiceClient;
        }

        /// <summary>
        /// Virtual, so a subclass can replace the lookup. The specific fault catches must come
        /// before the general Exception catch; C# rejects the code if they are reordered.
        /// </summary>
        public virtual PortalPerson GetPersonByUsername(string username)
        {
            try
            {
                var person = _personServiceClient.GetPerson(new PersonIdentifier { Username = username });
                return BuildPortalPerson(person);

            }
            catch (System.ServiceModel.FaultException<PersonDoesNotExistFault> e)
            {
                return BuildPortalPerson(e.Detail.Person, "Person Does Not Exist");
            }
            catch (System.ServiceModel.FaultException<PersonDoNotGiveOutInfoFault> e)
            {
                return BuildPortalPerson(e.Detail.Person, "Person Does Not Give Out Info");
            }
            catch (System.ServiceModel.FaultException<PersonBannedFromCampusFault> e)
            {
                return BuildPortalPerson(e.Detail.Person, "Person Banned From Campus");
            }
            catch (System.ServiceModel.FaultException<PersonNotFoundFault>)
            {
                return null;
            }
            catch (Exception)
            {
                return null;
            }
        }

        /// <summary>
        /// Adds the fault text to a basic PortalPerson, and a fault with no Person still gives
        /// null. For example, a PersonBannedFromCampusFault yields hasSecurityFlag true and
        /// SecurityFlag "Person Banned From Campus".
        /// </summary>
        private PortalPerson BuildPortalPerson(Person person, string faultText)
        {
            var portalPerson = BuildPortalPerson(person);
            if (portalPerson == null)
            {
                return null;
            }
            portalPerson.hasSecurityFlag = true;
            portalPerson.SecurityFlag = faultText;

            return portalPerson;
        }

        /// <summary>
        /// Copies only surname, I-number, rest of name and email; every other PortalPerson field
        /// keeps its default.
        /// </summary>
        private PortalPerson BuildPortalPerson(Person person)
        {
            if (person == null)
            {
                return null;
            }
            return new PortalPerson()
            {
                Surname = person.Surname,
                INumber = person.INumber,
                RestOfName = person.RestOfName,
                Email = person.Email,
            };
        }

        /// <summary>
        /// Uses the same fault mapping as GetPersonByUsername, keyed by I-number instead.
        /// </summary>
        public PortalPerson GetPortalPersonByInumber(string inumber)
        {
            try
            {
                return BuildPortalPerson(_personServiceClient.GetPerson(new PersonIdentifier { INumber = inumber }));
            }
            catch (System.ServiceModel.FaultException<PersonDoesNotExistFault> e)
            {
                return BuildPortalPerson(e.Detail.Person, "Person Does Not Exist");
            }
            catch (System.ServiceModel.FaultException<PersonDoNotGiveOutInfoFault> e)
            {
                return BuildPortalPerson(e.Detail.Person, "Person Does Not Give Out Info");
            }
            catch (System.ServiceModel.FaultException<PersonBannedFromCampusFault> e)
            {
                return BuildPortalPerson(e.Detail.Person, "Person Banned From Campus");
            }
            catch (System.ServiceModel.FaultException<PersonNotFoundFault>)
            {
                return null;
            }
            catch (Exception)
            {
                return null;
            }
        }

        /// <summary>
        /// Any exception, faults included, makes the whole result null, and people returned here
        /// never get a security flag. A null list throws from Select before the try is reached.
        /// </summary>
        public List<PortalPerson> GetPortalPersonsByInumber(List<string> inumbers)
        {
            var idents = inumbers.Select(x => new PersonIdentifier { INumber = x }).ToList();
            try
            {
                return _personServiceClient.GetPersons(idents).Select(BuildPortalPerson).ToList();
            }
            catch (Exception)
            {
                return null;
            }
        }

        /// <summary>
        /// Makes two service calls in order: it resolves the I-number to an ID, then reads the home
        /// address for that ID. Neither call is wrapped, so faults reach the caller.
        /// </summary>
        public PersonService.Address GetPersonHomeAddressByInumber(string inumber)
        {
            var id = _personServiceClient.GetPersonId(new PersonIdentifier { INumber = inumber });
            return _personServiceClient.GetPersonAddress(id, AddressType.Home);
        }

        /// <summary>
        /// Requests only the academic summary and email addresses of the listed students; every
        /// other section is excluded. Exceptions propagate to the caller.
        /// </summary>
        public async Task<List<Student>> GetPersonsWithAcademicSummaryAsync(List<string> inumbers)
        {
            var studentFilter = new StudentInfoFilter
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
                StudentINumbers = inumbers,
            };
            return await _personServiceClient.GetFilteredStudentsAsync(new PersonFilter(), studentFilter);
        }
    }
}
