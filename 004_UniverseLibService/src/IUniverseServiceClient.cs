using System;
using System.CodeDom.Compiler;
using System.Collections.Generic;
using System.Threading.Tasks;
using Pelvenor.UniverseLib.Model.Core;
using Pelvenor.UniverseLib.Model.Core.Transactions;
using Pelvenor.UniverseLib.Model.Api;
using Pelvenor.UniverseLib.Model.Core.Ebook;
using Refit;

namespace UniverseLib.Service;

/// <summary>
/// Interface of client for accessing Universe API
/// </summary>
[Headers("Authorization: Bearer")]
public interface IUniverseServiceClient
{
    #region Accounts

    /// <summary>
    /// Gets the accounts model
    /// </summary>
    /// <returns><see cref="AccountNumbersModel"/></returns>
    [Get("/accounts")]
    Task<AccountNumbersModel> GetAccountNumbersAsync();

    #endregion

    #region Textbooks

    /// <summary>
    /// Gets a list of textbooks associated with the provided isbn.
    /// </summary>
    /// <returns>a Task containing <see cref="List{Textbook}"/></returns>
    [Get("/textbook/{isbn}")]
    Task<List<Textbook>> GetTextbookAsync(string isbn);

    /// <summary>
    /// Gets the textbook with the provided isbn as a <see cref="Book"/>.
    /// </summary>
    /// <param name="isbn"></param>
    /// <returns></returns>
    [Get("/textbook/as-book/{isbn}")]
    Task<Book> GetTextbookAsBookAsync(string isbn);

    /// <summary>
    /// ISBNs go in the request body, not the URL, so a long list is not limited by URL length.
    /// Returns the Textbook records for every ISBN sent.
    /// </summary>
    [Post("/textbook")]
    Task<List<Textbook>> GetTextbooksAsync([Body] List<string> isbns);
    
    /// <summary>
    /// Like GetTextbooksAsync, but the response is mapped to Book. The ISBNs travel in the body for
    /// the same reason.
    /// </summary>
    [Post("/textbook/as-books")]
    Task<List<Book>> GetTextbooksAsBooksAsync([Body] List<string> isbns);

    /// <summary>
    /// Get all textbooks in a particular semester.
    /// </summary>
    /// <param name="term">term to search</param>
    /// <returns>Textbooks in the provided semester.</returns>
    [Get("/textbook/term/{term}")]
    Task<IEnumerable<Textbook>> GetTextBooksByTermAsync(string term);
    
    /// <summary>
    /// Gets all of the textbooks in the TBM that pertain to a particular classcode for any term.
    /// </summary>
    /// <param name="classcode">Adoptions with this classcode</param>
    [Get("/textbook/classcode/{classcode}")]
    Task<IEnumerable<Textbook>> GetAdoptionsWithClassCodeAsync(int classcode);
    
    /// <summary>
    /// Gets all textbooks from TBM that were updated after the date provided.
    /// Date must follow this format 2021-06-15T20:52:59.000-0600 because that is
    /// what TBM has as the format.
    ///
    /// Note: this method is very similar to GetTextbooksUpdatedStoreAfterDateAsync except that it includes a full
    /// join for adoptions
    /// </summary>
    /// <param name="date"></param>
    /// <returns></returns>
    [Get("/textbook/updated/{date}")]
    Task<List<Textbook>> GetTextbooksUpdatedAfterDateAsync(DateTime date);

    /// <summary>
    /// The date is written straight after "store" in the same path segment, so the URL ends with
    /// "store" followed by the formatted date. Compare GetTextbooksUpdatedAfterDateAsync, whose
    /// summary gives the date format the service expects.
    /// </summary>
    [Get("/textbook/updated/store{date}")]
    Task<List<Textbook>> GetTextbooksUpdatedStoreAfterDateAsync(DateTime date);

    /// <summary>
    /// Gets all textbooks with a current stock greater than the provided stock level.
    /// </summary>
    /// <returns></returns>
    [Get("/textbook/stock/{stockLevel}")]
    Task<List<Textbook>> GetTextbooksWithStockLevelGreaterThanAsync(int stockLevel);

    /// <summary>
    /// Gets all textbooks associated with a particular classcode.
    /// </summary>
    /// <param name="classcode"></param>
    /// <returns></returns>
    [Get("/textbook/classcode/{classcode}")]
    Task<List<Textbook>> GetTextbooksWithClassCodeAsync(string classcode);

    /// <summary>
    /// Returns the digital textbooks for a term across all vendors.
    /// </summary>
    [Get("/textbook/digital/{term}")]
    Task<List<Textbook>> GetTextbooksThatAreDigitalAsync(string term);

    /// <summary>
    /// Narrows the digital lookup to one vendor within the term.
    /// </summary>
    [Get("/textbook/digital/{term}/{vendor}")]
    Task<List<Textbook>> GetTextbooksThatAreDigitalForVendorAsync(string term, string vendor);

    /// <summary>
    /// The route has no {term} placeholder, so Refit sends term as a query-string parameter on this
    /// GET.
    /// </summary>
    [Get("/textbook/rebuild-tx-cxsf")]
    Task<CoSxrfModel> RebuildTxCxsfAsync(string term);

    #endregion

    #region Transactions

    /// <summary>
    /// Get a <see cref="Transaction"/> for a given ID.
    /// </summary>
    /// <param name="transactionid">Id of <see cref="Transaction"/></param>
    /// <returns>
    ///     <see cref="Transaction"/> containing the one transaction with the associated id.
    /// </returns>
    [Get("/transaction/{transactionid}")]
    Task<Transaction> GetTransactionAsync(string transactionid);

    /// <summary>
    /// Gets all of the transactions known by the API within a certain date range (only for AG Transactions)
    /// </summary>
    /// <param name="startDate">earliest transaction.createddate</param>
    /// <param name="endDate">latest transaction.createddate</param>
    /// <returns><see cref="List{Transaction}"/></returns>
    [Get("/transaction/{startDate}/{endDate}")]
    Task<List<Transaction>> GetTransactionsByDateRangeAsync(DateTime startDate, DateTime endDate);

    /// <summary>
    /// Returns full Transaction records. GetTransactionIdsForCustomerAsync is the lighter call when
    /// only ids are needed.
    /// </summary>
    [Get("/transaction/customer/{customerId}")]
    Task<IEnumerable<Transaction>> GetTransactionsByCustomerIdAsync(string customerId);
    
    /// <summary>
    /// A lower overhead method to just get the ID of records for particular customers for quick validation.
    /// </summary>
    /// <param name="customerId"></param>
    /// <returns></returns>
    [Get("/transaction/ids/customer/{customerId}")]
    Task<List<string>> GetTransactionIdsForCustomerAsync(string customerId);

    /// <summary>
    /// Gets all the transactions that the customer (by an inumber) has made during a particular range.
    /// </summary>
    /// <param name="customerId"></param>
    /// <param name="startDate"></param>
    /// <param name="endDate"></param>
    /// <returns>List of all Transactions made by that customer between the specified times.</returns>
    [Get("/transaction/customer/{customerId}/{startDate}/{endDate}")]
    Task<List<Transaction>> GetTransactionsByDateRangeAsync(string customerId, DateTime startDate, DateTime endDate);


    /// <summary>
    /// A single SalesOrder for a shipment under the transaction routes.
    /// GetSalesOrderByShipmentIdAsync returns a list instead.
    /// </summary>
    [Get("/transaction/sales-order/{shipment}")]
    Task<SalesOrder> GetSalesOrderByShipmentAsync(string shipment);

    /// <summary>
    /// This endpoint is for verification purposes.
    ///
    /// The endpoint is essentially the same as / transaction / { transactionid }, but will return more
    /// data referencing multiple transaction entries rather than just a single line in a transaction.
    /// </summary>
    /// <param name="transactionId"></param>
    /// <returns></returns>
    [Post("/transaction/verify/{transactionId}")]
    Task<IntegrityResultModel> VerifyTransactionAsync(string transactionId);

    #endregion

    #region Cosxrf

    /// <summary>
    /// Returns the item associated with the given record ID.
    /// </summary>
    /// <param name="recordId"></param>
    /// <param name="includeResource">flag to include the full resource in the response</param>
    /// <returns>
    ///     <see cref="CoSxrfModel"/> if any resource was found; otherwise <c>null</c>.
    /// </returns>
    [Post("/cosxrf/item")]
    Task<CoSxrfModel> GetItemAsync(string recordId, bool includeResource);

    /// <summary>
    /// Gets the cost of the item with the given record ID.
    /// </summary>
    [Post("/cosxrf/item/cost")]
    Task<double> GetCostForGMAsync(string recordId);

    #endregion

    /// <summary>
    /// A single fee looked up by id.
    /// </summary>
    [Get("/fee/{id}")]
    Task<Fee> GetFeeAsync(string id);

    #region General Merchandise

    /// <param name="isbn"></param>
    /// <param name="item"></param>
    /// <returns></returns>
    [Get("/gm/link/{item}/{isbn}")]
    Task LinkIsbnAsync(string isbn, string item);

    /// <summary>
    /// Returns a list because one sku can match several clothing records.
    /// </summary>
    [Get("/gm/clothing/{sku}")]
    Task<List<Clothing>> GetAecClothingWithSkuAsync(string sku);

    /// <summary>
    /// Returns every clothing record with no filter, so the result size grows with the catalogue.
    /// </summary>
    [Get("/gm/clothing")]
    Task<List<Clothing>> GetAllAecClothingAsync();

    /// <summary>
    /// The sku fills the only segment after /gm. Compare IsSkuTaxableAsync, which adds /is-taxable
    /// after it.
    /// </summary>
    [Get("/gm/{sku}")]
    Task<IEnumerable<GeneralMerchandiseItem>> GetGMWithSkuAsync(string sku);

    #endregion

    #region Adoptions

    /// <summary>
    /// Gets all of the adoptions that are in the adoptions database currently.
    /// </summary>
    /// <returns>A list of all adoptions in the database.</returns>
    [Get("/adoptions")]
    Task<List<CourseRequestItem>> GetAllAdoptionsAsync();


    /// <summary>
    /// gets a list of <see cref="CourseRequestItem"/> for the given course identifiers
    /// </summary>
    [Post("/adoptions")]
    Task<List<CourseRequestItem>> GetAdoptionsFromIdsAsync([Body] IEnumerable<CourseIdentifierRequest> identifiers);

    /// <summary>
    /// term fills the path segment and the ISBNs go in the body, so one call covers many ISBNs for
    /// a single term.
    /// </summary>
    [Post("/adoptions/{term}/isbns")]
    Task<List<CourseRequestItem>> GetAdoptionsForIsbnsAsync([Body] IEnumerable<string> isbns, string term);
    
    /// <summary>
    /// Like GetAdoptionsFromIdsAsync, but each adoption is paired with its textbook.
    /// </summary>
    [Post("/adoptions/textbook")]
    Task<List<AdoptionWithTextbook>> GetAdoptionsWithTextbooksAsync([Body] IEnumerable<CourseIdentifierRequest> identifiers);


    /// <summary>
    /// Returns Book records for the posted courses. The list can be large, so POST carries it in
    /// the body.
    /// </summary>
    [Post("/adoptions/for-courses")]
    Task<List<Book>> GetBooksForCourses([Body] IEnumerable<CourseModel> courses);

    /// <summary>
    /// Returns a whole term's adoptions, each paired with its textbook.
    /// </summary>
    [Get("/adoptions/textbook/{term}")]
    Task<List<AdoptionWithTextbook>> GetAdoptionsWithTextbooksForTermAsync(string term);
    
    /// <summary>
    /// Adds metadata and statistics to each adoption in the term.
    /// </summary>
    [Get("/adoptions/textbook/stats/{term}")]
    Task<List<AdoptionsWithTextbookMetadata>> GetAdoptionsWithTextbookMetadataAndStatsForTermAsync(string term);

    /// <summary>
    /// Gets all adoptions within a certain semester.
    /// </summary>
    /// <param name="term">the semester to query</param>
    /// <returns>A list of adoptions with the associated semester.</returns>
    [Get("/adoptions/{term}")]
    Task<List<CourseRequestItem>> GetAdoptionsAsync(string term);

    /// <summary>
    /// The overloads of GetAdoptionsAsync narrow the query one path segment at a time: term, then
    /// dept, then course, then section. Every earlier argument must be supplied to reach a deeper
    /// level.
    /// </summary>
    [Get("/adoptions/{term}/{dept}")]
    Task<List<CourseRequestItem>> GetAdoptionsAsync(string term, string dept);

    /// <summary>
    /// Adds the course segment under term and dept.
    /// </summary>
    [Get("/adoptions/{term}/{dept}/{course}")]
    Task<List<CourseRequestItem>> GetAdoptionsAsync(string term, string dept, string course);

    /// <summary>
    /// The most specific adoption lookup; all four segments are required.
    /// </summary>
    [Get("/adoptions/{term}/{dept}/{course}/{section}")]
    Task<List<CourseRequestItem>> GetAdoptionsAsync(string term, string dept, string course, string section);

    /// <summary>
    /// Gets all the adoptions that have been updated after a certain time.
    /// </summary>
    /// <param name="date"> The time to search for updated adoptions. </param>
    /// <returns> A list of adoptions that have been updated since the time provided. </returns>
    [Get("/adoptions/updated/{date}")]
    Task<List<CourseRequestItem>> GetAdoptionsUpdatedAfterDateAsync(DateTime date);

    #endregion

    #region Charging

    /// <summary>
    /// All AutoAccess charge calls share the same request and response types and differ only by
    /// route. The route alone selects which charge is applied.
    /// </summary>
    [Post("/charging/pelvenor/autoaccess")]
    Task<AutoAccessChargeResponse> ChargePelvenorAutoAccessAsync([Body] AutoAccessChargeRequest request);


    /// <summary>
    /// The subsidized variant of the charge above, with an identical payload.
    /// </summary>
    [Post("/charging/pelvenor/autoaccess/subsidized")]
    Task<AutoAccessChargeResponse> ChargePelvenorSubsidyAutoAccessAsync([Body] AutoAccessChargeRequest request);
    
    /// <summary>
    /// Same contract as the other AutoAccess charges, under the elmerio route.
    /// </summary>
    [Post("/charging/elmerio/autoaccess")]
    Task<AutoAccessChargeResponse> ChargeElmerioAutoAccessAsync([Body] AutoAccessChargeRequest request);

    /// <summary>
    /// Same contract as the other AutoAccess charges, under the renvivel route.
    /// </summary>
    [Post("/charging/renvivel/autoaccess")]
    Task<AutoAccessChargeResponse> ChargeRenvivelAutoAccessAsync([Body] AutoAccessChargeRequest request);


    /// <summary>
    /// Creates a transaction from the request body and returns the service's
    /// CreateTransactionResponse.
    /// </summary>
    [Post("/charging/create")]
    Task<CreateTransactionResponse> CreateTransactionAsync([Body] CreateTransactionRequest request);

    /// <summary>
    /// Reserves a transaction id through the service. The reservation's details come back in
    /// ReserveTransactionResponse.
    /// </summary>
    [Post("/charging/transactionid/reserve")]
    Task<ReserveTransactionResponse> ReserveTransactionIdAsync([Body] ReserveTransactionRequest request);

    #endregion

    #region CourseMaterials
    /// <summary>
    /// The course list is posted in the body, so the number of courses does not lengthen the URL.
    /// </summary>
    [Post("/course-materials/for-courses")]
    Task<List<CourseMaterialModel>> GetCourseMaterialsForCoursesAsync([Body] List<string> courseList);
    #endregion

    #region EbookTmf
    
    /// <summary>
    /// Looks up a single EbookTmf by ISBN. GetEbookTmfsAsync is the batch form.
    /// </summary>
    [Get("/ebook-tmf/{isbn}")]
    Task<EbookTmf> GetEbookTmfAsync(string isbn);
    
    /// <summary>
    /// recordid fills the route and tmf is serialized as the body. The record to update is chosen
    /// by the URL, not by any id inside tmf.
    /// </summary>
    [Put("/ebook-tmf/{recordid}")]
    Task UpdateEbookTmfAsync([Body] EbookTmf tmf, string recordid);

    /// <summary>
    /// Returns only a Task, so the caller gets no created record. A failed status surfaces as the
    /// exception Refit throws.
    /// </summary>
    [Post("/ebook-tmf")]
    Task CreateEbookTmfAsync([Body] EbookTmf tmf);

    /// <summary>
    /// A POST is used so the ISBN list can go in the body.
    /// </summary>
    [Post("/ebook-tmf/search")]
    Task<List<EbookTmf>> GetEbookTmfsAsync([Body] List<string> isbns);
    #endregion

    /// <summary>
    /// The model parameter has no [Body] attribute, so how it is sent depends on how Refit binds an
    /// unmarked parameter on a POST.
    /// </summary>
    [Post("/ebook/purchase-codes")]
    Task<IEnumerable<EbookPurchaseResponseModel>> PurchaseEbookCodesAsync(EbookPurchaseRequestModel model);

    /// <summary>
    /// The current term comes back as a plain string in the body.
    /// </summary>
    [Get("/term")]
    Task<string> GetCurrentTermAsync();

    /// <summary>
    /// The service decides taxability; the client only reads a boolean.
    /// </summary>
    [Get("/gm/{sku}/is-taxable")]
    Task<bool> IsSkuTaxableAsync(string sku);

    /// <summary>
    /// shipmentId is bound into the query string by the route template and URL-escaped by Refit.
    /// The result is a list, so an empty list means no match.
    /// </summary>
    [Get("/sales-order?shipmentId={shipmentId}")]
    Task<List<SalesOrder>> GetSalesOrderByShipmentIdAsync(string shipmentId);

    /// <summary>
    /// The parameter name inumber must match the {inumber} placeholder, not the query key
    /// customerId, or Refit cannot bind it.
    /// </summary>
    [Get("/sales-order?customerId={inumber}")]
    Task<List<SalesOrder>> GetSalesOrderByCustomerIdAsync(string inumber);

    /// <summary>
    /// The result is a single int, so the service must return a bare number in the body. The same
    /// inumber binding rule applies.
    /// </summary>
    [Get("/sales-order/customer-position?customerId={inumber}")]
    Task<int> GetSalesOrderCustomerPositionByInumberAsync(string inumber);
    
    /// <summary>
    /// A lookup by sales order id in the path. The query-string variants above return lists.
    /// </summary>
    [Get("/sales-order/{salesOrderId}")]
    Task<SalesOrder> GetSalesOrderByIdAsync(string salesOrderId);
}
