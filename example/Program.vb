Imports blMelsaRo
Imports torriVio

''' <summary>
''' Does the caller's part that the program's main window would do: sets up GlobalValues (see
''' shared/PROJECT.md), opens an estimate, works out its totals and opens one report, whose preview
''' window shows the result. Usage: Example.exe master-file estimate-folder estimate-name report-name
''' </summary>
Module Program

    <STAThread>
    Sub Main(ByVal args As String())
        If args.Length <> 4 Then
            Console.WriteLine("Usage: Example.exe <master file> <estimate folder> <estimate name> <report name>")
            Return
        End If

        dsEstMaster = New EstMasterDataSet
        dsCurrEst = New CurrentEstDataSet
        dsEstimateFileData = New EstimateFileDataDataSet
        oEstimateCalc = New blEstimateCalc
        oEstimateCalc.EMconnManager.EstMasterConnStrProperty = args(0)
        oMasterDB = New MasterDB
        oEstimate = New Estimate
        EstFolder = args(1)
        EstimateFileName = args(2)
        ' The estimate file is <folder>\<name>\<name>.est.
        oEstimate.OpenAndFillEstimate(args(1), args(2), False)
        oDSRanalysis = New DSRanalysis
        oNSItemAnalysis = New NSItemAnalysis
        oJustification = New Justification

        oEstimate.EstTotals()
        oEstimate.CalPercetageofEC()

        TPreports.TPreportsFunc.openXrReport(args(3))
    End Sub

End Module
