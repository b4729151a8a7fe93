Imports DevExpress.XtraPrinting
Imports blMelsaRo
Imports blMelsaRo.MelsaRoBL

Partial Public Class xrJustStatement
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents XrLineItem As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents xrTableRowRebate As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRowNetAmt As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell76 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell77 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell78 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell79 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents fJperLabel As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents fJperECPT As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents fL1perECPT As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents fL1perJust As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents fL1ECPTperLabel As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents fL1JustPerLabel As DevExpress.XtraReports.UI.CalculatedField

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub GroupHeader1_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles GroupHeader1.BeforePrint
        ' Shows the sub head number and name in the group header.

        Try
            Dim drSubHead As DataRow
            Dim theSubHeadNo As Integer = CType(GetCurrentRow(), DataRowView).Row("SubHeadNo")
            ' If no sub head matches, the label is cleared.
            drSubHead = DirectCast(DataSource.SubHeads.FindBySubHeadNo(theSubHeadNo), DataRow)
            
            SubHeadHeader.Text = "Sub Head - " & drSubHead("EstSubHeadNo") & ": " & drSubHead("SubHeadName")
        Catch ex As Exception
            SubHeadHeader.Text = String.Empty
        End Try
    End Sub

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        ' Shows the item line only for rate items.
        Try
            ' A null IsRateItem is treated as not a rate item, so the line is hidden.
            Dim dr As DataRow = CType(GetCurrentRow(), DataRowView).Row
            ' Both branches set Visible because the same line control is reused for every detail
            ' row. Setting only True would leave it on for the rows that follow.
            If Not IsDBNull(dr("IsRateItem")) AndAlso CType(dr("IsRateItem"), Boolean) Then
                XrLineItem.Visible = True
            Else
                XrLineItem.Visible = False
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ReportFooter_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles ReportFooter.BeforePrint
        ' if there is no L1 Rebate do not show line or value.
        Try
            Dim thisDS As torriVio.CurrentEstDataSet = CType(DataSource, torriVio.CurrentEstDataSet)
            ' An empty EstTotals or a null rebate is treated as no rebate, so both rows are
            ' hidden and the stamps still print.
            If thisDS.EstTotals.Rows.Count = 0 OrElse IsDBNull(thisDS.EstTotals.Rows(0)("L1Rebate")) OrElse thisDS.EstTotals.Rows(0)("L1Rebate") = 0 Then
                xrTableRowRebate.Visible = False
                XrTableRowNetAmt.Visible = False
            End If

            TPreportsFunc.PrintStampsInReports(XrTableStamps1, XrTableStamps2, "juststatement")
        Catch ex As Exception

        End Try
    End Sub

End Class
