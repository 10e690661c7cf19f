''' <summary>How a 緊線施工 line being imported matches a registered line (the Duplicate column).</summary>
Public Enum DuplicateTypeKinsen
    None = 0
    LineName_ControlCode = 10
    ControlCode = 20
    LineName = 30
End Enum

''' <summary>How a 延線施工 line being imported matches a registered line (the Duplicate column).</summary>
Public Enum DuplicateTypeEnsen
    None = 0
    LineName_ControlCode = 10
    ControlCode = 20
    LineName = 30
End Enum
