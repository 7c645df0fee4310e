/*
 * Holds the relative API paths that EllaBexRequest appends to its base address.
 */
namespace Pelvenor.CourseMaterialsPortal.Business.EllaBex
{
    public class EllaBexRequestEndPoint
    {
        //Auth
        public static string Auth = "auth/loginadmin";

        //Tickets
        public static string Tickets = "tickets";

        //People
        public static string People = "people";
    }
}
