' Report event handlers that fill and show or hide controls as each part of the schedule prints.
' The detail handler reads the current data row and either fills the rate and amount cells or
' toggles a second item row, depending on IsItemRateTender. The group header builds a sub-head
' caption from the data source's SubHeads table.
Imports torriVio
Imports DevExpress.XtraPrinting.TextAlignment
Imports DevExpress.XtraPrinting.BorderSide
Imports blMelsaRo.GlobalValues
Imports torriVio.CurrentEstDataSet

Public Class xrNITsch
    ''' <summary>
    ''' Set before printing. When True, the footer total table is hidden and detail rows toggle
    ''' XrTableRowItem2 instead of filling rate cells.
    ''' </summary>
    Public IsItemRateTender As Boolean
    Private Sub ReportFooter_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles ReportFooter.BeforePrint
        If IsItemRateTender Then
            XrTableTotalAmount.Visible = False
        End If
        PrintStampsInReports(XrTableStamps1, XrTableStamps2, "nitsch")
    End Sub

    ''' <summary>
    ''' Any failed lookup clears the header.
    ''' </summary>
    Private Sub GroupHeader1_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles GroupHeader1.BeforePrint
        Try
            Dim drSchItem As DataRow = CType(Me.GetCurrentRow, DataRowView).Row
            Dim iSubHeadNo As Integer = drSchItem.Item("SubHeadNo")
            Dim drSubHead As DataRow = Me.DataSource.SubHeads.FindBySubHeadNo(iSubHeadNo)
            ' If FindBySubHeadNo finds no row, drSubHead is Nothing and this line throws into the
            ' Catch.
            SubHeadHeader.Text = "Sub Head - " & drSubHead.Item("EstSubHeadNo") & ": " & drSubHead.Item("SubHeadName")
        Catch ex As Exception
            SubHeadHeader.Text = String.Empty
        End Try

    End Sub

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        Try
            Dim drSchItem As DataRow = CType(Me.GetCurrentRow, DataRowView).Row
            ' AndAlso skips the Boolean test on DBNull, which could not be converted.
            If Not IsDBNull(drSchItem.Item("IsRateItem")) AndAlso drSchItem.Item("IsRateItem") Then
                If IsItemRateTender Then
                    XrTableRowItem2.Visible = True
                Else
                    XrTableCellRateInFig.Text = Strings.Format(drSchItem.Item("Rate"), "0.00")
                    XrTableCellRateInWords.Text = oEstimate.GetRateinWords(drSchItem.Item("Rate"))
                    ' The pattern drops decimals and blanks zero: 1234567.8 gives "1,234,568", and
                    ' 0 gives "".
                    XrTableCellAmount.Text = Strings.Format(drSchItem.Item("Amount"), "###,###,###")
                End If
                XrLineItem.Visible = True
            Else
                If IsItemRateTender Then
                    XrTableRowItem2.Visible = False
                Else
                    ' The cells are reused for every row, so they are cleared here to keep an
                    ' earlier row's values from showing.
                    XrTableCellRateInFig.Text = ""
                    XrTableCellRateInWords.Text = ""
                    XrTableCellAmount.Text = ""
                End If
                XrLineItem.Visible = False
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
