''' <summary>
''' Before each detail record prints, this report reads the record's child description data and
''' shows or hides four table rows, one per filled ItemNum2 to ItemNum5 column. A failed lookup
''' hides all four rows. The footer passes its two stamp tables and the key "totalbasicresources" to
''' a shared helper.
''' </summary>
Public Class xrTotalBasicResByRateCode

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Each branch sets Visible explicitly, so a row hidden for one record does not stay hidden for
    ''' the next.
    ''' </summary>
    Private Sub ItemDetail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles ItemDetail.BeforePrint
        Try
            Dim cRowsDescs As DataRow()
            ' GetCurrentRow must return a DataRowView; any other value makes the cast throw and
            ' the Catch hides all four rows.
            Dim row As DataRow = CType(GetCurrentRow(), System.Data.DataRowView).Row

            cRowsDescs = row.GetChildRows("BML_BM_BasicMatLab")
            ' Only the first description row of the first child is read. With no child or
            ' description rows the indexing throws, and the Catch hides the rows for
            ' ItemNum2 to ItemNum5.
            Dim cRowsDesrTasks As DataRow() = cRowsDescs(0).GetChildRows("BasicMatLab_ItemFullDesc")

            ' The columns map in reverse order: ItemNum5 drives XrTableRow4 and ItemNum2 drives
            ' XrTableRow7.
            If cRowsDesrTasks(0)("ItemNum5") Is DBNull.Value Then
                XrTableRow4.Visible = False
            Else
                XrTableRow4.Visible = True
            End If

            If cRowsDesrTasks(0)("ItemNum4") Is DBNull.Value Then
                XrTableRow5.Visible = False
            Else
                XrTableRow5.Visible = True
            End If

            If cRowsDesrTasks(0)("ItemNum3") Is DBNull.Value Then
                XrTableRow6.Visible = False
            Else
                XrTableRow6.Visible = True
            End If

            If cRowsDesrTasks(0)("ItemNum2") Is DBNull.Value Then
                XrTableRow7.Visible = False
            Else
                XrTableRow7.Visible = True
            End If

        Catch ex As Exception
            XrTableRow4.Visible = False
            XrTableRow5.Visible = False
            XrTableRow6.Visible = False
            XrTableRow7.Visible = False
        End Try

    End Sub

    Private Sub ReportFooter_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles ReportFooter.BeforePrint
        TPreportsFunc.PrintStampsInReports(XrTableStamps1, XrTableStamps2, "totalbasicresources")
    End Sub
End Class
