/*
 * Models a stocked book whose prices, classes and dimensions are kept as strings, and derives its
 * status flags and prices on demand. The four private ISBN lists mark special catalog entries. The
 * IsDigital, IsNoTextRequired, IsEstimatedCost, IsOffCampus and IsInILearn properties call their
 * Get method on every read, so they reflect the current Isbn, Author, Title and NewClass. The
 * digital price methods and StringDecimalToDecimal parse price strings with Convert.ToDecimal, and
 * GetCalculatedWidth parses Dimensions, so those properties need numeric text.
 */
using System;
using System.Collections.Generic;
using System.Linq;

namespace Pelvenor.UniverseLib.Model.Core
{
    public class Book : IComparable<Book>, IBook
    {
        /// <summary>
        /// These entries count only toward IsNoTextRequired, while the other three lists feed both
        /// their own flag and IsNoTextRequired.
        /// </summary>
        private readonly List<string> _noTextList = new List<string>
        {
            "281000004037B",
            "281000004125B",
            "281000004224B"
        };
        private readonly List<string> _estimatedList = new List<string>
        {
            "281000004127B",
            "281000004050B"
        };
        private readonly List<string> _offCampusList = new List<string>
        {
            "281000004128B"
        };
        private readonly List<string> _inILearnList = new List<string>
        {
            "281000004126B"
        };
        public string Isbn { get; set; }
        public string UsedIsbn { get; set; }
        public string Title { get; set; }
        public string Edition { get; set; } 
        public string Author { get; set; }
        public string Publisher { get; set; }
        public string PublisherName { get; set; }
        public decimal DigitalPrice { get; set; }
        public bool HasDigital { get; set; }
        /// <summary>
        /// There is no caching, so changing Isbn, Author, Title or NewClass changes these results
        /// at once.
        /// </summary>
        public bool IsDigital { get { return GetIsDigital(); } }
        public bool IsNoTextRequired { get { return GetIsNoTextRequired(); } }
        public bool IsEstimatedCost { get { return GetIsEstimated(); } }
        public bool IsOffCampus { get { return GetIsOffCampus(); } }
        public bool IsInILearn { get { return GetIsInILearn(); } }
        public string Binding { get; set; }
        public string BookComments { get; set; }
        public string CourseComments { get; set; }
        public string NewPrice { get; set; }
        public string NewClass { get; set; }
        public string UsedClass { get; set; }
        public string UsedPrice { get; set; }
        public string NewCost { get; set; }
        public string UsedCost { get; set; }
        public DateTime? LastCostUpdatedDate { get; set; }
        public string NewRentalPrice { get; set; }
        public string UsedRentalPrice { get; set; }
        public string RequestFlag { get; set; }
        public string Instructor { get; set; }
        public string Section { get; set; }
        public string EBook { get; set; }
        public string EbookParent { get; set; }
        public List<string> Courses { get; set; }
        public string Course { get; set; }
        public string Rentable { get; set; }
        public string Dimensions { get; set; }
        public string Weight { get; set; }
        public int OnHandNewStock { get; set; }
        public int OnHandUsedStock { get; set; }
        public int TotalStock { get; set; }

        public Book()
        {

        }
        public Book(string isbn)
        {
            Isbn = isbn;
        }
        /// <summary>
        /// Joins the fields with single spaces, and null fields add nothing. It is declared without
        /// override, so it runs only through a Book-typed reference, not through object.
        /// </summary>
        public string ToString()
        {
            return Isbn + " " + Title + " " + Author + " " + Publisher + " " + Binding + " " + BookComments;
        }
        /// <summary>
        /// Uses the same field order as ToString() with the given separator, so '|' gives
        /// Isbn|Title|Author|Publisher|Binding|BookComments.
        /// </summary>
        public string ToString(char delim)
        {
            return Isbn + delim + Title + delim + Author + delim + Publisher + delim + Binding + delim + BookComments;
        }

        /// <summary>
        /// Orders books by ISBN using an ordinal string comparison; equal ISBNs compare as 0.
        /// </summary>
        public int CompareTo(Book that)
        {
            // A null that throws NullReferenceException here. Two null ISBNs compare as 0, and
            // CompareOrdinal places a null Isbn before any non-null one.
            if (string.Equals(Isbn, that.Isbn))
            {
                return 0;
            }
            return string.CompareOrdinal(Isbn, that.Isbn);
        }
        /// <summary>
        /// Delegates to a.CompareTo(b), so a null a throws and the result matches CompareTo.
        /// </summary>
        public int Compare(Book a, Book b)
        {
            return a.CompareTo(b);
        }
        public bool GetIsNoTextRequired()
        {
            // Rebuilds the union of all four lists on each call, so estimated, in-ILearn and
            // off-campus ISBNs also count as no text required.
            var allNoTextItems = new List<string>();
            allNoTextItems.AddRange(_noTextList);
            allNoTextItems.AddRange(_estimatedList);
            allNoTextItems.AddRange(_inILearnList);
            allNoTextItems.AddRange(_offCampusList);
            if (allNoTextItems.Contains(Isbn))
            {
                return true;
            }
            // The author check ignores case, so "NTR" and "Ntr" both match, and a null Author
            // skips the check.
            if (Author != null && Author.ToLower().Equals("ntr"))
            {
                return true;
            }
            return false;
        }
        public bool GetIsEstimated()
        {
            return _estimatedList.Contains(Isbn);
        }
        public bool GetIsInILearn()
        {
            return _inILearnList.Contains(Isbn);
        }
        public bool GetIsOffCampus()
        {
            return _offCampusList.Contains(Isbn);
        }
        /// <summary>
        /// True for the listed new class codes or a title containing CARD, ETEXT or CONNECT; a null
        /// Title counts as empty.
        /// </summary>
        public bool GetIsDigital()
        {
            // NewClass must equal one of these codes exactly, so null or a padded value such as "
            // 205" does not match.
            var textExpressClassCodes = new[] { "205", "220", "206", "207" };
            var title = (Title ?? string.Empty).ToUpper();
            if (textExpressClassCodes.Contains(NewClass) || title.Contains("CARD") || title.Contains("ETEXT") || title.Contains("CONNECT"))
            {
                return true;
            }
            return false;
        }
        public decimal GetDigitalDomesticPrice()
        {
            // All four strings are converted before the HasDigital check, so a non-numeric price
            // throws FormatException even when DigitalPrice would be returned. Each price is
            // scaled by 0.1, and a null or empty string yields 0.
            var uRental = string.IsNullOrEmpty(UsedRentalPrice) ? 0 : Convert.ToDecimal(UsedRentalPrice) * (decimal)0.1;
            var nRental = string.IsNullOrEmpty(NewRentalPrice) ? 0 : Convert.ToDecimal(NewRentalPrice) * (decimal)0.1;
            var uExtend = string.IsNullOrEmpty(UsedPrice) ? 0 : Convert.ToDecimal(UsedPrice) * (decimal)0.1;
            var nExtend = string.IsNullOrEmpty(NewPrice) ? 0 : Convert.ToDecimal(NewPrice) * (decimal)0.1;

            // Priority order is DigitalPrice when HasDigital, then used rental, new rental, used
            // price and new price, each taken only if positive. For example, with HasDigital
            // false, UsedRentalPrice empty and NewRentalPrice "45.00", the result is 4.5.
            if (HasDigital)
            {
                return DigitalPrice;
            }
            if (uRental > 0)
            {
                return uRental;
            }
            if (nRental > 0)
            {
                return nRental;
            }
            if (uExtend > 0)
            {
                return uExtend;
            }
            if (nExtend > 0)
            {
                return nExtend;
            }
            return 0;
        }
        public decimal GetDigitalInternationalPrice()
        {
            // Follows the domestic price but skips the rental prices: DigitalPrice when
            // HasDigital, else a positive tenth of UsedPrice, then of NewPrice, else 0. For
            // example, an empty UsedPrice and NewPrice "80" give 8.
            var uExtend = (string.IsNullOrEmpty(UsedPrice) ? 0 : Convert.ToDecimal(UsedPrice) * (decimal)0.1);
            var nExtend = (string.IsNullOrEmpty(NewPrice) ? 0 : Convert.ToDecimal(NewPrice) * (decimal)0.1);

            if (HasDigital)
            {
                return DigitalPrice;
            }
            if (uExtend > 0)
            {
                return uExtend;
            }
            if (nExtend > 0)
            {
                return nExtend;
            }
            return 0;
        }
        public decimal StringDecimalToDecimal(string value)
        {
            if (string.IsNullOrEmpty(value))
            {
                return 0;
            }
            // Reads the string as hundredths, so "1999" gives 19.99. A non-numeric value throws
            // FormatException, while null or empty gives 0.
            var dValue = Convert.ToDecimal(value) * (decimal)0.01;
            return dValue;
        }
        public double GetCalculatedWidth()
        {
            if (string.IsNullOrEmpty(Dimensions))
            {
                return 1;
            }

            try
            {
                // Expects integer parts split on lowercase x, so "850x1100x125" picks 125 and
                // returns 1.25. An uppercase X, decimals or blank parts make int.Parse throw,
                // which returns 1, as an empty Dimensions does.
                var dimensionParts = Dimensions.Split('x');
                var smallestDimension = dimensionParts.Select(int.Parse).Min();
                return (double)smallestDimension / 100;
            }
            catch (Exception)
            {
                return 1;
            }

        }
    }
}
