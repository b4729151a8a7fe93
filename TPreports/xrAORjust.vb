' Adjusts the layout of a report as it prints, through three print-time handlers. The group header
' shows or hides four table rows, depending on which sub-item number columns are filled in the
' item's first full-description child row. Each analysis detail row gets its alignment and font
' from its SlNum value. The report footer hands the two stamp tables to a shared helper under the
' key "aorjust".
Imports System.Drawing.Printing
Public Class xrAORjust

    Private Sub GroupHeader2_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles GroupHeader2.BeforePrint
        Try
            Dim dr As DataRow
            ' Any failure here, such as no current row, is swallowed by the empty Catch, so the
            ' header prints with whatever row visibility it last had.
            dr = CType(GetCurrentRow(), DataRowView).Row
            Dim childRow() As DataRow
            childRow = dr.GetChildRows("DSR_ItemFullDesc")
            ' An item with no full-description row has no sub-item numbers, so all four rows hide.
            If childRow.Length = 0 Then
                XrTableRow4.Visible = False
                XrTableRow5.Visible = False
                XrTableRow6.Visible = False
                XrTableRow7.Visible = False
                Exit Sub
            End If
            ' Only the first child row is read. The columns map in reverse: ItemNum5 to row 4,
            ' down to ItemNum2 to row 7. Each row is set both ways, so a row hidden for one group
            ' shows again for the next.
            If childRow(0).Item("ItemNum5") Is System.DBNull.Value Then
                XrTableRow4.Visible = False
            Else
                XrTableRow4.Visible = True
            End If
            If childRow(0).Item("ItemNum4") Is System.DBNull.Value Then
                XrTableRow5.Visible = False
            Else
                XrTableRow5.Visible = True
            End If
            If childRow(0).Item("ItemNum3") Is System.DBNull.Value Then
                XrTableRow6.Visible = False
            Else
                XrTableRow6.Visible = True
            End If
            If childRow(0).Item("ItemNum2") Is System.DBNull.Value Then
                XrTableRow7.Visible = False
            Else
                XrTableRow7.Visible = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub AnalysisDetail_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles AnalysisDetail.BeforePrint
        Dim aRow2 As DataRow
        Try
            ' With no current detail row the cast throws and the handler returns, keeping the
            ' previous row's formatting.
            aRow2 = CType(DetailReport.GetCurrentRow(), DataRowView).Row
        Catch ex As Exception
            Return
        End Try
        ' For example, SlNum 10010 is right-aligned and bold 10pt, while SlNum 5 is justified and
        ' regular 9pt.
        If aRow2("SlNum") > 10000 Then
            xrcDescription.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Else
            xrcDescription.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        End If
        If aRow2("SlNum") = 10010 Or aRow2("SlNum") = 10100 Then    'Change this line in case of a Single Row Table
            xrcDescription.Font = New Font("Arial", 10, FontStyle.Bold)
            xrcAmount.Font = New Font("Arial", 10, FontStyle.Bold)
        Else
            xrcDescription.Font = New Font("Arial", 9, FontStyle.Regular)
            xrcAmount.Font = New Font("Arial", 9, FontStyle.Regular)
        End If
    End Sub

    Private Sub ReportFooter_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles ReportFooter.BeforePrint
        TPreportsFunc.PrintStampsInReports(Me.XrTableStamps1, Me.XrTableStamps2, "aorjust")
    End Sub

End Class
