''' <summary>
''' Computes a weighted average of three marks using one of two weightings, each summing to one.
''' </summary>
Module MOYex
    Public Function CalculerMoyenne(ds As Double, ds2 As Double, orale As Double) As Double
        ' Marks 10, 15, 20 give 2 + 10.5 + 2 = 14.5.
        Return ds * 0.2 + ds2 * 0.7 + orale * 0.1
    End Function
    Public Function CalculerMoyenne2(ds As Double, ds2 As Double, orale As Double) As Double
        ' Same marks here give 4 + 6 + 4 = 14.
        Return ds * 0.4 + ds2 * 0.4 + orale * 0.2
    End Function
End Module
