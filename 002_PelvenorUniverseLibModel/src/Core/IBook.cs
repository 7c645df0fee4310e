/*
 * Contract for a catalog book that covers identifiers, descriptive text, prices, costs, rental
 * prices, stock counts and course links, plus comparison and formatting methods. Prices and costs
 * are strings, so implementations parse them before doing arithmetic, while the stock counts are
 * ints.
 */
using System;
using System.Collections.Generic;

namespace Pelvenor.UniverseLib.Model.Core
{
    public interface IBook
    {
        string Isbn { get; set; }
        string UsedIsbn { get; set; }
        string Title { get; set; }
        string Author { get; set; }
        string Publisher { get; set; }
        string Binding { get; set; }
        string BookComments { get; set; }
        string CourseComments { get; set; }
        string NewPrice { get; set; }
        string NewClass { get; set; }
        string UsedClass { get; set; }
        string UsedPrice { get; set; }
        string NewCost { get; set; }
        string UsedCost { get; set; }
        DateTime? LastCostUpdatedDate { get; set; }
        string NewRentalPrice { get; set; }
        string UsedRentalPrice { get; set; }
        string RequestFlag { get; set; }
        string Instructor { get; set; }
        string Section { get; set; }
        string EBook { get; set; }
        List<string> Courses { get; set; }
        string Course { get; set; }
        string Rentable { get; set; }
        /// <summary>
        /// The three measurements share one string, so callers split it themselves.
        /// </summary>
        string Dimensions { get; set; } // "Width (in cm), Height (in cm), Depth (in cm)""
        string Weight { get; set; } // in grams
        int OnHandNewStock { get; set; }
        int OnHandUsedStock { get; set; }
        int TotalStock { get; set; }


        double GetCalculatedWidth(); // For calculating the width of a book by the depth divided by the available space

        string ToString();

        string ToString(char delim);

        /// <summary>
        /// CompareTo and Compare take the concrete Book type, not IBook, so comparisons depend on
        /// that class.
        /// </summary>
        int CompareTo(Book that);

        int Compare(Book a, Book b);
    }
}
