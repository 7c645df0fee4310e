/*
 * Pins the price, flag, identifier and mapping rules of the Universe model types with fixed
 * inputs; no test here uses the database or a server. Book takes its prices as strings, while the
 * Textbook inside an adoption takes decimals. The two classes order their price fallbacks
 * differently, as the theories below spell out case by case. The last class reads a charge
 * response through Refit's serializer.
 */
using Pelvenor.UniverseLib.Model.Api;
using Pelvenor.UniverseLib.Model.Core;

namespace Backend.Tests;

// Book prices and flags (002 Core/Book.cs).
public class UniverseModelBookTests
{
    [Fact]
    public void BookGivesDigitalPricesAndFlags()
    {
        var book = new Book("9780000000001")
        {
            Title = "Biology", Author = "Smith", NewClass = "100",
            NewPrice = "80", UsedPrice = "60", UsedRentalPrice = "45",
        };
        // Domestic takes 10% of the first positive price: used rental 45 gives 4.5. International
        // skips rentals, so used 60 gives 6.
        Assert.Equal(4.5m, book.GetDigitalDomesticPrice());
        Assert.Equal(6m, book.GetDigitalInternationalPrice());
        Assert.False(book.IsDigital);
        Assert.False(book.IsNoTextRequired);
    }

    /// <summary>
    /// Row one: used rental "0" is not positive, so new rental "30" gives 3.0. Empty strings fall
    /// through the same way to 20 or 10. All null gives 0.
    /// </summary>
    [Theory]
    [InlineData("0", "30", "20", "10", 3.0)]
    [InlineData("", "", "20", "10", 2.0)]
    [InlineData("", "", "", "10", 1.0)]
    [InlineData(null, null, null, null, 0.0)]
    public void DomesticPriceIsTenPercentOfFirstPositiveOfRentalsThenSales(
        string usedRental, string newRental, string used, string @new, double expected)
    {
        var book = new Book { UsedRentalPrice = usedRental, NewRentalPrice = newRental, UsedPrice = used, NewPrice = @new };
        Assert.Equal((decimal)expected, book.GetDigitalDomesticPrice());
    }

    [Theory]
    [InlineData("", "10", 1.0)]
    [InlineData("", "", 0.0)]
    public void InternationalPriceSkipsRentals(string used, string @new, double expected)
    {
        // The rentals are set but ignored. An empty used price falls to new "10", giving 1.0, and
        // with both empty the result is 0.
        var book = new Book { UsedRentalPrice = "45", NewRentalPrice = "30", UsedPrice = used, NewPrice = @new };
        Assert.Equal((decimal)expected, book.GetDigitalInternationalPrice());
    }

    [Fact]
    public void DigitalPriceWinsWhenBookHasDigital()
    {
        // With HasDigital set, DigitalPrice is returned unchanged for both prices, not cut to 10%,
        // whatever the other prices are.
        var book = new Book { HasDigital = true, DigitalPrice = 7.25m, UsedRentalPrice = "45", UsedPrice = "20" };
        Assert.Equal(7.25m, book.GetDigitalDomesticPrice());
        Assert.Equal(7.25m, book.GetDigitalInternationalPrice());
    }

    [Fact]
    public void StringDecimalIsReadAsHundredths()
    {
        var book = new Book();
        // "1999" reads as 19.99, and null gives 0 instead of throwing.
        Assert.Equal(19.99m, book.StringDecimalToDecimal("1999"));
        Assert.Equal(0m, book.StringDecimalToDecimal(null));
    }

    /// <summary>
    /// "850x600x120" takes its smallest part, 120, over 100, giving 1.2. An empty string and the
    /// two-part "8.5x6" both give 1.0. The assert compares to 10 decimal places.
    /// </summary>
    [Theory]
    [InlineData("850x600x120", 1.2)]
    [InlineData("", 1.0)]
    [InlineData("8.5x6", 1.0)]
    public void CalculatedWidthIsSmallestDimensionOverHundred(string dimensions, double expected)
    {
        Assert.Equal(expected, new Book { Dimensions = dimensions }.GetCalculatedWidth(), 10);
    }

    /// <summary>
    /// With author "Smith", no-text comes from the ISBN alone. Each ISBN also sets at most one of
    /// the three flags, and the first sets none.
    /// </summary>
    [Theory]
    [InlineData("281000004037B", false, false, false)]
    [InlineData("281000004050B", true, false, false)]
    [InlineData("281000004128B", false, true, false)]
    [InlineData("281000004126B", false, false, true)]
    public void PlaceholderIsbnsSetTheirFlagAndNoTextRequired(string isbn, bool estimated, bool offCampus, bool inILearn)
    {
        var book = new Book(isbn) { Author = "Smith" };
        Assert.True(book.IsNoTextRequired);
        Assert.Equal(estimated, book.IsEstimatedCost);
        Assert.Equal(offCampus, book.IsOffCampus);
        Assert.Equal(inILearn, book.IsInILearn);
    }

    [Fact]
    public void NtrAuthorInAnyCaseMeansNoTextRequired()
    {
        // "Ntr" in mixed case still counts as the NTR author.
        Assert.True(new Book("9780000000001") { Author = "Ntr" }.IsNoTextRequired);
    }

    /// <summary>
    /// Class "207" alone makes a book digital. Under class "100", the title words "Access Card",
    /// "eText" or "Connect Plus" do.
    /// </summary>
    [Theory]
    [InlineData("207", "Biology")]
    [InlineData("100", "Access Card")]
    [InlineData("100", "Biology eText")]
    [InlineData("100", "Connect Plus")]
    public void DigitalByTextExpressClassOrTitleWord(string newClass, string title)
    {
        Assert.True(new Book { NewClass = newClass, Title = title }.IsDigital);
    }

    [Fact]
    public void BooksSortByIsbn()
    {
        var books = new List<Book> { new("9780000000003"), new("9780000000001"), new("9780000000002") };
        // Sort with no comparer uses Book's own comparison, which is expected to order by ISBN.
        books.Sort();
        Assert.Equal(new[] { "9780000000001", "9780000000002", "9780000000003" }, books.Select(b => b.Isbn));
    }

    [Fact]
    public void BookWithOnlyAnIsbnIsSerialized()
    {
        // The computed flags serialize as false on a book whose other fields are all null, so
        // their getters must not throw there.
        var json = System.Text.Json.JsonSerializer.Serialize(new Book("9780000000001"));
        Assert.Contains("\"IsDigital\":false", json);
        Assert.Contains("\"IsNoTextRequired\":false", json);
    }
}

// AdoptionsWithTextbookMetadata (002 Api/).
public class UniverseModelAdoptionTests
{
    /// <summary>
    /// ExtraCost on the course request item is what Estimated reports.
    /// </summary>
    private static AdoptionsWithTextbookMetadata Meta(Textbook textbook, decimal extraCost = 0) =>
        new(new AdoptionWithTextbook { CourseRequestItem = new CourseRequestItem { ExtraCost = extraCost }, Textbook = textbook });

    /// <summary>
    /// The non-NTR author and title keep the marker flags false, so only prices vary.
    /// </summary>
    private static Textbook Priced(double digital, double usedRental, double newRental, double used, double @new) => new()
    {
        Author = "Smith", Title = "Biology", DigitalPrice = (decimal)digital, UsedRentalPrice = (decimal)usedRental,
        NewRentalPrice = (decimal)newRental, UsedPrice = (decimal)used, NewPrice = (decimal)@new,
    };

    [Fact]
    public void AdoptionGivesPricesAvailabilityAndFlags()
    {
        // Digital is 0, so domestic falls to used rental 45, and international skips rentals and
        // takes used 60. AvailableNew follows the positive new price and AvailableDigital the zero
        // digital price.
        var meta = Meta(Priced(0, 45, 0, 60, 80), 12.5m);
        Assert.Equal(45m, meta.DigitalDomestic);
        Assert.Equal(60m, meta.DigitalInternational);
        Assert.Equal(12.5m, meta.Estimated);
        Assert.True(meta.AvailableNew);
        Assert.False(meta.AvailableDigital);
        Assert.False(meta.NoTextRequired);
    }

    /// <summary>
    /// Domestic tries digital, then used rental, then new rental, then the international value. Row
    /// three has both rentals at 0, so it ends on used 60.
    /// </summary>
    [Theory]
    [InlineData(30, 45, 40, 60, 80, 30)]
    [InlineData(0, 0, 40, 60, 80, 40)]
    [InlineData(0, 0, 0, 60, 80, 60)]
    public void DomesticFallsBackDigitalUsedRentalNewRentalThenInternational(
        double digital, double usedRental, double newRental, double used, double @new, double expected)
    {
        Assert.Equal((decimal)expected, Meta(Priced(digital, usedRental, newRental, used, @new)).DigitalDomestic);
    }

    /// <summary>
    /// International tries digital, then used, then new, and ignores the rentals set to 45 and 40.
    /// All zero gives 0.
    /// </summary>
    [Theory]
    [InlineData(30, 60, 80, 30)]
    [InlineData(0, 0, 80, 80)]
    [InlineData(0, 0, 0, 0)]
    public void InternationalFallsBackDigitalUsedThenNewIgnoringRentals(double digital, double used, double @new, double expected)
    {
        Assert.Equal((decimal)expected, Meta(Priced(digital, 45, 40, used, @new)).DigitalInternational);
    }

    [Theory]
    [InlineData(0)]
    [InlineData(1)]
    [InlineData(2)]
    [InlineData(3)]
    [InlineData(4)]
    public void EachAvailabilityFollowsOnlyItsOwnPrice(int priced)
    {
        // An unpriced slot gets -1, so negatives must count as unavailable. The flags array
        // follows Priced's argument order, and each flag must be true only for its own slot.
        double P(int i) => i == priced ? 10 : -1;
        var meta = Meta(Priced(P(0), P(1), P(2), P(3), P(4)));
        bool[] available = { meta.AvailableDigital, meta.AvailableRentUsed, meta.AvailableRentNew, meta.AvailableUsed, meta.AvailableNew };
        Assert.Equal(Enumerable.Range(0, 5).Select(i => i == priced), available);
    }

    /// <summary>
    /// The author is trimmed (" NTR " counts), and each flag needs its own title phrase. NTR with
    /// any other title sets nothing.
    /// </summary>
    [Theory]
    [InlineData(" NTR ", "NO TEXT REQUIRED", true, false, false)]
    [InlineData("NTR", "SEE CONTENT IN I-LEARN", false, true, false)]
    [InlineData("NTR", "OFF CAMPUS MATERIALS", false, false, true)]
    [InlineData("NTR", "BIOLOGY", false, false, false)]
    public void MarkerFlagsNeedNtrAuthorAndTitlePhrase(string author, string title, bool noText, bool inIlearn, bool offCampus)
    {
        var meta = Meta(new Textbook { Author = author, Title = title });
        Assert.Equal(noText, meta.NoTextRequired);
        Assert.Equal(inIlearn, meta.InIlearn);
        Assert.Equal(offCampus, meta.OffCampus);
    }
}

// Course identifiers (Core/CourseModel.cs, Api/CourseIdentifierRequest.cs).
public class UniverseModelCourseIdentifierTests
{
    [Fact]
    public void RequestBecomesIdentifierWithCrfAndRatexId()
    {
        // The CRF pads section "3" to "03". The Ratex form puts "RIC" after the term and keeps "3"
        // unpadded.
        var id = new CourseIdentifierRequest { Term = "202501", Dept = "MATH", Course = "112", Section = "3" }.ToCourseIdentifier();
        Assert.Equal("202501.MATH.112.03", id.ToCrf());
        Assert.Equal("202501.RIC.MATH.112.3", id.ToRatexIdentifier());
    }

    [Fact]
    public void CrfLeavesTwoDigitSectionAsIs()
    {
        Assert.Equal("202501.MATH.112.12", new CourseModel { Term = "202501", Dept = "MATH", Course = "112", Section = "12" }.ToCrf());
    }
}

// AutoAccessChargeResponse mapping (Api/AutoAccessChargeResponse.cs).
public class UniverseModelAutoAccessTests
{
    [Fact]
    public void ChargedSaleMapsIntoResponse()
    {
        // A double total of 12.3 must map to the decimal 12.3m.
        var pos = new PointOfSaleServiceModel
        {
            VstId = "VST-9", TransactionTotal = 12.3,
            PointOfSale = new PointOfSaleModel { StudentReferenceNumber = "123456789", ChargeAccount = "AR-77" },
        };
        var response = new AutoAccessChargeResponse();
        response.AccountsCharged.Add(new AccountChargeResult(pos));

        var result = Assert.Single(response.AccountsCharged);
        Assert.Equal("123456789", result.INumber);
        Assert.Equal("AR-77", result.AccountCharged);
        Assert.Equal("VST-9", result.PosVstId);
        Assert.Equal(12.3m, result.Total);
    }

    [Fact]
    public async Task ChargeResponseIsReadByTheClientsSerializer()
    {
        // The camelCase names must bind to the PascalCase properties, and the integer 30 must read
        // as 30m.
        var json = "{\"accountsCharged\":[{\"iNumber\":\"111111111\",\"accountCharged\":\"AR-1\",\"posVstId\":\"VST-1\",\"total\":12.5}," +
            "{\"iNumber\":\"222222222\",\"accountCharged\":\"AR-2\",\"posVstId\":\"VST-2\",\"total\":30}],\"failedAccounts\":[],\"skippedAccounts\":[]}";
        // A new RefitSettings carries the content serializer a Refit client uses when none is
        // configured.
        var response = await new Refit.RefitSettings().ContentSerializer.FromHttpContentAsync<AutoAccessChargeResponse>(new StringContent(json));

        Assert.Equal(new[] { ("111111111", "AR-1", "VST-1", 12.5m), ("222222222", "AR-2", "VST-2", 30m) },
            response.AccountsCharged.Select(a => (a.INumber, a.AccountCharged, a.PosVstId, a.Total)));
    }
}
