Imports blMelsaRo
Imports torriVio

''' <summary>
''' Sets up GlobalValues as a caller of the layer does (shared/PROJECT.md), on database files made
''' from the schema scripts, and answers the message boxes and dialogs the code shows.
''' </summary>
Public Module Fixture
    ''' <summary>A new empty folder for one test.</summary>
    Public Function NewFolder() As String
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "backend-tests", Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(dir)
        Return dir
    End Function

    ''' <summary>
    ''' Makes an empty master file in the folder and an empty estimate folder\name\name.est with
    ''' its BackUp\backup.mdb; returns the master file's path.
    ''' </summary>
    Public Function MakeEstimateFiles(ByVal folder As String, ByVal name As String) As String
        IO.Directory.CreateDirectory(IO.Path.Combine(folder, name, "BackUp"))
        MakeDb(IO.Path.Combine(folder, name, name & ".est"), "Estimate")
        MakeDb(IO.Path.Combine(folder, name, "BackUp", "backup.mdb"), "BackUp")
        Return MakeDb(IO.Path.Combine(folder, "masterSORAOR.tpm"), "Master")
    End Function

    Public Function EstimateDb(ByVal folder As String, ByVal name As String) As String
        Return IO.Path.Combine(folder, name, name & ".est")
    End Function

    ''' <summary>GlobalValues in the order of shared/PROJECT.md, then the estimate opened.</summary>
    Public Sub OpenEstimate(ByVal masterPath As String, ByVal folder As String, ByVal name As String, Optional ByVal isNew As Boolean = False)
        dsEstMaster = New EstMasterDataSet
        dsCurrEst = New CurrentEstDataSet
        dsEstimateFileData = New EstimateFileDataDataSet
        oEstimateCalc = New blEstimateCalc
        oEstimateCalc.EMconnManager.EstMasterConnStrProperty = masterPath
        oMasterDB = New MasterDB
        oEstimate = New Estimate
        EstFolder = folder
        EstimateFileName = name
        oEstimateOptions = Nothing
        oEstimate.OpenAndFillEstimate(folder, name, isNew)
        oDSRanalysis = New DSRanalysis
        oNSItemAnalysis = New NSItemAnalysis
        oJustification = New Justification
    End Sub
End Module

''' <summary>
''' While it lives, a WinForms timer answers each message box the code shows by clicking the
''' button with the given text, and keeps the messages; Handler, when set, gets every other open
''' window (a dialog) instead.
''' </summary>
Public Class Answerer
    Implements IDisposable
    Private WithEvents timer As New Timer With {.Interval = 50}
    Public ReadOnly Messages As New List(Of String)
    Public ButtonText As String
    Public Handler As Action(Of Form)

    Public Sub New(Optional ByVal pButtonText As String = "OK", Optional ByVal pHandler As Action(Of Form) = Nothing)
        ButtonText = pButtonText
        Handler = pHandler
        timer.Start()
    End Sub

    Private Sub timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                Dim answer As Button = f.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text = ButtonText)
                If answer Is Nothing Then f.Close() Else answer.PerformClick()
            ElseIf Handler IsNot Nothing AndAlso f.Visible Then
                Handler(f)
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Stop()
        timer.Dispose()
    End Sub
End Class
