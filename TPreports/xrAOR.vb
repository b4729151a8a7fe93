Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing

''' <summary>
''' Report whose BeforePrint handlers change the layout per record: the group header shows or hides
''' table rows based on a related description row, and the analysis detail sets alignment and fonts
''' for each row.
''' </summary>
Public Class xrAOR

    ''' <summary>
    ''' Any exception, such as a missing relation or column, is swallowed, so row visibility stays
    ''' as the previous group header left it.
    ''' </summary>
    Private Sub GroupHeader2_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles GroupHeader2.BeforePrint
        Try
            Dim currRow As DataRow = CType(Me.GetCurrentRow(), DataRowView).Row
            ' Child rows are found through the relation DSR_ItemFullDesc on the group's current
            ' row.
            Dim childRows() As DataRow = currRow.GetChildRows("DSR_ItemFullDesc")
            ' Only the first linked description row is read, and row 1 is always shown. With no
            ' linked row, rows 2-5 are hidden.
            If childRows.Length = 0 Then
                Me.XrTableRow4.Visible = False
                Me.XrTableRow5.Visible = False
                Me.XrTableRow6.Visible = False
                Me.XrTableRow7.Visible = False
                Return
            End If
            ' The fields map in reverse: ItemNum5 drives XrTableRow4, down to ItemNum2 driving
            ' XrTableRow7. A DBNull field hides its row, and any other value shows it.
            If childRows(0).Item("ItemNum5") Is System.DBNull.Value Then
                Me.XrTableRow4.Visible = False
            Else
                Me.XrTableRow4.Visible = True
            End If

            If childRows(0).Item("ItemNum4") Is System.DBNull.Value Then
                Me.XrTableRow5.Visible = False
            Else
                Me.XrTableRow5.Visible = True
            End If

            If childRows(0).Item("ItemNum3") Is System.DBNull.Value Then
                Me.XrTableRow6.Visible = False
            Else
                Me.XrTableRow6.Visible = True
            End If

            If childRows(0).Item("ItemNum2") Is System.DBNull.Value Then
                Me.XrTableRow7.Visible = False
            Else
                Me.XrTableRow7.Visible = True
            End If


        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Reads the current row of DetailReport, not of the main report; if that fails, the previous
    ''' row's styles stay.
    ''' </summary>
    Private Sub AnalysisDetail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles AnalysisDetail.BeforePrint
        Dim currRow As DataRow
        Try
            currRow = CType(Me.DetailReport.GetCurrentRow(), DataRowView).Row
        Catch ex As Exception
            Return
        End Try

        ' The same cells print every detail row, so each branch must set alignment and font.
        ' Dropping an Else would carry one row's style into the next.
        If currRow("SlNum") > 10000 Then
            ' The test is strict: 10001 and up align right, while 10000 itself is justified.
            xrcDescription.TextAlignment = TextAlignment.TopRight
        Else
            xrcDescription.TextAlignment = TextAlignment.TopJustify
        End If

        ' Only SlNum 10010 and 10100 print bold.
        If currRow("SlNum") = 10010 Or currRow("SlNum") = 10100 Then
            ' Description and amount always get matching fonts.
            xrcDescription.Font = New Font("Arial", 10, FontStyle.Bold)
            xrcAmount.Font = New Font("Arial", 10, FontStyle.Bold)
        Else
            xrcDescription.Font = New Font("Arial", 9, FontStyle.Regular)
            xrcAmount.Font = New Font("Arial", 9, FontStyle.Regular)
        End If


    End Sub

End Class
