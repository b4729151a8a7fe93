''' <summary>
''' Stand-in for the outside formula evaluator mcCalc (called by Analysis.vb): evaluate computes the
''' arithmetic of a formula line, handed on to System.Data.DataTable.Compute.
''' </summary>
Public Class mcCalc
    Private ReadOnly calcTable As New DataTable

    Public Function evaluate(ByVal formula As String) As Object
        Return calcTable.Compute(formula, "")
    End Function
End Class
