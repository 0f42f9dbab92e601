' Stand-in for SolidWorks' interop assembly SolidWorks.Interop.swconst: the enums that the add-in uses,
' with the values SolidWorks gives them.
Namespace SolidWorks.Interop.swconst

    Public Enum swDocumentTypes_e
        swDocPART = 1
        swDocASSEMBLY = 2
        swDocDRAWING = 3
    End Enum

    ''' <summary>
    ''' Only the members the add-in uses; SolidWorks defines many more tolerance types.
    ''' </summary>
    Public Enum swTolType_e
        swTolNONE = 0
        swTolFIT = 8
        swTolFITWITHTOL = 9
        swTolFITTOLONLY = 10
    End Enum

    Public Enum swTableHeaderPosition_e
        swTableHeader_None = 0
        swTableHeader_Top = 1
        swTableHeader_Bottom = 2
    End Enum

    Public Enum swBOMConfigurationAnchorType_e
        swBOMConfigurationAnchor_TopLeft = 1
        swBOMConfigurationAnchor_TopRight = 2
        swBOMConfigurationAnchor_BottomLeft = 3
        swBOMConfigurationAnchor_BottomRight = 4
    End Enum

    Public Enum swDimensionTextParts_e
        swDimensionTextAll = 1
        swDimensionTextPrefix = 2
    End Enum

    Public Enum swMessageBoxIcon_e
        swMbWarning = 1
    End Enum

    Public Enum swMessageBoxBtn_e
        swMbOk = 2
    End Enum
End Namespace
