Imports blMelsaRo

' Estimate options (EstOptions.xml in folder\name, AppOptions.xml in the startup folder) and amounts in words.
Public Class OptionsAndWordsTests

    ''' <summary>
    ''' EstimateOptions works from the globals EstFolder and EstimateFileName. This sets both and
    ''' returns the path of the Works\EstOptions.xml file the options are expected to be written to.
    ''' </summary>
    Private Shared Function NewEstimateFolder() As String
        EstFolder = NewFolder()
        EstimateFileName = "Works"
        IO.Directory.CreateDirectory(IO.Path.Combine(EstFolder, "Works"))
        Return IO.Path.Combine(EstFolder, "Works", "EstOptions.xml")
    End Function

    <Fact>
    Public Sub WriteOptionsThenReadOptionsKeepTheLocksAndNITfields()
        Dim fileName As String = NewEstimateFolder()
        ' Headings and values are parallel arrays: each value is stored under the heading at the
        ' same index.
        Dim headings() As String = {"nwork", "ecost", "NITno"}
        Dim w As New EstimateOptions With {.isEstimateLocked = True, .isTenderLocked = False, .isItemsAnalysisLocked = True, .FullDescHt = 220}
        w.WriteOptions(WriteOptionsCondEnum.ExistingOpt, headings, {"Road to school", "12,50,000", "NIT 7/2026"})

        Assert.True(IO.File.Exists(fileName))
        ' The items analysis lock goes to AppOptions.xml in the startup folder, as IL, not to the
        ' estimate's own file.
        Assert.Contains("<IL>True</IL>", IO.File.ReadAllText(IO.Path.Combine(Application.StartupPath, "AppOptions.xml")))
        Dim r As New EstimateOptions
        r.ReadOptions(False)
        Assert.Equal({True, False, True}, {r.isEstimateLocked, r.isTenderLocked, r.isItemsAnalysisLocked})
        Assert.Equal(220, r.FullDescHt)
        ' An upper bound of 13 gives 14 slots. ReadNITdata fills them in the order of the headings
        ' passed, so the three values land in slots 0 to 2.
        Dim nit(13) As String
        r.ReadNITdata(headings, nit)
        Assert.Equal({"Road to school", "12,50,000", "NIT 7/2026"}, nit.Take(3).ToArray())
    End Sub

    <Fact>
    Public Sub OptionsRewriteKeepsNITfieldsAndMissingFileGivesDefaults()
        ' Rewriting without NIT values keeps the ones in the file.
        NewEstimateFolder()
        Dim o As New EstimateOptions
        ' The first write stores ecost; the second write passes no headings and must not clear it.
        o.WriteOptions(WriteOptionsCondEnum.ExistingOpt, {"ecost"}, {"12,50,000"})
        o.isTenderLocked = True
        o.WriteOptions(WriteOptionsCondEnum.ExistingOpt)
        Dim nit(13) As String
        o.ReadOptions(False)
        o.ReadNITdata({"ecost"}, nit)
        Assert.Equal("12,50,000", nit(0))
        Assert.True(o.isTenderLocked)

        ' No options file: an existing estimate is locked, a new one is not; both write the file.
        Dim fileName As String = NewEstimateFolder()
        Dim locked As New EstimateOptions
        ' No file and False (not a new estimate): all three locks come back True, FullDescHt takes
        ' 150, and the file is written with EL True.
        locked.ReadOptions(False)
        Assert.Equal({True, True, True}, {locked.isEstimateLocked, locked.isTenderLocked, locked.isItemsAnalysisLocked})
        Assert.Equal(150, locked.FullDescHt)
        Assert.Contains("<EL>True</EL>", IO.File.ReadAllText(fileName))
        fileName = NewEstimateFolder()
        Dim unlocked As New EstimateOptions With {.isEstimateLocked = True}
        ' True resets every lock to False, even though isEstimateLocked was set True beforehand.
        unlocked.ReadOptions(True)
        Assert.Equal({False, False, False}, {unlocked.isEstimateLocked, unlocked.isTenderLocked, unlocked.isItemsAnalysisLocked})
        Assert.Contains("<EL>False</EL>", IO.File.ReadAllText(fileName))

        ' Estimates in the startup folder get no options file and keep their flags.
        EstFolder = Application.StartupPath
        EstimateFileName = "NoSuchEstimate"
        Dim startup As New EstimateOptions
        startup.ReadOptions(False)
        Assert.False(startup.isEstimateLocked)
        Assert.False(IO.Directory.Exists(IO.Path.Combine(Application.StartupPath, "NoSuchEstimate")))
    End Sub

    <Fact>
    Public Sub AmountsInWordsUseCroresLakhsAndPaise()
        Dim est As New Estimate
        ' 12,345,678 splits as 1 crore, 23 lakhs, 45 thousands and 678, with "and" only before the
        ' last two-digit part.
        Assert.Equal("One crore Twenty Three lakhs Forty Five thousands Six hundred and Seventy Eight", est.ConvertNumberToWords(12345678D))
        ' 1234.5 gives 1,234 rupees and 50 paise.
        Assert.Equal("Rupees One thousand Two hundred and Thirty Four and Fifty Paise only", est.GetRateinWords(1234.5D))
    End Sub

    <Fact>
    Public Sub AmountsInWordsPlaceAndOnceAndNameSingleUnits()
        Dim est As New Estimate
        ' Zero gives an empty string. Plurals appear above one, as in "Two crores" against "One
        ' lakh".
        Assert.Equal({"", "One hundred and Five", "One hundred and Nineteen", "Two crores", "One lakh Five thousands"},
                     {0D, 105D, 119D, 20000000D, 105000D}.Select(Function(n) est.ConvertNumberToWords(n)).ToArray())
        ' Rupee and Paisa for one; half paise round to even.
        Assert.Equal({"Rupees Seven only", "Rupee One only", "Rupee One and one Paisa only", "Rupees Zero and Seventy Five Paise only", "Rupees Twelve and Thirty Four Paise only"},
                     {7D, 1D, 1.01D, 0.75D, 12.345D}.Select(Function(n) est.GetRateinWords(n)).ToArray())
    End Sub
End Class
