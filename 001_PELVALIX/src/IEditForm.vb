''' <summary>
''' Contract requiring only a read-write Integer ID property.
''' </summary>
Public Interface IEditForm
    Property ID As Integer
End Interface
