' Before the report footer prints, both stamp tables and a fixed key string are passed to a shared
' helper.
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Public Class xrTotalBasicResources

    Private Sub ReportFooter_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles ReportFooter.BeforePrint
        TPreportsFunc.PrintStampsInReports(XrTableStamps1, XrTableStamps2, "totalbasicresources")
    End Sub

End Class
