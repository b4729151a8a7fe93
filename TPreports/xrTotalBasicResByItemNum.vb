' Before each group section prints, the report reads its current bound DataRow and follows child
' relations from it. The group header shows four table rows only where matching ItemNum columns
' are filled on a row two relations down. The group footer adds up Amount over the item's
' Items_BasicMatLab children in the ItemTotal field and writes it with a caption. The report
' footer hands its two stamp tables to a shared helper.
Imports DevExpress.XtraReports.UI
Public Class xrTotalBasicResByItemNum

    Dim ItemTotal As Decimal
#Region " Handle Events "
    Private Sub GroupHeader2_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles GroupHeader2.BeforePrint
        Try
            Dim Detailsrows() As DataRow
            Dim BasicMatLabRows() As DataRow
            Dim MainRow As DataRow
            MainRow = CType(Me.GetCurrentRow, DataRowView).Row
            Detailsrows = MainRow.GetChildRows("Items_BasicMatLab")
            ' Hiding all four first means that when the lookup below throws, no row stays visible
            ' from an earlier group.
            Me.XrTableRow4.Visible = False
            Me.XrTableRow5.Visible = False
            Me.XrTableRow6.Visible = False
            Me.XrTableRow7.Visible = False
            ' With no BasicMatLab child rows, this index throws. The empty Catch swallows it, and
            ' the rows stay hidden.
            BasicMatLabRows = Detailsrows(0).GetChildRows("BasicMatLab_ItemFullDesc")
            ' Only the first grandchild row is checked, and the columns map in reverse: ItemNum5
            ' to row 4, down to ItemNum2 to row 7.
            If BasicMatLabRows(0).Item("ItemNum5") Is DBNull.Value Then
                Me.XrTableRow4.Visible = False
            Else
                Me.XrTableRow4.Visible = True
            End If
            If BasicMatLabRows(0).Item("ItemNum4") Is DBNull.Value Then
                Me.XrTableRow5.Visible = False
            Else
                Me.XrTableRow5.Visible = True
            End If
            If BasicMatLabRows(0).Item("ItemNum3") Is DBNull.Value Then
                Me.XrTableRow6.Visible = False
            Else
                Me.XrTableRow6.Visible = True
            End If
            If BasicMatLabRows(0).Item("ItemNum2") Is DBNull.Value Then
                Me.XrTableRow7.Visible = False
            Else
                Me.XrTableRow7.Visible = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ReportFooter_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles ReportFooter.BeforePrint
        TPreportsFunc.PrintStampsInReports(Me.XrTableStamps1, Me.XrTableStamps2, "totalbasicresources")
    End Sub

    Private Sub GroupFooter3_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles GroupFooter3.BeforePrint
        Try
            Dim MainRow As DataRow
            MainRow = CType(Me.GetCurrentRow, DataRowView).Row
            Dim DetailsRows() As DataRow
            DetailsRows = MainRow.GetChildRows("Items_BasicMatLab")
            ' Reset for each group so the sum does not carry over from the previous item.
            ItemTotal = 0
            Dim BasicMatLabRow As DataRow
            For Each BasicMatLabRow In DetailsRows
                ItemTotal += BasicMatLabRow("Amount")
            Next
            ' The pattern has no decimal places, so a total of 1500.4 prints as "1,500", and a
            ' zero total prints as an empty string.
            Me.xrLblItemTotal.Text = Format(ItemTotal, "###,###,###")
            Me.xrLblItemTotalDesc.Text = "Total Basic Resources Cost for Estimate Item No - " & MainRow("EstItemNum") & " (" & MainRow("ItemNum") & "):"
        Catch ex As Exception

        End Try
    End Sub
#End Region

    Private Sub AnalysisDetail_AfterPrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles AnalysisDetail.AfterPrint

    End Sub
End Class
