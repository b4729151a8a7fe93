' Builds and previews the estimate's printed reports. openXrReport maps a report key to a report
' class, filters and sorts the DefaultView of tables in dsCurrEst or dsEstMaster, binds the whole
' dataset as the report's data source, and passes the report to ShowPreviewDlg. ShowPreviewDlg
' hides one printing command, adds a diagonal watermark, shows the modal preview and then disposes
' the report. Because the views are shared, most branches clear their row filter after the preview
' returns. PrintStampsInReports fills two stamp tables from the report's StampsForReport row
' through setStampLine, and hides a table whose cells all come out blank.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting.Drawing
Imports DevExpress.XtraPrinting
Imports System.Windows.Forms
Imports blMelsaRo
Public Module TPreportsFunc

    ''' <summary>
    ''' An unknown key matches no Case, so nothing is shown. The filters act on each table's shared
    ''' DefaultView, which is how the report sees only the chosen rows. Because the preview is
    ''' modal, a reset placed after ShowPreviewDlg runs only once the preview is closed.
    ''' </summary>
    Public Sub openXrReport(ByVal pReportName As String)
        Select Case pReportName
            Case "aorjust"
                Dim rpt As New xrAORjust()
                dsCurrEst.DSR.DefaultView.RowFilter = "IsRateItem=true and Analyse=true"
                dsCurrEst.DSR.DefaultView.Sort = "SortBy"
                rpt.DataSource = dsCurrEst
                rpt.Name = "AOR for Justification"
                ShowPreviewDlg(rpt)
                ' Clears the filter so later users of DSR see every row again; the sort is left as
                ' set.
                dsCurrEst.DSR.DefaultView.RowFilter = ""
            Case "detest", "briefde"
                Dim r As New xrDetEst
                dsCurrEst.Items.DefaultView.RowFilter = ""
                dsCurrEst.Items.DefaultView.Sort = "SortBy"
                r.DataSource = dsCurrEst
                r.Name = "Detailed Estimate"
                ' Both keys use the same report class. With CanGrow off, the description cell
                ' keeps its designed height, so long descriptions are cut short rather than
                ' growing the row.
                If pReportName = "briefde" Then
                    r.Name = "Brief Detailed Estimate"
                    r.xrcDescription.CanGrow = False
                End If
                ShowPreviewDlg(r)
            Case "juststat", "briefjuststat"
                Dim r As New xrJustStatement
                dsCurrEst.Items.DefaultView.RowFilter = ""
                dsCurrEst.Items.DefaultView.Sort = "SortBy"
                r.DataSource = dsCurrEst
                r.Name = "Justification Statement"
                If pReportName = "briefjuststat" Then
                    r.Name = "Brief Justification Statement"
                    r.xrcDescription.CanGrow = False
                End If
                ShowPreviewDlg(r)
            Case "nitscheduleirt", "nitscheduleprt"
                Dim r As New xrNITsch
                ' A single report class serves both tender types, and the IsItemRateTender flag
                ' picks which layout applies.
                If pReportName = "nitscheduleirt" Then
                    r.Name = "NIT schedule for Item Rate Tender"
                    r.IsItemRateTender = True
                Else
                    r.Name = "NIT schedule for Percentage Rate Tender"
                    r.IsItemRateTender = False
                End If
                dsCurrEst.Items.DefaultView.RowFilter = ""
                dsCurrEst.Items.DefaultView.Sort = "SortBy"
                r.DataSource = dsCurrEst
                ShowPreviewDlg(r)
            Case "abstract"
                Dim r As New xrAbstract()
                dsCurrEst.SubHeads.DefaultView.Sort = "EstSubHeadNo"
                r.DataSource = dsCurrEst
                r.Name = "Abstract of Cost"
                ShowPreviewDlg(r)
            Case "basicratesjust", "basicratesblank"
                Dim rpt As New xrBasicResRatesJust
                dsCurrEst.DSR_BM.DefaultView.RowFilter = "CompType=1 and Analyse=true"
                dsCurrEst.DSR_BM.DefaultView.Sort = "cSortBy"
                rpt.DataSource = dsCurrEst
                rpt.Name = "List of Basic Resource Rates for Justification"
                ' The blank variant prints the same filtered rows but hides the rate cell.
                If pReportName = "basicratesblank" Then
                    rpt.Name = "Blank List of Basic Resource Rates for Justification"
                    rpt.xrcRate.Visible = False
                End If
                ShowPreviewDlg(rpt)
                dsCurrEst.DSR_BM.DefaultView.RowFilter = ""
            Case "totalbasicml"
                Dim rpt As New xrTotalBasicResources
                dsCurrEst.BML_BM.DefaultView.RowFilter = "CompType=1"
                dsCurrEst.BML_BM.DefaultView.Sort = "cSortBy"
                rpt.DataSource = dsCurrEst
                rpt.Name = "Total Basic Resources"
                ShowPreviewDlg(rpt)
                dsCurrEst.BML_BM.DefaultView.RowFilter = ""
            Case "basicmlbyitemno"
                Dim rpt As New xrTotalBasicResByItemNum
                dsCurrEst.Items.DefaultView.RowFilter = "IsRateItem=true and HasAnalysis=true"
                dsCurrEst.Items.DefaultView.Sort = "SortBy"
                rpt.DataSource = dsCurrEst
                rpt.Name = "Total Basic Resources by Item Number"
                ShowPreviewDlg(rpt)
                dsCurrEst.Items.DefaultView.RowFilter = ""
            Case "basicmlbyratecode"
                Dim rpt As New xrTotalBasicResByRateCode
                dsCurrEst.BML_BM.DefaultView.RowFilter = "CompType=1"
                dsCurrEst.BML_BM.DefaultView.Sort = "cSortBy"
                ' This report reads two tables, so both filters are set here and both are cleared
                ' after the preview.
                dsCurrEst.DSR.DefaultView.RowFilter = "IsRateItem=true and not subanalysisitem"
                rpt.DataSource = dsCurrEst
                rpt.Name = "Total Basic Resources by Resource Code"
                ShowPreviewDlg(rpt)
                dsCurrEst.BML_BM.DefaultView.RowFilter = ""
                dsCurrEst.DSR.DefaultView.RowFilter = ""
            Case "mbasicresources", "mbasicresourcesfull"
                Dim rpt As New xrBasicResources
                dsEstMaster.DSR_BM.DefaultView.RowFilter = "CompType=1"
                dsEstMaster.DSR_BM.DefaultView.Sort = "cSortBy"
                rpt.DataSource = dsEstMaster
                ' The condition is appended to the base filter, giving "CompType=1 and
                ' Analyse=true" for the short key, while the full key keeps only CompType=1.
                If pReportName = "mbasicresources" Then _
                    dsEstMaster.DSR_BM.DefaultView.RowFilter &= " and Analyse=true"
                rpt.Name = "Basic Resources"
                ShowPreviewDlg(rpt)
                dsEstMaster.DSR_BM.DefaultView.RowFilter = ""
            Case "sor", "sorfull", "soranalysetrue"
                Dim rpt As New xrSOR
                dsEstMaster.DSR.DefaultView.Sort = "SortBy"
                rpt.DataSource = dsEstMaster
                ' "sor" shows rows included in the estimate, "soranalysetrue" shows rows marked
                ' for analysis, and "sorfull" shows every row.
                If pReportName = "sor" Then
                    dsEstMaster.DSR.DefaultView.RowFilter = "IncludeInEst=true"
                ElseIf pReportName = "soranalysetrue" Then
                    dsEstMaster.DSR.DefaultView.RowFilter = "Analyse=true"
                Else
                    dsEstMaster.DSR.DefaultView.RowFilter = ""
                End If
                rpt.Name = "Schedule of Rates"
                ShowPreviewDlg(rpt)
                dsEstMaster.DSR.DefaultView.RowFilter = ""
            Case "aor", "aorfull", "aoranalysetrue"
                Dim rpt As New xrAOR
                dsEstMaster.DSR.DefaultView.Sort = "sortBy"
                rpt.DataSource = dsEstMaster
                ' Uses the same three keys as the schedule above, but every filter here also
                ' requires IsRateItem.
                If pReportName = "aor" Then
                    dsEstMaster.DSR.DefaultView.RowFilter = "IsRateItem=true and IncludeInEst=true"
                ElseIf pReportName = "aoranalysetrue" Then
                    dsEstMaster.DSR.DefaultView.RowFilter = "IsRateItem=true and Analyse=true"
                Else
                    dsEstMaster.DSR.DefaultView.RowFilter = "IsRateItem=true"
                End If
                rpt.Name = "Analysis of Rates"
                ShowPreviewDlg(rpt)
                dsEstMaster.DSR.DefaultView.RowFilter = ""
        End Select
    End Sub

    Private Sub ShowPreviewDlg(ByVal pxrReport As XtraReport)
        With pxrReport.PrintingSystem
            ' Hides printing-system command 24 in the preview, and only changes its visibility
            ' when it is not already hidden.
            If .GetCommandVisibility(CType(24, PrintingSystemCommand)) <> CommandVisibility.None Then
                .SetCommandVisibility(CType(24, PrintingSystemCommand), CommandVisibility.None)
            End If
        End With
        ' Any error while setting the watermark is swallowed, so the preview still opens without
        ' it.
        Try
            With pxrReport.Watermark
                .Text = "MelsaRo DEMO VERSION"
                .TextDirection = DirectionMode.ForwardDiagonal
                ' Keeps the watermark's current font family and changes only the size, to 32.
                .Font = New Drawing.Font(.Font.FontFamily, 32)
                .ForeColor = Drawing.Color.DodgerBlue
                .TextTransparency = 150
                .ShowBehind = False
            End With
        Catch ex As Exception

        End Try
        Try
            pxrReport.ShowPreviewDialog()
        Finally
            pxrReport.PrintingSystem.Dispose()
            pxrReport.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Table 1 holds the top stamps and table 2 the bottom ones. Rows 1 to 3 and cells 0 and 1 of
    ''' each table are filled, so each table needs at least four rows and two cells, and row 0 is
    ''' left untouched.
    ''' </summary>
    Public Sub PrintStampsInReports(ByVal pxrTable1 As XRTable, ByVal pxrTable2 As XRTable, _
                    ByVal pReportName As String)
        ' Column names are a location prefix plus a line number: for example, i=1 and j=2 read
        ' "TR2" into table 1 and "BR2" into table 2.
        Dim StampLocs1() As String = New String() {"TL", "TR"}
        Dim StampLocs2() As String = New String() {"BL", "BR"}
        Dim i, j As Integer
        Dim dstampRow As DataRow
        Dim boolHideTable1, boolHideTable2 As Boolean

        ' Both tables start out marked hidden, and setStampLine clears a table's flag once it
        ' writes any non-blank text into that table.
        boolHideTable1 = True : boolHideTable2 = True
        Try
            ' A failed lookup is handled like a missing row: the message is shown and the tables'
            ' visibility is left unchanged.
            dstampRow = CType(dsCurrEst.StampsForReport.FindByReportID(pReportName), Data.DataRow)
        Catch ex As Exception
            dstampRow = Nothing
        End Try
        If dstampRow Is Nothing Then
            MessageBox.Show("Could not print stamps in the report", "MelsaRo", System.Windows.Forms.MessageBoxButtons.OK)
            Exit Sub
        End If

        For i = 0 To 1
            For j = 1 To 3
                setStampLine(pxrTable1.Rows(j).Cells(i), StampLocs1(i) & j, _
                    dstampRow, boolHideTable1)
                setStampLine(pxrTable2.Rows(j).Cells(i), StampLocs2(i) & j, _
                    dstampRow, boolHideTable2)
            Next
        Next

        ' A table is shown only if at least one of its six filled cells received text.
        If boolHideTable1 Then
            pxrTable1.Visible = False
        Else
            pxrTable1.Visible = True
        End If
        If boolHideTable2 Then
            pxrTable2.Visible = False
        Else
            pxrTable2.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Writes an empty string for DBNull or whitespace-only values, and the trimmed text otherwise.
    ''' The ByRef flag is only ever switched off here, never back on, so a single non-blank cell
    ''' keeps its table visible.
    ''' </summary>
    Private Sub setStampLine(ByVal pxrCell As XRTableCell, _
                            ByVal pColName As String, _
                            ByVal pRow As DataRow, _
                            ByRef pHideStampTable As Boolean)
        If pRow(pColName) Is DBNull.Value OrElse _
            Trim(pRow(pColName)) = "" Then
            pxrCell.Text = ""
        Else
            pxrCell.Text = Trim(pRow(pColName))
            If pHideStampTable Then pHideStampTable = False
        End If

    End Sub
End Module
