''' <summary>
''' Computes a weighted overall average of twelve subjects when the button is clicked. Each
''' subject's three text fields go to one of MOYex's two averaging methods, and that result is
''' multiplied by the subject's weight. The weighted results are summed, divided by the total weight
''' and written to RES. Any exception raised inside the Try is shown in a message box instead.
''' </summary>
Public Class Form1


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Weights: JAVA and BD count 1.5, IT and PU count 2, and every other subject counts 1.
            Dim JAVA As Double = MOYex.CalculerMoyenne2(JAVA_DS.Text, JAVA_DS2.Text, JAVA_ORAL.Text) * 1.5
            Dim WEB As Double = MOYex.CalculerMoyenne2(WEB_DS.Text, WEB_DS2.Text, WEB_ORAL.Text)
            Dim IT As Double = MOYex.CalculerMoyenne2(IT_DS.Text, IT_DS2.Text, IT_ORAL.Text) * 2
            Dim PPP As Double = MOYex.CalculerMoyenne2(PPP_DS.Text, PPP_DS2.Text, PPP_ORAL.Text)
            Dim VB As Double = MOYex.CalculerMoyenne2(VB_DS.Text, VB_DS2.Text, VB_ORAL.Text)

            Dim BD As Double = MOYex.CalculerMoyenne(BD_DS.Text, BD_DS2.Text, BD_ORAL.Text) * 1.5
            Dim CON As Double = MOYex.CalculerMoyenne(CON_DS.Text, CON_DS2.Text, CON_ORAL.Text)
            Dim PU As Double = MOYex.CalculerMoyenne2(PU_DS.Text, PU_DS2.Text, PU_ORAL.Text) * 2
            Dim MARK As Double = MOYex.CalculerMoyenne2(MARK_DS.Text, MARK_DS2.Text, MARK_ORAL.Text)
            Dim STAT As Double = MOYex.CalculerMoyenne(STAT_DS.Text, STAT_DS2.Text, STAT_ORAL.Text)
            Dim ECO As Double = MOYex.CalculerMoyenne(ECO_DS.Text, ECO_DS2.Text, ECO_ORAL.Text)
            Dim IA As Double = MOYex.CalculerMoyenne(IA_DS.Text, IA_DS2.Text, IA_ORAL.Text)

            ' Each term is already weighted, so SOM is the weighted sum. For example, JAVA at 12
            ' contributes 18 to it.
            Dim SOM As Double = JAVA + WEB + IT + PPP + VB + BD + CON + PU + MARK + STAT + ECO + IA
            ' 15 is the sum of the weights above (1.5+1+2+1+1+1.5+1+2+1+1+1+1). Update it with any
            ' weight change. Example: every subject at 10 gives 150 / 15 = 10.
            RES.Text = SOM / 15
        Catch ex As Exception
            ' RES is written last, so any failure leaves the previous result shown.
            MessageBox.Show(ex.Message)
        End Try
    End Sub


End Class
