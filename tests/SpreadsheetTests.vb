Imports blMelsaRo
Imports ClosedXML.Excel
Imports SpreadsheetGear.Windows.Forms

' Spreadsheet jobs of MasterDB: basic rates written and read back, estimate and NS items imported,
' the estimate statement written; the file dialogs and the spreadsheet window answered by the tests.
Public Class SpreadsheetTests
    Implements IDisposable

    ' Answers Mono's file dialog (CommonDialog+DialogForm), which may start in a folder that does not
    ' exist: first to the home folder ("Personal"), then the path into "File name:" and Open/Save.
    Private Shared Function FileAnswer(ByVal path As String) As Action(Of Form)
        ' n lives in the closure, so it counts the DialogForm calls made to this one returned
        ' action: the first call only moves the dialog to the home folder, and each later call
        ' types the path and presses the button. Each call site here makes a fresh FileAnswer for
        ' that reason.
        Dim n As Integer = 0
        Return Sub(f)
                   ' Any other form passes through untouched and does not advance n.
                   If f.GetType().Name <> "DialogForm" Then Return
                   ' This gathers the form and every nested control breadth-first. The list grows
                   ' while i walks it, which a For Each could not allow, and the loop ends once no
                   ' new children are added.
                   Dim all As New List(Of Control)({f}), i As Integer = 0
                   While i < all.Count
                       all.AddRange(all(i).Controls.Cast(Of Control))
                       i += 1
                   End While
                   n += 1
                   If n = 1 Then
                       ' OnClick is protected, so it is reached through reflection. This raises
                       ' the click on whichever control reads "Personal", not only on a Button.
                       ' First throws if no control has that text.
                       GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(all.First(Function(c) c.Text = "Personal"), {EventArgs.Empty})
                       Return
                   End If
                   ' The file-type combo shows a "*." pattern, so the first combo without one is
                   ' taken as the name box.
                   all.OfType(Of ComboBox).First(Function(c) Not c.Text.StartsWith("*.")).Text = path
                   Dim ok = all.OfType(Of Button).First(Function(b) b.Text = "Open" OrElse b.Text = "Save")
                   ' The click is queued on the dialog's message loop and runs only after this
                   ' callback has returned.
                   f.BeginInvoke(New Action(AddressOf ok.PerformClick))
               End Sub
    End Function

    ' Saves the last spreadsheet window's workbook through its Save button; returns the saved sheet.
    Private Shared Function SaveWindow(ByVal path As String) As IXLWorksheet
        ' The save button is found by its control name on the designer window listed last. Leaving
        ' the Using ends the answering once the click has run.
        Using New Answerer("OK", FileAnswer(path))
            CType(Application.OpenForms.OfType(Of WorkbookDesigner).Last().Controls("saveButton"), Button).PerformClick()
        End Using
        ' Reading the file back with ClosedXML checks what reached the disk, not the window's own
        ' copy. The returned sheet's workbook keeps the path, so a later Save writes to the same
        ' file.
        Return New XLWorkbook(path).Worksheet(1)
    End Function

    ' The cells of a block as text: "|" between cells, "/" between rows.
    Private Shared Function Text(ByVal s As IXLWorksheet, ByVal address As String) As String
        ' If B2:C3 holds a and b over c and an empty cell, the result is "a|b/c|". Empty cells
        ' still take a slot, which is why the expected strings end in runs of "|".
        Return String.Join("/", s.Range(address).Rows().Select(Function(r) String.Join("|", r.Cells().Select(Function(c) c.GetString()))))
    End Function

    ' A new .xlsx file whose Sheet1 holds the rows from A1 (Nothing leaves a cell empty).
    Private Shared Function Book(ByVal path As String, ByVal ParamArray rows()() As Object) As String
        Using wb As New XLWorkbook
            Dim s = wb.AddWorksheet("Sheet1")
            For r = 0 To rows.Length - 1
                For c = 0 To rows(r).Length - 1
                    ' Indexes are shifted by one because ClosedXML cells are 1-based. FromObject
                    ' keeps numbers as numbers and strings as text, so 7 and "0007" land on the
                    ' sheet differently.
                    If rows(r)(c) IsNot Nothing Then s.Cell(r + 1, c + 1).Value = XLCellValue.FromObject(rows(r)(c))
                Next
            Next
            wb.SaveAs(path)
        End Using
        Return path
    End Function

    ' Runs an import with the file dialog answered by path; returns the messages shown.
    Private Shared Function Import(ByVal path As String, ByVal job As Action) As List(Of String)
        ' The messages are read inside the Using, before the Answerer is disposed.
        Using a As New Answerer("OK", FileAnswer(path))
            job()
            Return a.Messages
        End Using
    End Function

    ' Master with sub-head 1, heading 1.1 over rate items 1.1.1 and 1.1.2, and rate item 1.2; estimate
    ' "Est" holding 1.1.1 (5 of it, as its 1.1) and the name of work; returns the folder.
    Private Shared Function Setup(ByRef master As String, ByRef est As String) As String
        ' NewEst fills master and est through ByRef. The rows below then go into those two files
        ' before any estimate is opened.
        Dim folder As String = NewEst(master, est)
        Insert(master, "SubHeads", "SubHeadNo,SubHeadName", 1, "Earth work")
        ' The heading 1.1 has rate 0 and is not a rate item, unlike its two children and 1.2.
        Insert(master, "DSR", DsrCols, "1.1", "Excavation", "", 1, 1.0, 0D, False, 1, "01.0001", 1)
        Insert(master, "DSR", DsrCols, "1.1.1", "In soil", "cum", 1, 1.0, 100D, True, 1, "01.0001.01", 1)
        Insert(master, "DSR", DsrCols, "1.1.2", "In rock", "cum", 1, 1.0, 300D, True, 1, "01.0001.02", 1)
        Insert(master, "DSR", DsrCols, "1.2", "Filling", "cum", 1, 1.0, 80D, True, 1, "01.0002", 1)
        ' Only 1.1.1 is in the estimate, under its own number 1.1, with quantity 5.
        Insert(est, "Items", ItemCols, "1.1", "1.1.1", "In soil", "cum", 1, 1.0, 100D, True, 1, 5.0, "01.0001.01", 1)
        Insert(est, "EstData", "ID,NameOfWork", "d", "Road to Hill")
        Return folder
    End Function

    ' Fields of a master item as text, "|" between them.
    Private Shared Function Item(ByVal num As String) As String
        ' A blank field, such as the Unit of a heading, prints as nothing because DBNull's text is
        ' empty. An unknown number makes FindByItemNum return Nothing, and the field lookup then
        ' fails.
        Return String.Join("|", "Description,ItemTyp,IsRateItem,UnitMod,Unit,Rate,Quantity,IncludeInEst,SubHeadNo".Split(","c).Select(Function(c) dsEstMaster.DSR.FindByItemNum(num)(c).ToString()))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit disposes the test class after each test, so designer windows left open by one test
        ' are closed before the next. ToList copies the list first, because closing a form takes
        ' it out of OpenForms.
        For Each w In Application.OpenForms.OfType(Of WorkbookDesigner).ToList()
            w.Close()
        Next
    End Sub

    <Fact>
    Public Sub BasicRatesGoToSheetAndMarketRatesComeBack()
        Dim master As String = Nothing, est As String = Nothing, folder = Setup(master, est)
        Dim bm = "CompId,CompDesc,nUnit,UnitDesc,Rate,Analyse,cSortBy,CompType"
        ' Of these four, only Cement and Sand reach the sheet: Mason has CompType 2 and Lime is
        ' not analysed. The rows come in cSortBy order, 0007 before 0012.
        Insert(master, "DSR_BM", bm, "0012", "Sand", 1, "cum", 1500D, True, "0012", 1)
        Insert(master, "DSR_BM", bm, "0007", "Cement", 50, "kg", 300D, True, "0007", 1)
        Insert(master, "DSR_BM", bm, "0020", "Mason", 1, "day", 700D, True, "0020", 2)
        Insert(master, "DSR_BM", bm, "0030", "Lime", 1, "kg", 9D, False, "0030", 1)
        OpenEstimate(master, folder, "Est")
        Dim path = IO.Path.Combine(folder, "rates.xlsx")

        Using a As New Answerer()
            oMasterDB.WriteBasicRatesToExcel(AnalysisTypeEnum.DSRanalysis)
            ' Single also proves that exactly one message was shown.
            Assert.Contains("Enter the market rates in the F column", a.Messages.Single())
        End Using
        Dim s = SaveWindow(path)
        ' Codes go in as typed entries, so "0007" is the number 7 on the sheet.
        Assert.Equal("N/W: Road to Hill|||||/Code|Description||Unit||Rate/7|Cement|50|kg||300/12|Sand|1|cum||1500/|||||", Text(s, "A1:F5"))

        ' Cement gets the market rate 320, Sand's rate is blanked, and an unknown code 0099 is
        ' added with a rate. Save writes these changes to rates.xlsx before the import reads it.
        s.Cell("F3").Value = 320
        s.Cell("F4").Clear()
        s.Cell("A5").Value = "0099"
        s.Cell("F5").Value = 5
        s.Workbook.Save()
        ' Both problems come in one message, Sand identified by its sheet row 4, and the import
        ' still reports completion.
        Assert.Equal({"Could not find basic resource rate code: " & vbNewLine & "0099" & vbNewLine & "Rate is blank for the following: " & vbNewLine & "Code: 0012, RowNo: 4" & vbNewLine,
                      "Import of basic resource rates from excel completed."}, Import(path, Sub() oMasterDB.ImportBasicRatesFromExcel(AnalysisTypeEnum.DSRanalysis)))
        ' Cement takes 320 while Sand keeps 1500, so a blank cell leaves the stored rate alone.
        Assert.Equal({"320", "1500"}, Vals(dsEstMaster.DSR_BM, "Rate", "0007", "0012"))
    End Sub

    <Fact>
    Public Sub ImportBasicRatesFollowsEachAnalysisAndRefusesABadFile()
        Dim master As String = Nothing, est As String = Nothing, folder = Setup(master, est)
        ' In the master, 0007 is analysed and 0030 is not. The estimate holds 0007 and 0012, both
        ' with CompType 1.
        Insert(master, "DSR_BM", "CompId,Rate,NSrate,Analyse", "0007", 300D, 310D, True)
        Insert(master, "DSR_BM", "CompId,Rate,NSrate,Analyse", "0030", 9D, 10D, False)
        Insert(est, "DSR_BM", "CompId,Rate,Analyse,CompType", "0007", 300D, True, 1)
        Insert(est, "DSR_BM", "CompId,Rate,Analyse,CompType", "0012", 1500D, True, 1)
        OpenEstimate(master, folder, "Est")
        ' Row 3 gives 7 as a number and row 4 gives "0030" as text, each with a market rate in
        ' column F.
        Dim path = Book(IO.Path.Combine(folder, "r.xlsx"), {"N/W"}, {"Code"}, {7, Nothing, Nothing, Nothing, Nothing, 320}, {"0030", Nothing, Nothing, Nothing, Nothing, 11})
        Dim completed = "Import of basic resource rates from excel completed."

        ' NS analysis: market rates to NSrate, of analysed codes only.
        Assert.Equal({"Could not find basic resource rate code: " & vbNewLine & "0030", completed}, Import(path, Sub() oMasterDB.ImportBasicRatesFromExcel(AnalysisTypeEnum.NSItemAnalysis)))
        ' The Rate of 0007 stays 300, and the NSrate of the unanalysed 0030 stays 10.
        Assert.Equal({"300", "320", "10"}, Vals(dsEstMaster.DSR_BM, "Rate", "0007").Concat(Vals(dsEstMaster.DSR_BM, "NSrate", "0007", "0030")))
        ' Justification: rates cleared first, so a code missing from the sheet is left blank and reported.
        Dim msgs = Import(path, Sub() oMasterDB.ImportBasicRatesFromExcel(AnalysisTypeEnum.Justification))
        Assert.EndsWith("Some of the rates required are not found in excel" & vbNewLine & "They have been marked with lightpink colour", msgs(0))
        ' These values come from the estimate's table, not the master's.
        Assert.Equal({"320", ""}, Vals(dsCurrEst.DSR_BM, "Rate", "0007", "0012"))
        ' Not a workbook.
        IO.File.WriteAllText(path, "plain text")
        ' The failure message is the only one shown, and no completion message follows it.
        Assert.Equal({"Could not import basic resource rates"}, Import(path, Sub() oMasterDB.ImportBasicRatesFromExcel(AnalysisTypeEnum.DSRanalysis)))
        ' The failed import leaves the master rate at 300.
        Assert.Equal("300", Vals(dsEstMaster.DSR_BM, "Rate", "0007")(0))
    End Sub

    <Fact>
    Public Sub ImportBasicRatesPadsNumericCodesButNotItemNumbers()
        Dim master As String = Nothing, est As String = Nothing, folder = Setup(master, est)
        Insert(master, "DSR_BM", "CompId,NSrate,Analyse", "0007", 310D, True)
        Insert(master, "DSR_BM", "CompId,Analyse", "3.4", True)
        OpenEstimate(master, folder, "Est")
        ' Row 3 holds the text "3.4" and row 4 the number 7.
        Dim path = Book(IO.Path.Combine(folder, "r.xlsx"), {"N/W"}, {"Code"}, {"3.4", Nothing, Nothing, Nothing, Nothing, 95}, {7, Nothing, Nothing, Nothing, Nothing, 320})

        Assert.Equal({"Import of basic resource rates from excel completed."}, Import(path, Sub() oMasterDB.ImportBasicRatesFromExcel(AnalysisTypeEnum.NSItemAnalysis)))
        ' The number 7 was matched to "0007" and "3.4" was matched unchanged, with no code
        ' reported missing.
        Assert.Equal({"95", "320"}, Vals(dsEstMaster.DSR_BM, "NSrate", "3.4", "0007"))
    End Sub

    <Fact>
    Public Sub ImportEstSelectsListedItemsAndAddsNewOnes()
        Dim master As String = Nothing, est As String = Nothing, folder = Setup(master, est)
        OpenEstimate(master, folder, "Est")
        ' 1.2 is switched on before the import, so the result shows whether the import turns it
        ' off.
        dsEstMaster.DSR.FindByItemNum("1.2").IncludeInEst = True
        ' Row 1 is a header, and rows starting N or M add new items under the master number in
        ' column B. A blank column B puts the row under the NS item above. One row names the
        ' unknown item 9.9, and 1.2 sits after an empty row.
        Dim path = Book(IO.Path.Combine(folder, "est.xlsx"), {"Item", "Qty"}, {"1.1.2", 7}, {"1.1.1"},
                        {"N1", "1.2", "Extra works"}, {"N2", Nothing, "Rock cutting", 10, "cum", 450, 3},
                        {"M1", "1.1.1", "In slush", 1, "cum", 120, 2}, {"9.9", 4}, {}, {"1.2", 1})

        Dim msgs = Import(path, AddressOf oMasterDB.ImportEstFromExcel)

        Assert.Equal("Could not find item 9.9 in master schedule", msgs(0))
        Assert.StartsWith("Items have been imported.", msgs(1))
        Dim dsr = dsEstMaster.DSR
        ' The heading 1.1 is included once its child 1.1.1 is. 1.2 ends False, although a row
        ' after the empty row lists it.
        Assert.Equal({"True", "True", "True", "False"}, Vals(dsr, "IncludeInEst", "1.1", "1.1.1", "1.1.2", "1.2"))
        ' 1.1.1, listed without a quantity, keeps 5, while 1.1.2 takes 7.
        Assert.Equal({"5", "7"}, Vals(dsr, "Quantity", "1.1.1", "1.1.2"))
        ' New numbers add J to the master number, and a chained row adds ".1" to the NS item above
        ' it. N1 under 1.2 becomes 1.2J (type 3, not a rate item), N2 becomes 1.2J.1, and the M
        ' row under 1.1.1 becomes 1.1.1J (type 2).
        Assert.Equal({"Extra works|3|False|1|||0|True|1", "Rock cutting|3|True|10|cum|450|3|True|1", "In slush|2|True|1|cum|120|2|True|1"},
                     {"1.2J", "1.2J.1", "1.1.1J"}.Select(Function(n) Item(n)))
        ' The import opens no spreadsheet window.
        Assert.Empty(Application.OpenForms.OfType(Of WorkbookDesigner))
        ' A file that is not a workbook.
        IO.File.WriteAllText(path, "plain text")
        Assert.Equal({"Select a excel compatible workbook"}, Import(path, AddressOf oMasterDB.ImportEstFromExcel))
    End Sub

    <Fact>
    Public Sub ImportNSitemsAddsNewItemsAndReportsBadRows()
        Dim master As String = Nothing, est As String = Nothing, folder = Setup(master, est)
        OpenEstimate(master, folder, "Est")
        ' Counted from 1, the sheet rows are: 2 a new NS item, 3 a row not marked N or M, 4 a
        ' modified item, 5 an unknown master number, 6 a chained row under that failed row, 7 an
        ' item with no unit, and 8 a chained row under it.
        Dim path = Book(IO.Path.Combine(folder, "ns.xlsx"), {"Item"}, {"N1", "1.2", "Rock cutting", 1, "cum", 450, 9}, {"7.1", "1.2"},
                        {"M1", "1.1.1", "In slush", 1, "cum", 120}, {"N2", "4.4", "After unknown"}, {"N3", Nothing, "Chained"},
                        {"N4", "1.2", "No unit", 2, Nothing, 100}, {"N5", Nothing, "Chained"})

        ' Messages follow the sheet's row order and quote sheet row numbers. A chained row fails
        ' when the row above it was not added, and the import still completes.
        Assert.Equal({"The column should contain either NS or Modified Schedule item", "Could not find Item Num 4.4" & vbNewLine & "in Master Database",
                      "Sub Items should be placed below main items Row - 6", "Error in unit and / or rate", "Sub Items should be placed below main items Row - 8",
                      "Import of items Completed"}, Import(path, AddressOf oMasterDB.ImportNSitemsFromExcel))
        ' Only 1.2J and 1.1.1J were added, because the row with no unit was refused.
        Assert.Equal({"1.1.1J", "1.2J"}, dsEstMaster.DSR.Select("ItemTyp > 1", "ItemNum").Select(Function(r) CStr(r("ItemNum"))))
        ' No quantity: these are not for the estimate.
        Assert.Equal({"Rock cutting|3|True|1|cum|450||True|1", "In slush|2|True|1|cum|120||True|1"}, {"1.2J", "1.1.1J"}.Select(Function(n) Item(n)))
    End Sub

    <Fact>
    Public Sub CompStatementWritesTheEstimateAndTheNIT()
        Dim master As String = Nothing, est As String = Nothing, folder = Setup(master, est)
        ' Estimate entries 1 and 2 point to master 1.1 and 1.2, and 1.2 is priced per 10 sqm.
        Insert(est, "Items", ItemCols, "1", "1.1", "Excavation", "", 1, 1.0, 0D, False, 1, 0.0, "01.0001", 1)
        Insert(est, "Items", ItemCols, "2", "1.2", "Filling", "sqm", 10, 10.0, 250D, True, 1, 7.0, "01.0002", 1)
        ' The total 675 is 500 + 175, matching the amounts set below.
        Insert(est, "EstTotals", "ID,TotalAmount", "t", 675D)
        OpenEstimate(master, folder, "Est")
        ' The carriage return in the name is written as a space on the sheet.
        dsCurrEst.EstData(0).NameOfWork = "Road to" & vbCr & "Hill"
        ' Amounts are written as set here: 5 × 100 = 500, and 7 × 250 / 10 = 175.
        dsCurrEst.Items.FindByItemNum("1.1.1").Amount = 500
        dsCurrEst.Items.FindByItemNum("1.2").Amount = 175

        Using a As New Answerer()
            oMasterDB.WriteCompStatementToExcel(Nothing, StatementTypeEnum.Estimate)
            Assert.Equal({"Export of estimate completed"}, a.Messages)
        End Using
        ' Column A joins the estimate and master numbers with a line feed, and G and H repeat them
        ' in separate cells. A UnitMod of 10 shows as "10sqm", and the total lands in F6.
        Assert.Equal("Road to Hill|||||||/ItemNo|Description|Unit|Quantity|Rate|Amount||/1" & vbLf & "1.1|Excavation|||||1|1.1/" &
                     "1.1" & vbLf & "1.1.1|In soil|cum|5|100|500|1.1|1.1.1/2" & vbLf & "1.2|Filling|10sqm|7|250|175|2|1.2/|||||675||",
                     Text(SaveWindow(IO.Path.Combine(folder, "est.xlsx")), "A1:H6"))

        Using New Answerer()
            oMasterDB.WriteCompStatementToExcel(Nothing, StatementTypeEnum.NITforPercentageRateTender)
        End Using
        ' The NIT starts one row lower and column A holds only the estimate number. Rates also
        ' appear in words, H holds the master number, and the total sits in G6.
        Assert.Equal("ItemNo|Description|Unit|Quantity|Rate in Figures|Rate in Words|Amount|/1|Excavation||||||1.1/" &
                     "1.1|In soil|cum|5|100|" & oEstimate.GetRateinWords(100) & "|500|1.1.1/2|Filling|10sqm|7|250|" & oEstimate.GetRateinWords(250) & "|175|1.2/||||||675|",
                     Text(SaveWindow(IO.Path.Combine(folder, "nit.xlsx")), "A2:H6"))
    End Sub

    <Fact>
    Public Sub CompStatementWritesTendererColumnsAndSummaryLines()
        Dim master As String = Nothing, est As String = Nothing, folder = Setup(master, est)
        ' TendererNum gives each tenderer its place in the "n/count" header.
        Insert(est, "Tenderers", "TendererNum,ContractorID,Name,Title", 1.0, "C1", "Kumar", "M/s")
        Insert(est, "Tenderers", "TendererNum,ContractorID,Name,Title", 2.0, "C2", "Rao", "M/s")
        Insert(est, "EstTotals", "ID,TotalAmount", "t", 1750D)
        OpenEstimate(master, folder, "Est")
        Dim cs As New DataTable
        For Each c In "SortBy,EstItemNum,ItemNum,Description,Unit".Split(","c)
            cs.Columns.Add(c)
        Next
        cs.Columns.Add("ItemTyp", GetType(Integer))
        cs.Columns.Add("IsRateItem", GetType(Boolean))
        For Each c In "UnitMod,Quantity,Rate,Amount,C1Rate,C1Amt,C2Rate,C2Amt".Split(","c)
            cs.Columns.Add(c, GetType(Double))
        Next
        ' For each tenderer the table carries a Rate and an Amt column, named after its
        ' ContractorID. The three summary rows follow the item.
        cs.Rows.Add("01.0002", "1", "1.2", "Filling", "cum", 1, True, 1, 7, 250, 1750, 240, 1680, 260, 1820)
        cs.Rows.Add("T1", Nothing, Nothing, "Total", Nothing, 99, Nothing, Nothing, Nothing, Nothing, 1750, Nothing, 1680, Nothing, 1820)
        cs.Rows.Add("T2", Nothing, Nothing, "Percentage on Estimated Cost", Nothing, 99, Nothing, Nothing, Nothing, Nothing, Nothing, -4, Nothing, 4, Nothing)
        cs.Rows.Add("T3", Nothing, Nothing, "Tender Position", Nothing, 99, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 1, Nothing, 2)

        Using a As New Answerer()
            oMasterDB.WriteCompStatementToExcel(cs, StatementTypeEnum.ComparativeStatement)
            Assert.Equal({"Export of comparative statement completed"}, a.Messages)
        End Using
        Dim s = SaveWindow(IO.Path.Combine(folder, "cs.xlsx"))
        ' Each tenderer takes two columns starting at G: row 2 holds "n/count" and row 3 holds
        ' title and name. K and L hold the estimate and master numbers. Percentages of -4 and 4
        ' read "4% below" and "4% above", and positions 1 and 2 read "1st lowest" and "2nd
        ' lowest".
        Assert.Equal("||||||1/2||2/2|||/||||||M/s Kumar||M/s Rao|||/ItemNo|Description|Unit|Quantity|Rate|Amount|Rate|Amount|Rate|Amount||/" &
                     "1" & vbLf & "1.2|Filling|cum|7|250|1750|240|1680|260|1820|1|1.2/|Total||||1750||1680||1820||/" &
                     "|Percentage on Estimated Cost|||||4% below||4% above|||/|Tender Position|||||1st lowest||2nd lowest|||", Text(s, "A2:L8"))
        ' Only the first lowest tender is set in bold.
        Assert.Equal({True, False}, {s.Cell("G8").Style.Font.Bold, s.Cell("I8").Style.Font.Bold})

        ' The eleventh tenderer's columns are AA and AB.
        For n = 3 To 11
            Dim t = dsCurrEst.Tenderers.NewTenderersRow
            t.TendererNum = n : t.ContractorID = "C" & n : t.Title = "M/s" : t.Name = "T" & n
            dsCurrEst.Tenderers.AddTenderersRow(t)
            ' Tenderer n starts at column 7 + 2 × (n − 1). For n = 11 that is column 27, AA, with
            ' Amount in column 28, AB.
            cs.Columns.Add("C" & n & "Rate", GetType(Double))
            cs.Columns.Add("C" & n & "Amt", GetType(Double))
        Next
        ' Only the eleventh tenderer's amount is set, so AA5 stays blank.
        cs.Rows(0)("C11Amt") = 1700
        Using a As New Answerer()
            oMasterDB.WriteCompStatementToExcel(cs, StatementTypeEnum.ComparativeStatement)
            Assert.Equal({"Export of comparative statement completed"}, a.Messages)
        End Using
        Assert.Equal("11/11|/M/s T11|/Rate|Amount/|1700", Text(SaveWindow(IO.Path.Combine(folder, "cs11.xlsx")), "AA2:AB5"))
    End Sub
End Class
