''' <summary>
''' Just before the report footer prints, hands both stamp tables and the "basicresratesjust" key to
''' PrintStampsInReports.
''' </summary>
Public Class xrBasicResRatesJust

    Private Sub ReportFooter_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles ReportFooter.BeforePrint
        PrintStampsInReports(XrTableStamps1, XrTableStamps2, "basicresratesjust")
    End Sub

End Class
