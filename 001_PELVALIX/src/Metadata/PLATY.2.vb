Imports System.ComponentModel.DataAnnotations

Namespace Metadata

End Namespace
