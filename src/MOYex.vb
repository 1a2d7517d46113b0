Module MOYex
    Public Function CalculerMoyenne(ds As Double, ds2 As Double, orale As Double) As Double
        ' Weights sum to 1; e.g. 10, 15, 20 gives 14.5.
        Dim MoyenneEx = ds * 0.2 + ds2 * 0.7 + orale * 0.1
        Return MoyenneEx
    End Function
    Public Function CalculerMoyenne2(ds As Double, ds2 As Double, orale As Double) As Double
        ' Same inputs give 4 + 6 + 4 = 14.
        Dim MoyenneEx = ds * 0.4 + ds2 * 0.4 + orale * 0.2
        Return MoyenneEx
    End Function
End Module
