''' <summary>
''' Before the report footer prints, fills its labels from the first row of the data source's
''' estimate-totals and estimate-data tables, so both tables need at least one row.
''' </summary>
Public Class xrAbstract

    Private Sub ReportFooter_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles ReportFooter.BeforePrint

        Dim dr As DataRow = Me.DataSource.esttotals.rows(0)

        Me.xrcCIlabel.Text = "Add CI on SchItems " & Format(dr("DSRamount"), "##,##,##,##0") & " @ (" & Me.DataSource.EstData.rows(0).item("CI") & " - 100)/100"
        ' Contingencies of exactly 500000 print as a flat sum; any other amount prints as a
        ' percentage of the CI-inclusive total.
        If dr("ConAmt") = 500000 Then
            Me.xrcConLabel.Text = "Add contingencies @ Rs. 5,00,000"
        Else
            Me.xrcConLabel.Text = "Add contingencies @ " & Me.DataSource.estdata.rows(0).item("Contingencies") & "% on " & Format(dr("ECwithCI"), "##,##,##,##0")
        End If
        ' When this flag is false, the sanction statement label is hidden instead of being filled.
        If Me.DataSource.EstData.rows(0).item("PrintTSinAbract") Then
            Me.xrlTSstatement.Text = "The estimate is technically sanctioned for " & dr("ECwithCIandConinWords") & " only"
        Else
            Me.xrlTSstatement.Visible = False
        End If

        TPreportsFunc.PrintStampsInReports(XrTableStamps1, XrTableStamps2, "abstract")

    End Sub
End Class
