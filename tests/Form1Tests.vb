' The three jobs of calcmoy, each run through Form1 as the program joins it. Windows Forms needs a
' display: run under xvfb-run. The tests share one class so that xunit runs them one at a time.
Public Class Form1Tests

    ' Closes the first open form other than keep once it shows, and tells which one it was.
    Private Shared Function CloseShownForm(keep As Form, shown As List(Of Form)) As Timer
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    If open IsNot keep AndAlso open.Visible Then
                        closer.Stop()
                        shown.Add(open)
                        open.Close()
                        Return
                    End If
                Next
            End Sub
        closer.Start()
        Return closer
    End Function

    Private Shared Function Box(form As Form, name As String) As Control
        Return form.Controls.Find(name, True).Single()
    End Function

    <Fact>
    Public Sub StartOpensForm1()
        Dim shown As New List(Of Form)
        Using CloseShownForm(Nothing, shown)
            GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        End Using
        Assert.IsType(Of Form1)(shown.Single())
    End Sub

    <Fact>
    Public Sub CalculerShowsTheWeightedAverage()
        ' Prefix, DS, DS2, ORAL. By hand from Form1.vb and MOYex.vb: JAVA, WEB, IT, PPP, VB, PU and
        ' MARK take CalculerMoyenne2 (0.4, 0.4, 0.2), the others CalculerMoyenne (0.2, 0.7, 0.1);
        ' JAVA and BD weigh 1.5, IT and PU 2, the rest 1; the sum is divided by 15.
        Dim marks = {"JAVA 12 14 9", "WEB 15 6 18", "IT 8 13 17", "PPP 19 11 4", "VB 7 16 13", "BD 10 5 20",
                     "CON 3 17 12", "PU 14 9 6", "MARK 11 18 2", "STAT 16 4 15", "ECO 6 19 8", "IA 13 7 11"}
        Using form As New Form1
            form.Show()
            For Each line In marks
                Dim parts = line.Split(" "c)
                Box(form, parts(0) & "_DS").Text = parts(1)
                Box(form, parts(0) & "_DS2").Text = parts(2)
                Box(form, parts(0) & "_ORAL").Text = parts(3)
            Next
            DirectCast(Box(form, "Button1"), Button).PerformClick()
            Assert.Equal(11.176666666666668, Double.Parse(Box(form, "RES").Text), 9)
        End Using
    End Sub

    <Fact>
    Public Sub EmptyMarkShowsAMessageAndKeepsTheResult()
        Using form As New Form1
            form.Show()
            For Each mark As TextBox In Box(form, "Panel1").Controls.OfType(Of TextBox)()
                mark.Text = "10"
            Next
            Box(form, "STAT_DS2").Text = ""
            Box(form, "RES").Text = "12.5"
            Dim shown As New List(Of Form)
            Using CloseShownForm(form, shown)
                DirectCast(Box(form, "Button1"), Button).PerformClick()
            End Using
            Assert.Single(shown)
            Assert.Equal("12.5", Box(form, "RES").Text)
        End Using
    End Sub
End Class
