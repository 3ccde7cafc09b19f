' Stand-in for the commercial Telerik.Web.UI library (settings that the page sets and the stand-in takes
' without using them): own code, written from what the page calls.

Public Enum RenderMode
    Lightweight
End Enum

Public Enum EditModes
    None
End Enum

Public Enum EditorFilters
    None
End Enum

Public Enum EditorToolbarMode
    None
End Enum

Public Enum EditorStripFormattingOptions
    None
End Enum

Public Enum EditorNewLineModes
    None
End Enum
