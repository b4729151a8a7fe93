' Points the inherited Analysis table properties at the DSR item, RA, BM and full-description
' tables of the global estimate dataset.
Imports blMelsaRo.Tools.Utility

Public Class DSRanalysis : Inherits Analysis

    Public Sub New()
        ItemsTableProperty = GlobalValues.dsEstMaster.DSR
        RATableProperty = GlobalValues.dsEstMaster.DSR_RA
        BMTableProperty = GlobalValues.dsEstMaster.DSR_BM
        FullDescTableProperty = GlobalValues.dsEstMaster.ItemFullDesc
    End Sub


End Class
