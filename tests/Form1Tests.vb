''' <summary>
''' Drives Form1 as the program joins it: the form is shown, its input boxes are filled, 分析
''' (Button1) and 重新輸入 (Button2) are pressed with PerformClick and the result boxes are read.
''' The expected figures were worked out apart from the program, from the formulas it names: the
''' plotting positions 1 - (i - α)/(nt + β), the least-squares fit x = A·y + B, the return-period
''' variates for F = 1 - 1/(λR) and the standard error √(1 + a(y - c + α ln ν)²)/√nn · s.
''' </summary>
Public Class Form1Tests

    ''' <summary>The twenty-five annual maximum wave heights in metres of the shipped ReturnPeriod.txt.</summary>
    Private Shared ReadOnly Heights As String() = IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ReturnPeriod.txt"))

    Private Shared Function Box(form As Form1, name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Shared Function Texts(form As Form1, ParamArray names As String()) As String()
        Return names.Select(Function(n) Box(form, n).Text).ToArray()
    End Function

    ''' <summary>
    ''' Writes the lines to a file of its own, fills the inputs and presses 分析. A timer closes each
    ''' message box that 分析 shows, and messages counts them.
    ''' </summary>
    Private Shared Function Analyse(lines As IEnumerable(Of String), h11 As String, h12 As String,
                                    Optional headerLines As String = "0", Optional years As String = "25",
                                    Optional ByRef messages As Integer = 0) As Form1
        Dim path As String = IO.Path.GetTempFileName()
        IO.File.WriteAllLines(path, lines)
        Dim form As New Form1()
        form.Show()
        Box(form, "FileName").Text = path
        Box(form, "LineH").Text = headerLines
        Box(form, "YearA").Text = years
        Box(form, "MaxLow").Text = h11
        Box(form, "Filter").Text = h12
        Dim shown As Integer = 0
        Using closer As New Timer() With {.Interval = 100}
            AddHandler closer.Tick, Sub()
                                        For Each dialog In Application.OpenForms.OfType(Of Form)().Where(Function(f) f IsNot form).ToList()
                                            shown += 1
                                            dialog.Close()
                                        Next
                                    End Sub
            closer.Start()
            CType(Box(form, "Button1"), Button).PerformClick()
        End Using
        messages = shown
        IO.File.Delete(path)
        Return form
    End Function

    ''' <summary>nt, nn, λ, ν, the mean and the sample standard deviation.</summary>
    Private Shared Function Summary(form As Form1) As String()
        Return Texts(form, "Max", "DataAfter", "AvrgeO", "UseRatio", "Averge", "Deviation")
    End Function

    ''' <summary>Distribution m: A, B, the correlation, then the 10- and 100-year value, each with its standard error.</summary>
    Private Shared Function Fit(form As Form1, m As Integer) As String()
        Return Texts(form, $"Pro{m}a", $"Pro{m}b", $"RR_{m}", $"XR{m}_1", $"SIGXR{m}_1", $"XR{m}_4", $"SIGXR{m}_4")
    End Function

    <Fact>
    Public Sub AnalysisWithTheDefaultsFillsTheSummaryTheFitsAndTheBestFits()
        Using form = Analyse(Heights, "0", "0")
            Assert.Equal({"25", "25", "1.000", "1.000", "7.108", "1.212"}, Summary(form))
            Assert.Equal({"0.984", "6.557", "0.997", "8.770", "0.526", "11.082", "0.986"}, Fit(form, 1))  ' Gumbel I
            Assert.Equal({"0.723", "6.524", "0.981", "8.578", "0.720", "11.978", "1.857"}, Fit(form, 4))  ' Gumbel II, k = 5
            Assert.Equal({"1.905", "5.374", "0.999", "8.830", "0.588", "11.045", "1.005"}, Fit(form, 8))  ' Weibull, k = 1.4
            ' Weibull k = 1.4 passes every test and has both the highest correlation and the lowest MIR ratio.
            Assert.Equal("Weibull分佈(k=1.40)", Box(form, "BestMIR").Text)
            Assert.Equal("Weibull分佈(k=1.40)", Box(form, "BestRR").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ResetPutsTheInputsBackAndEmptiesEveryResult()
        Using form = Analyse(Heights, "6.0", "6.6")
            Box(form, "YearA").Text = "30"
            Box(form, "DataN").Text = "20"
            Box(form, "LineH").Text = "1"
            CType(Box(form, "Button2"), Button).PerformClick()
            Assert.Equal({"ReturnPeriod.txt", "25", "25", "0", "0", "0"},
                         Texts(form, "FileName", "YearA", "DataN", "LineH", "MaxLow", "Filter"))
            Dim results As New List(Of String) From {"Max", "DataAfter", "AvrgeO", "UseRatio", "Averge", "Deviation", "BestMIR", "BestRR"}
            For m = 1 To 9
                results.AddRange({$"Pro{m}a", $"Pro{m}b", $"RR_{m}", $"MIR_{m}", $"DOL05_{m}", $"DO95_{m}", $"REC{m}"})
                For i = 1 To 5
                    results.AddRange({$"YR{m}_{i}", $"XR{m}_{i}", $"SIGXR{m}_{i}"})
                Next
            Next
            Assert.Empty(results.Where(Function(n) Box(form, n).Text.Trim() <> ""))
        End Using
    End Sub

    ''' <summary>
    ''' Two header lines are skipped. 21 values are at or above h11 = 6.0 and 15 at or above
    ''' h12 = 6.6 (both thresholds stand in the data), so λ = 21/25 and ν = 15/21; the mean, the
    ''' deviation and the Gumbel I fit come from the top 15 alone, ranked against nt = 21.
    ''' </summary>
    <Fact>
    Public Sub ThresholdsCountTheMaximaAndLimitTheFitToTheTopValues()
        Using form = Analyse({"station", "annual maxima (m)"}.Concat(Heights), "6.0", "6.6", "2")
            Assert.Equal({"21", "15", "0.840", "0.714", "7.827", "1.031"}, Summary(form))
            Assert.Equal({"0.974", "6.787", "0.997", "8.800", "0.580", "11.099", "1.295"}, Fit(form, 1))
        End Using
    End Sub

    <Fact>
    Public Sub ReadingTakesNdataValuesAndStopsWithAMessageAtALineThatDoesNotParse()
        ' 25 values in 20 years: all 25 are read, so λ = 25/20.
        Using form = Analyse(Heights, "0", "0", years:="20")
            Assert.Equal({"25", "25", "1.250", "1.000", "7.108", "1.212"}, Summary(form))
        End Using
        ' A line that does not parse after ten values: a message, and no result.
        Dim messages As Integer
        Using form = Analyse(Heights.Take(10).Concat({"n/a"}).Concat(Heights.Skip(10)), "1", "1", messages:=messages)
            Assert.Equal(1, messages)
            Assert.All(Summary(form), Sub(text) Assert.Equal("", text))
        End Using
    End Sub

    ''' <summary>
    ''' One value of 40 among 24 from 5.00 to 5.23 lies 4.80 standard deviations above the mean,
    ''' beyond the upper DOL bound of every distribution for 25 values and ν = 1 (at most 4.56).
    ''' </summary>
    <Fact>
    Public Sub AFarOutlierIsRejectedByEveryDistribution()
        Using form = Analyse(Enumerable.Range(0, 24).Select(Function(i) (5 + i / 100).ToString()).Concat({"40"}), "0", "0")
            Assert.All(Enumerable.Range(1, 9), Sub(m) Assert.Equal("1", Box(form, $"DO95_{m}").Text))
            Assert.Equal("無適合者", Box(form, "BestMIR").Text)
            Assert.Equal("無適合者", Box(form, "BestRR").Text)
        End Using
    End Sub
End Class
