Imports EllaBex.Api.CustomAttributes

Namespace Assets
    ''' <summary>
    ''' Describes the search filter for the backend Asset Service search
    ''' </summary>
    ''' <remarks>
    ''' All of these filters are additive (using the logical AND operation). When defining
    ''' multi-part filters, the filters defined within the multi-part filter are additive
    ''' within themselves (implied logical OR). All values must match the filter to be included.
    ''' When using text filters, null or empty values are unfiltered.
    '''  </remarks>
    Public Class AssetSearch

        ''' <summary>
        ''' Initializes a new instance of the <see cref="AssetSearch"/> class.
        ''' </summary>
        Public Sub New()
            ' The two text filters start empty rather than null; per the class remarks, both null
            ' and empty text leave that field unfiltered.
            SerialLike = String.Empty
            SearchText = String.Empty
            ' Because IsInService is Boolean?, Nothing leaves it without a value (HasValue is
            ' False). This is a third state, distinct from False, which would select only statuses
            ' that are not in service.
            IsInService = Nothing
            ' CustomAttributes starts as an empty list so callers can Add to it without a null
            ' check. The Integer() and Guid() ID filters are not set here and stay Nothing until
            ' assigned.
            CustomAttributes = New List(Of CustomAttribute)
            ' Both cost bounds start at 0, the same value an unset Double would hold, so a caller
            ' cannot mark either bound as absent with a distinct value.
            PurchaseCostFrom = 0
            PurchaseCostTo = 0
            ContractProviderID = 0
            ' Assigning Nothing to a Date gives Date.MinValue, not null, because Date is a value
            ' type. All six date bounds therefore always carry a value, and a Date.MinValue bound
            ' cannot be told apart from one the caller set to that same value.
            AcquisitionDateFrom = Nothing
            AcquisitionDateTo = Nothing
            ExpectedReplacementDateFrom = Nothing
            ExpectedReplacementDateTo = Nothing
            ContractEndDateFrom = Nothing
            ContractEndDateTo = Nothing
            ' RoomID and MaxResults are not set here. RoomID stays 0, at the low end of its
            ' documented 0 to 32767 range, and MaxResults stays without a value; when set,
            ' MaxResults must not exceed 2500.
            OnlyParentAssets = False
        End Sub

        ''' <summary>
        ''' Filter text on Serial Number, using SQL LIKE-style wildcards.
        ''' </summary>
        ''' <remarks>
        ''' For example, "%3A4Y%" would match assets with the keys 42_3A4Y_1972
        ''' and 23_3A4Y_1972 but not 42_3A4Y1_1972.
        ''' </remarks>
        Public Property SerialLike As String

        ''' <summary>
        ''' Filter on common text fields (Name, Serial, Customer)
        ''' </summary>
        Public Property SearchText As String

        ''' <summary>
        ''' Filter on status, any one of (match can be the current status or any status of the previous batch if InServiceFilter is true)
        ''' </summary>
        Public Property StatusIDs As Integer()

        ''' <summary>
        ''' Filter in/out of service statuses by asset status
        ''' </summary>
        Public Property IsInService As Boolean?

        ''' <summary>
        ''' Filter for statuses an asset previously held
        ''' </summary>
        Public Property StatusIDsPast As Integer()

        ''' <summary>
        ''' Filter on supplier, any one of
        ''' </summary>
        Public Property SupplierIDs As Integer()

        ''' <summary>
        ''' Filter on manufacturer, any one of
        ''' </summary>
        Public Property ManufacturerIDs As Integer()

        ''' <summary>
        ''' Filter on location, any one of
        ''' </summary>
        Public Property LocationIDs As Integer()

        ''' <summary>
        ''' Filter on location room. Must be between 0 and 32767. 
        ''' LocationID MUST be specified when specifying a valid room ID.
        ''' </summary>
        Public Property RoomID As Integer

        ''' <summary>
        ''' Filter on parent, any one of
        ''' </summary>
        Public Property ParentIDs As Integer()

        ''' <summary>
        ''' Filter on contract, any one of
        ''' </summary>
        Public Property ContractIDs As Integer()

        ''' <summary>
        ''' Filter to exclude a list of contract IDs
        ''' </summary>
        Public Property ExcludeContractIDs As Integer()

        ''' <summary>
        ''' Filter on associated tickets
        ''' </summary>
        Public Property TicketIDs As Integer()

        ''' <summary>
        ''' Filter to exclude tickets
        ''' </summary>
        Public Property ExcludeTicketIDs As Integer()

        ''' <summary>
        ''' Filter on asset product model, any one of
        ''' </summary>
        Public Property ProductModelIDs As Integer()

        ''' <summary>
        ''' Filter on maintenance schedule, any one of
        ''' </summary>
        Public Property MaintenanceScheduleIDs As Integer()

        ''' <summary>
        ''' Filter on using department in combination with UsingCustomerIDs
        ''' </summary>
        Public Property UsingDepartmentIDs As Integer()

        ''' <summary>
        ''' Filter on requesting department
        ''' </summary>
        ''' <remarks>Requesting departments refer to the department to which an asset was requested/delivered.</remarks>
        Public Property RequestingDepartmentIDs As Integer()

        ''' <summary>
        ''' Filter on owning department, any one of (match can be the current group or any group of the previous batch if InServiceFilter is true)
        ''' </summary>
        Public Property OwningDepartmentIDs As Integer()

        ''' <summary>
        ''' Filter for departments an asset previously was in
        ''' </summary>
        Public Property OwningDepartmentIDsPast As Integer()

        ''' <summary>
        ''' Filter on using customer (person) in combination with UsingDepartmentIDs
        ''' </summary>
        Public Property UsingCustomerIDs As Guid()

        ''' <summary>
        ''' Filter on requesting customer
        ''' </summary>
        ''' <remarks>Requesting Customers refer to the customer who requested the asset.</remarks>
        Public Property RequestingCustomerIDs As Guid()

        ''' <summary>
        ''' Filter on owning customer, any one of (match can be the current group or any group of the previous batch if InServiceFilter is true)
        ''' </summary>
        Public Property OwningCustomerIDs As Guid()

        ''' <summary>
        ''' Filter for customers that previously owned an asset
        ''' </summary>
        Public Property OwningCustomerIDsPast As Guid()

        ''' <summary>
        ''' Filter on a list of custom attributes. Matches assets containing each custom attribute ID and value.
        ''' </summary>
        Public Property CustomAttributes As List(Of CustomAttribute)

        ''' <summary>
        ''' Purchase cost range begin
        ''' </summary>
        Public Property PurchaseCostFrom As Double

        ''' <summary>
        ''' Purchase cost range end
        ''' </summary>
        Public Property PurchaseCostTo As Double

        ''' <summary>
        ''' Contract provider ID
        ''' </summary>
        Public Property ContractProviderID As Integer

        ''' <summary>
        ''' Acquisition Date range begin
        ''' </summary>
        Public Property AcquisitionDateFrom As Date

        ''' <summary>
        ''' Acquisition Date range end
        ''' </summary>
        Public Property AcquisitionDateTo As Date

        ''' <summary>
        ''' Expected Replacement Date range begin
        ''' </summary>
        Public Property ExpectedReplacementDateFrom As Date

        ''' <summary>
        ''' Expected Replacement Date range end
        ''' </summary>
        Public Property ExpectedReplacementDateTo As Date

        ''' <summary>
        ''' Contract End Date range begin
        ''' </summary>
        Public Property ContractEndDateFrom As Date

        ''' <summary>
        ''' Contract End Date range end
        ''' </summary>
        Public Property ContractEndDateTo As Date

        ''' <summary>
        ''' Indicates if only parent or root level assets should be returned
        ''' </summary>
        Public Property OnlyParentAssets As Boolean

        ''' <summary>
        ''' Filter on the maximum number of results. This number cannot exceed 2500.
        ''' </summary>
        Public Property MaxResults As Integer?
    End Class


End Namespace
