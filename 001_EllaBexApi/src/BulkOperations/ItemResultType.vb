' Records whether a bulk operation skipped, created or updated each item.
Namespace BulkOperations
  Public Enum ItemResultType
    Skipped = 0
    Created = 1
    Updated = 2
  End Enum
End Namespace
