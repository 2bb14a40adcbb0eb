' Keeps one private Boolean flag, starting False, visible across all parts of this partial module.
Partial Module modOKPoskytovatel
    Private uspech As Boolean
End Module
