' Before each group header prints, looks up the current row's SubHeadNo in the data source's
' SubHeads table and shows that sub-head's number and name.
Imports DevExpress.XtraReports.UI

Public Class xrSOR

    Private Sub GroupHeader1_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles GroupHeader1.BeforePrint
        Try
            Dim drv As DataRowView
            Dim dr As DataRow
            Dim intSubHeadNo As Integer
            drv = CType(Me.GetCurrentRow(), DataRowView)
            intSubHeadNo = drv.Row("SubHeadNo")
            ' DataSource is reached late-bound, so SubHeads must exist on whatever object is bound
            ' at run time.
            dr = CType(Me.DataSource.SubHeads.FindBySubHeadNo(intSubHeadNo), DataRow)
            Me.SubHeadHeader.Text = "Sub Head - " & dr.Item("SubHeadNo") & ": " & dr.Item("SubHeadName")
        Catch ex As Exception
            ' Any failure, including no matching sub head, blanks the header instead of stopping
            ' the print.
            Me.SubHeadHeader.Text = String.Empty
        End Try
    End Sub
End Class
