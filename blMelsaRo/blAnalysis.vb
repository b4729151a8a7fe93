''' <summary>
''' Enumerations, numbered from 1, for the kinds of analysis and statement, for the WCCPOH, WC, CPOH
''' or none choice, and for the new, existing or deleted state of an option.
''' </summary>
Public Enum AnalysisTypeEnum
    DSRanalysis = 1
    NSItemAnalysis
    Justification
    EditItemsAnalysisBR
    TotalBasicResources
End Enum
Public Enum StatementTypeEnum
    Estimate = 1
    NITforItemRateTender
    ComparativeStatement
    NITforPercentageRateTender
End Enum
Public Enum WCCPOHenum
    WCCPOH = 1
    WC
    CPOH
    NOWCCPOH
End Enum
Public Enum WriteOptionsCondEnum
    NewOpt = 1
    ExistingOpt
    DeletedOpt
End Enum
