' Kinds of backing item, with fixed values; Asset shares 27 with AttachmentType.Asset.
Namespace Cmdb
  Public Enum BackingItemType
    ConfigurationItem = 63
    Asset = 27
    Service = 47
  End Enum
End Namespace
