''' <summary>
''' Named integer option sets for component types, item categories, which items to include and how a
''' bar value is shown; all start at zero except BarValueType.
''' </summary>
Public Enum CompTypes
    BasicRateSubAI = 0
    BasicRate
    SubAI    
End Enum

Public Enum ItemTypeEnum
    AllItemTypes = 0
    forDSRitems
    forModifiedDSRitems
    forNonScheduleItems
End Enum

Public Enum DSRitem
    AllItemTypes = 0
    DSRItems
    ModifiedDSRItems
    NonScheduleItems
    SubAnalysisItems
    DSRandmDSRitems
End Enum

Public Enum RateItems
    MainAndRateItems = 0    
    RateItems
End Enum

Public Enum SelectedItem
    AllItems = 0
    SelectedItems
    ZeroQtyItems
    ''' <summary>
    ''' Set explicitly to 2, so it equals ZeroQtyItems; the members after it continue from 3, making
    ''' JustifiedItems 4.
    ''' </summary>
    ZeroQtySelectedItems = 2
    ZeroQtySelectedItemsText
    JustifiedItems
End Enum

Public Enum BarValueType
    ''' <summary>
    ''' Starts at 1, so ActualValue is 2 and the default value 0 matches no member.
    ''' </summary>
    Percentage=1
    ActualValue
End Enum
