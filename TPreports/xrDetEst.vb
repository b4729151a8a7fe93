''' <summary>
''' Prints a detailed estimate grouped by sub head, with a running total per sub head and summary
''' lines at the end. The group header resets the total and titles the group from the SubHeads
''' table. Each printed detail row adds its Amount when IsRateItem is set, and the group footer
''' shows that total. The report footer words the CI, contingency and sanction lines from the first
''' rows of esttotals and EstData, then places the stamps.
''' </summary>
Public Class xrDetEst
    Dim SubHeadTotal As Decimal
    Private Sub GroupHeader1_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles GroupHeader1.BeforePrint
        ' The reset happens before the lookup, so a group whose sub head cannot be found still
        ' starts its total at zero.
        SubHeadTotal = 0
        Try
            Dim row As DataRow = CType(Me.GetCurrentRow, DataRowView).Row
            Dim shno As Integer = row.Item("SubHeadNo")
            Dim subheadRow As DataRow = DataSource.SubHeads.FindBySubHeadNo(shno)
            SubHeadHeader.Text = "Sub Head - " & subheadRow.Item("EstSubHeadNo") & ": " & subheadRow.Item("SubHeadName")
        Catch ex As Exception
            ' If the lookup fails, such as when no sub head matches, the title is left blank and
            ' the report keeps printing.
            SubHeadHeader.Text = String.Empty
        End Try
    End Sub

    Private Sub GroupFooter1_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles GroupFooter1.BeforePrint
        Try
            xrLblSubHeadTotal.Text = Format(SubHeadTotal, "###,####,###")
            Dim row As DataRow = CType(Me.GetCurrentRow, DataRowView).Row
            Dim subheadRow As DataRow = DataSource.SubHeads.FindBySubHeadNo(row.Item("SubHeadNo"))
            SubHeadFooter.Text = "Total for SubHd - " & subheadRow.Item("EstSubHeadNo") & " - " & subheadRow.Item("SubHeadName") & ":"
        Catch ex As Exception
            SubHeadFooter.Text = String.Empty
        End Try
    End Sub


    Private Sub Detail_AfterPrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.AfterPrint
        Try
            Dim row As DataRow = CType(Me.GetCurrentRow, DataRowView).Row
            ' Only rate items add to the sub head total, and a row that raises an error adds
            ' nothing.
            If row.Item("IsRateItem") Then
                SubHeadTotal = SubHeadTotal + row.Item("Amount")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ReportFooter_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles ReportFooter.BeforePrint
        Dim row As DataRow = DataSource.esttotals.rows(0)
        xrcCIlabel.Text = "Add CI on SchItems " & Format(row.Item("DSRamount"), "##,##,##,##0") & " @ (" & DataSource.EstData.rows(0).item("CI") & " - 100)/100"
        ' An amount of exactly 500000 gets the flat wording, and any other amount is worded as a
        ' percentage of ECwithCI.
        If row.Item("ConAmt") = 500000 Then
            xrcConLabel.Text = "Add contingencies @ Rs. 5,00,000"
        Else
            xrcConLabel.Text = "Add contingencies @ " & DataSource.estdata.rows(0).item("Contingencies") & "% on " & Format(row.Item("ECwithCI"), "##,##,##,##0")
        End If
        If DataSource.EstData.rows(0).item("PrintTSinDE") Then
            xrlTSstatement.Text = "The estimate is technically sanctioned for " & row.Item("ECwithCIandConinWords") & " only"
        Else
            ' When stamping is turned off, the line is hidden rather than left blank.
            xrlTSstatement.Visible = False
        End If
        TPreportsFunc.PrintStampsInReports(XrTableStamps1, XrTableStamps2, "detest")
    End Sub

End Class
