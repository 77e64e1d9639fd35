''' <summary>
''' The mode of the order detail dialog: browsing, adding a new order, or editing the current one.
''' </summary>
Public Enum EditMode
    None
    AddNew
    Edit
End Enum
