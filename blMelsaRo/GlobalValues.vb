' Holds the program's shared state as module-level fields that any code in the assembly can read
' or replace. This includes the open estimate's folder and file name, the estimate and master
' database objects, the loaded datasets, the analysis and calculation objects, the help index and
' the current user's role. It also defines the role levels, numbered from 1.
Imports blMelsaRo.GlobalValues
Imports torriVio
Public Enum userTypeEnum
    SysManager = 1
    Administrator = 2
    User = 3
End Enum

Public Module GlobalValues
    Public EstFolder As String
    Public EstimateFileName As String
    Public oEstimateOptions As EstimateOptions
    Public oEstimate As Estimate
    Public oMasterDB As MasterDB
    Public PrintBothSides As Boolean
    Public blnCalculating As Boolean
    Public dsEstMaster As EstMasterDataSet
    Public dsCurrEst As CurrentEstDataSet
    Public dsEstimateFileData As EstimateFileDataDataSet
    Public dsRefEst As CurrentEstDataSet
    Public CurrItem As String
    Public currEstConnStr As String
    Public oEstimateCalc As blEstimateCalc
    Public oDSRanalysis As DSRanalysis
    Public oNSItemAnalysis As NSItemAnalysis
    Public oJustification As Justification
    Public ScheduleDB As String
    Public UserType As userTypeEnum
    Public dtCompStatement As DataTable
    Public SplitterDist As Integer
    Public HelpIndex As System.Collections.Generic.Dictionary(Of String, String)
End Module
