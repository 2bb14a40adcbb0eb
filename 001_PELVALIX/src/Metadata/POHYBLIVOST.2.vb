Namespace Metadata

End Namespace
