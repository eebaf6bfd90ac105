''' <summary>
''' Chooses which grid part is serialized: filters or columns.
''' </summary>
Public Enum enm_MKDXGrid_Serialize_Options
    Filters = 1
    Columns = 2
End Enum
