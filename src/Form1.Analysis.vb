' Reads a column of numbers from a text file, ranks them and fits nine candidate extreme-value
' distributions to the largest values by least squares. Each candidate's coefficients, test flags
' and return-period estimates go to its own set of form controls. Button1_Click does all the work
' in one pass: it skips LineH header lines, reads DataN values, sorts them in descending order,
' and counts how many reach the MaxLow and Filter thresholds. From those counts it derives the
' rate fn and ratio k that every later formula uses. Candidates that pass all three threshold
' tests compete for the highest correlation and the smallest MIR ratio, and the winners are named
' in BestRR and BestMIR.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every input is taken from a text box as a string. LineH, DataN, MaxLow, Filter and YearA are
    ''' then used directly in comparisons, loop bounds and division through implicit conversion. A
    ''' non-numeric MaxLow, Filter or YearA therefore throws outside the Try/Catch, not inside it.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim i As Integer
        Dim dataFile As String = FileName.Text
        Dim lh1 As String = LineH.Text
        Dim yy1 As String = YearA.Text
        Dim NN1 As String = DataN.Text
        Dim ML1 As String = MaxLow.Text
        Dim ML2 As String = Filter.Text
        ' nmax sizes the per-rank work arrays s and r, which cover indices 0 to nmax. pmax is the
        ' number of return periods evaluated for each candidate.
        Dim nmax As Integer = 500
        Dim pmax As Integer = 5
        ' s holds the plotting-position probability of each ranked value for the current
        ' candidate, and r holds its reduced variate. Both are overwritten on each of the nine
        ' passes.
        Dim s(nmax) As Double
        Dim r(nmax) As Double
        Dim RF, NL, NU, ir, qs, k, bdev1, fn, RN, AB, BS, bb, BT1 As Double
        Dim bestM, bestR, NB As Integer
        Dim RS2, ks, sssr, rd, rs As Double
        Dim ndo95, No, m1, M21, j As Integer
        Dim qn, NW1, NW2, rc, RR, qm As Double
        ' nr(1..4) hold reciprocals of the shape values for candidates 2 to 5, and qr(1..4) hold
        ' the shape values for candidates 6 to 9. Index 0 and index 5 of each array are never
        ' read.
        Dim nr(5) As Double
        Dim qr(5) As Double
        Dim w, yy As Double
        NL = 0
        NU = 0
        No = 0
        qs = 0
        M21 = 0
        rd = 0
        rs = 0
        sssr = 0
        RF = 0
        qn = 0
        NW1 = 0
        NW2 = 0
        rc = 0
        RR = 0
        Dim sumX, sumY, sumXX, sumYY, sumXY, bd As Double
        Dim reader As IO.TextReader
        ' X is indexed from 1, so X(0) stays unused. Ranks 1 through DataN map directly to X(1)
        ' through X(DataN).
        Dim X(501) As Double
        ' The file is read with the platform's default text encoding. The reader must be closed on
        ' both the success and the failure path, and the Try/Catch below does this.
        reader = My.Computer.FileSystem.OpenTextFileReader(dataFile, System.Text.Encoding.Default)
        Dim ND As Integer
        Try
            ' LineH text is converted implicitly for this comparison and the loop below. Non-numeric
            ' text throws here into the Catch. Header lines are read and discarded.
            If lh1 = 0 Then
            Else
                For i = 1 To lh1
                    reader.ReadLine()
                Next
            End If
            ' Reads DataN values, one per line, into X(1) onward; X has room for 501. A line that
            ' fails to parse, a missing line or an index past 501 ends reading through the Catch,
            ' which closes the file, shows the error and stops the analysis.
            For i = 1 To NN1
                X(i) = Double.Parse(reader.ReadLine())
            Next
            reader.Close()
        Catch ex As Exception
            reader.Close()
            MsgBox(ex.Message)
            Exit Sub
        End Try

        '---------------------------------
        For i = 1 To NN1
            ' Exchange sort into descending order over the DataN entries read, so X(1) is the
            ' largest.
            For j = i + 1 To NN1
                If X(i) < X(j) Then
                    RN = X(i)
                    X(i) = X(j)
                    X(j) = RN
                Else
                End If
            Next j
        Next i
        '   大數值-低數值
        '---------------------------------
        For i = 1 To NN1
            ' X is sorted largest first, so the last index that still meets a threshold equals the
            ' count of values at or above it. Example: X = 9, 7, 5, 3 with MaxLow 4 gives ND = 3,
            ' and Filter 6 gives NB = 2. If no value reaches a threshold, its count stays 0.
            If X(i) >= ML1 Then ND = i
            If X(i) >= ML2 Then NB = i
        Next i
        '---------------------------------
        fn = ND / yy1
        k = NB / ND
        '---------------------------------
        '   計算不連續係數帶入連續係數

        bd = 0
        ' bd and AB accumulate the sum and the sum of squares of the top NB values only. These
        ' feed the mean and the sample standard deviation below.
        AB = 0
        For i = 1 To NB
            bd = bd + X(i)
            AB = AB + X(i) * X(i)
        Next i
        bd = bd / NB
        ' This is the sample standard deviation with an NB − 1 denominator, computed from the sum
        ' of squares as (Σx² − NB·mean²)/(NB − 1). NB must be at least 2, or the division is by
        ' zero.
        bdev1 = System.Math.Sqrt((AB - NB * bd * bd) / (NB - 1))
        ' BS is the largest observation expressed in standard deviations above the mean of the top
        ' NB values. The lower (DOL05) and upper (DO95) tests in each pass compare BS against
        ' limits that depend on NB and k.
        BS = (X(1) - bd) / bdev1

        Max.Text = ND.ToString
        DataAfter.Text = NB.ToString
        AvrgeO.Text = fn.ToString("f3")
        UseRatio.Text = k.ToString("f3")
        Averge.Text = bd.ToString("f3")
        Deviation.Text = bdev1.ToString("f3")

        '----------------------------------
        '   Goodness-of-fit Test
        '----------------------------------

        RS2 = 0
        ' RS2 starts at 0 and ks at 100. These act as the bars a candidate must beat to become the
        ' best by correlation or the best by MIR ratio.
        ks = 100
        bestR = 0
        bestM = 0
        ' m1 selects the candidate. 1 is extreme value type I, 2 to 5 are type II with shapes 2.5,
        ' 3.33, 5 and 10, and 6 to 9 are Weibull with shapes 0.75, 1, 1.4 and 2. Every
        ' per-candidate block below branches on this same numbering.
        For m1 = 1 To 9
            nr(1) = 0.4
            nr(2) = 0.3
            nr(3) = 0.2
            nr(4) = 0.1
            qr(1) = 0.75
            qr(2) = 1
            qr(3) = 1.4
            qr(4) = 2
            '-----------------------------------
            '   經驗機率
            '-----------------------------------
            If m1 = 1 Then
                '   極值 I 分配 
                w = 0.44
                yy = 0.12
                For i = 1 To NB
                    s(i) = 1 - (i - w) / (ND + yy)
                    r(i) = -System.Math.Log(-System.Math.Log(s(i)))
                Next i
            End If
            If m1 > 1 And m1 <= 5 Then
                '   極值 II型
                ir = 1 / nr(m1 - 1)
                w = 0.44 + 0.52 / ir
                yy = 0.12 - 0.11 / ir
                For i = 1 To NB
                    s(i) = 1 - (i - w) / (ND + yy)
                    r(i) = ir * ((-System.Math.Log(s(i))) ^ (-1 / ir) - 1)
                Next i
            End If
            If m1 > 5 And m1 <= 9 Then
                'Weibull minimum分配
                ir = qr(m1 - 5)
                w = 0.2 + 0.27 / System.Math.Sqrt(ir)
                yy = 0.2 + 0.23 / System.Math.Sqrt(ir)
                For i = 1 To NB
                    s(i) = 1 - (i - w) / (ND + yy)
                    ' 1 − s(i) equals (i − w)/(ND + yy), so the variate is the 1/ir power of
                    ' ln((ND + yy)/(i − w)).
                    r(i) = (-System.Math.Log(1 - s(i))) ^ (1 / ir)
                Next i
            End If
            '   ******************************************
            '   線性迴歸分析相關係數  a,b
            '   ******************************************
            sumX = 0
            sumY = 0
            sumXX = 0
            sumYY = 0
            sumXY = 0
            ' The sums run over the top NB values only, pairing each observation X(i) with the
            ' reduced variate r(i) of the same rank.
            For i = 1 To NB
                sumX = sumX + X(i)
                sumY = sumY + r(i)
                sumXX = sumXX + X(i) * X(i)
                sumYY = sumYY + r(i) * r(i)
                sumXY = sumXY + X(i) * r(i)
            Next i
            ' This regresses the data on the reduced variate, so each value is modelled as X ≈
            ' bb·r + BT1. The return-value step later applies the same line to reduced variates
            ' computed for chosen return periods.
            bb = (NB * sumXY - sumX * sumY) / (NB * sumYY - sumY * sumY)
            BT1 = (sumX - bb * sumY) / NB
            '----------------------------------------------------------------
            rc = (NB * sumXY - sumX * sumY) / (Math.Sqrt((NB * sumXX - sumX * sumX) * (NB * sumYY - sumY * sumY)))
            ' Each candidate writes to its own numbered row of controls. The a controls get the
            ' slope, the b controls the intercept, and RR_ the correlation.
            If m1 = 1 Then Pro1a.Text = bb.ToString("f3")
            If m1 = 2 Then Pro2a.Text = bb.ToString("f3")
            If m1 = 3 Then Pro3a.Text = bb.ToString("f3")
            If m1 = 4 Then Pro4a.Text = bb.ToString("f3")
            If m1 = 5 Then Pro5a.Text = bb.ToString("f3")
            If m1 = 6 Then Pro6a.Text = bb.ToString("f3")
            If m1 = 7 Then Pro7a.Text = bb.ToString("f3")
            If m1 = 8 Then Pro8a.Text = bb.ToString("f3")
            If m1 = 9 Then Pro9a.Text = bb.ToString("f3")
            If m1 = 1 Then Pro1b.Text = BT1.ToString("f3")
            If m1 = 2 Then Pro2b.Text = BT1.ToString("f3")
            If m1 = 3 Then Pro3b.Text = BT1.ToString("f3")
            If m1 = 4 Then Pro4b.Text = BT1.ToString("f3")
            If m1 = 5 Then Pro5b.Text = BT1.ToString("f3")
            If m1 = 6 Then Pro6b.Text = BT1.ToString("f3")
            If m1 = 7 Then Pro7b.Text = BT1.ToString("f3")
            If m1 = 8 Then Pro8b.Text = BT1.ToString("f3")
            If m1 = 9 Then Pro9b.Text = BT1.ToString("f3")
            If m1 = 1 Then RR_1.Text = rc.ToString("f3")
            If m1 = 2 Then RR_2.Text = rc.ToString("f3")
            If m1 = 3 Then RR_3.Text = rc.ToString("f3")
            If m1 = 4 Then RR_4.Text = rc.ToString("f3")
            If m1 = 5 Then RR_5.Text = rc.ToString("f3")
            If m1 = 6 Then RR_6.Text = rc.ToString("f3")
            If m1 = 7 Then RR_7.Text = rc.ToString("f3")
            If m1 = 8 Then RR_8.Text = rc.ToString("f3")
            If m1 = 9 Then RR_9.Text = rc.ToString("f3")
            '------------------------------------------

            '   MIR Test  Max Interence Rand Test
            '-----------------------------------------
            '            1.太大    (LNb')=a'+b'*LNN+C'*(LNN^2)   a'   b'   c'    
            '            2.太小    (LNb')=a'+b'*LNN+C'*(LNN^2)   a'   b'   c'    
            '     a'      b'     c'  資料個數     
            '-----------------------------------------
            If m1 = 1 Then
                qn = 0.257 + 0.133 * k ^ 2
                NW1 = 0.452 - 0.118 * k ^ 2
                NW2 = 0.032
            End If
            If m1 = 2 Then
                qn = 1.481 - 0.126 * k ^ 0.25
                NW1 = -0.331 - 0.031 * k ^ 2
                NW2 = 0.192
            End If
            If m1 = 3 Then
                qn = 1.025
                NW1 = -0.077 - 0.05 * k ^ 2
                NW2 = 0.143
            End If
            If m1 = 4 Then
                qn = 0.7 + 0.06 * k ^ 2
                NW1 = 0.139 - 0.076 * k ^ 2
                NW2 = 0.1
            End If
            If m1 = 5 Then
                qn = 0.424 + 0.088 * k ^ 2
                NW1 = 0.329 - 0.094 * k ^ 2
                NW2 = 0.061
            End If
            If m1 = 6 Then
                qn = 0.534 - 0.162 * k
                NW1 = 0.277 + 0.095 * k
                NW2 = 0.065
            End If
            If m1 = 7 Then
                qn = 0.308
                NW1 = 0.423
                NW2 = 0.037
            End If
            If m1 = 8 Then
                qn = 0.192 + 0.126 * k ^ 1.5
                NW1 = 0.501 - 0.081 * k ^ 1.5
                NW2 = 0.018
            End If
            If m1 = 9 Then
                qn = 0.05 + 0.182 * k ^ 1.5
                NW1 = 0.592 - 0.139 * k ^ 1.5
                NW2 = 0
            End If

            ' Example for candidate 7 with NB = 24 (ln NB ≈ 3.178): NL = 0.308 + 0.423·3.178 +
            ' 0.037·10.100 ≈ 2.026. No is set to 1 when BS falls below this limit.
            NL = qn + NW1 * System.Math.Log(NB) + NW2 * (System.Math.Log(NB) ^ 2)
            No = 0
            If BS < NL Then No = 1  '       0     不拒絕
            ' The second coefficient set gives the upper limit NU, which BS must not exceed.
            If m1 = 1 Then
                qn = -0.579 + 0.468 * k
                NW1 = 1.496 - 0.227 * k ^ 2
                NW2 = -0.038
            End If
            If m1 = 2 Then
                qn = 4.653 - 1.076 * k ^ 0.5
                NW1 = -2.047 + 0.307 * k ^ 0.5
                NW2 = 0.635
            End If
            If m1 = 3 Then
                qn = 3.217 - 1.216 * k ^ 0.25
                NW1 = -0.903 + 0.294 * k ^ 0.25
                NW2 = 0.427
            End If
            If m1 = 4 Then
                qn = 0.599 - 0.038 * k ^ 2
                NW1 = 0.518 - 0.045 * k ^ 2
                NW2 = 0.21
            End If
            If m1 = 5 Then
                qn = -0.371 + 0.171 * k ^ 2
                NW1 = 1.283 - 0.133 * k ^ 2
                NW2 = 0.045
            End If
            If m1 = 6 Then
                qn = -0.256 - 0.632 * k ^ 2
                NW1 = 1.269 + 0.254 * k ^ 2
                NW2 = 0.037
            End If
            If m1 = 7 Then
                qn = -0.682
                NW1 = 1.6
                NW2 = -0.045
            End If
            If m1 = 8 Then
                qn = -0.548 + 0.452 * k ^ 0.5
                NW1 = 1.521 - 0.184 * k
                NW2 = -0.065
            End If
            If m1 = 9 Then
                qn = -0.322 + 0.641 * k ^ 0.5
                NW1 = 1.414 - 0.326 * k
                NW2 = -0.069
            End If
            ' Example for candidate 7 with NB = 24: NU = −0.682 + 1.6·3.178 − 0.045·10.100 ≈
            ' 3.948. ndo95 is set to 1 when BS rises above it.
            NU = qn + NW1 * System.Math.Log(NB) + NW2 * (System.Math.Log(NB) ^ 2)
            ndo95 = 0
            If BS > NU Then ndo95 = 1
            '   計算遺路

            If m1 = 1 Then
                qn = -1.444
                NW1 = -0.2733 - 0.0414 * k ^ 2.5
                NW2 = -0.045
            End If
            If m1 = 2 Then
                qn = -1.122 - 0.037 * k
                NW1 = -0.3298 + 0.0105 * k ^ 0.25
                NW2 = 0.016
            End If
            If m1 = 3 Then
                qn = -1.306 - 0.105 * k ^ 1.5
                NW1 = -0.3001 + 0.0404 * k ^ 0.5
                NW2 = 0
            End If
            If m1 = 4 Then
                qn = -1.463 - 0.107 * k ^ 1.5
                NW1 = -0.2716 + 0.0517 * k ^ 0.25
                NW2 = -0.018
            End If
            If m1 = 5 Then
                qn = -1.49 - 0.073 * k
                NW1 = -0.2299 - 0.0099 * k ^ 2.5
                NW2 = -0.034
            End If
            If m1 = 6 Then
                qn = -1.473 - 0.049 * k ^ 2
                NW1 = -0.2181 + 0.0505 * k ^ 2
                NW2 = -0.041
            End If
            If m1 = 7 Then
                qn = -1.433
                NW1 = -0.2679
                NW2 = -0.044
            End If
            If m1 = 8 Then
                qn = -1.312
                NW1 = -0.3356 - 0.0449 * k
                NW2 = -0.045
            End If
            If m1 = 9 Then
                qn = -1.188 + 0.073 * k ^ 0.5
                NW1 = -0.4401 - 0.0846 * k ^ 1.5
                NW2 = -0.039
            End If
            ' Example for candidate 7 with NB = 24: qs = exp(−1.433 − 0.851 − 0.444) ≈ 0.0653. M21
            ' becomes 1 when rc is below about 0.9347.
            qs = Math.Exp(qn + NW1 * System.Math.Log(NB) + NW2 * (System.Math.Log(NB) ^ 2))  '   （大于同類可靠x值）

            M21 = 0
            If 1 - rc > qs Then M21 = 1

            '   計算 可靠度
            If m1 = 1 Then
                qn = -2.364 + 0.054 * k ^ 2.5
                NW1 = -0.2665 - 0.0457 * k ^ 2.5
                NW2 = -0.044
            End If
            If m1 = 2 Then
                qn = -2.47 + 0.015 * k ^ 1.5
                NW1 = -0.153 - 0.0052 * k ^ 2.5
                NW2 = 0
            End If
            If m1 = 3 Then
                qn = -2.462 - 0.009 * k ^ 2
                NW1 = -0.1933 - 0.0037 * k ^ 2.5
                NW2 = -0.007
            End If
            If m1 = 4 Then
                qn = -2.463
                NW1 = -0.211 - 0.0131 * k ^ 2.5
                NW2 = -0.019
            End If
            If m1 = 5 Then
                qn = -2.437 + 0.028 * k ^ 2.5
                NW1 = -0.228 - 0.03 * k ^ 2.5
                NW2 = -0.033
            End If
            If m1 = 6 Then
                qn = -2.435 - 0.168 * k ^ 0.5
                NW1 = -0.2083 + 0.1074 * k ^ 0.5
                NW2 = -0.047
            End If
            If m1 = 7 Then
                qn = -2.355
                NW1 = -0.2612
                NW2 = -0.043
            End If
            If m1 = 8 Then
                qn = -2.277 + 0.056 * k ^ 0.5
                NW1 = -0.3169 - 0.0499 * k
                NW2 = -0.044
            End If
            If m1 = 9 Then
                qn = -2.16 + 0.113 * k
                NW1 = -0.3788 - 0.0979 * k
                NW2 = -0.041
            End If
            qm = Math.Exp(qn + NW1 * System.Math.Log(NB) + NW2 * (System.Math.Log(NB) ^ 2))
            ' RF compares the candidate's misfit with the reference value. Example for candidate 7
            ' with NB = 24: qm ≈ exp(−3.619) ≈ 0.0268, so rc = 0.99 gives RF ≈ 0.01/0.0268 ≈
            ' 0.373. Lower values rank better.
            RF = (1 - rc) / qm
            ' The MIR ratio and the three 0/1 test flags are written to the candidate's row. A
            ' flag of 1 marks a failed test.
            If m1 = 1 Then MIR_1.Text = RF.ToString("f3")
            If m1 = 2 Then MIR_2.Text = RF.ToString("f3")
            If m1 = 3 Then MIR_3.Text = RF.ToString("f3")
            If m1 = 4 Then MIR_4.Text = RF.ToString("f3")
            If m1 = 5 Then MIR_5.Text = RF.ToString("f3")
            If m1 = 6 Then MIR_6.Text = RF.ToString("f3")
            If m1 = 7 Then MIR_7.Text = RF.ToString("f3")
            If m1 = 8 Then MIR_8.Text = RF.ToString("f3")
            If m1 = 9 Then MIR_9.Text = RF.ToString("f3")
            If m1 = 1 Then DOL05_1.Text = No.ToString()
            If m1 = 2 Then DOL05_2.Text = No.ToString()
            If m1 = 3 Then DOL05_3.Text = No.ToString()
            If m1 = 4 Then DOL05_4.Text = No.ToString()
            If m1 = 5 Then DOL05_5.Text = No.ToString()
            If m1 = 6 Then DOL05_6.Text = No.ToString()
            If m1 = 7 Then DOL05_7.Text = No.ToString()
            If m1 = 8 Then DOL05_8.Text = No.ToString()
            If m1 = 9 Then DOL05_9.Text = No.ToString()
            If m1 = 1 Then DO95_1.Text = ndo95.ToString()
            If m1 = 2 Then DO95_2.Text = ndo95.ToString()
            If m1 = 3 Then DO95_3.Text = ndo95.ToString()
            If m1 = 4 Then DO95_4.Text = ndo95.ToString()
            If m1 = 5 Then DO95_5.Text = ndo95.ToString()
            If m1 = 6 Then DO95_6.Text = ndo95.ToString()
            If m1 = 7 Then DO95_7.Text = ndo95.ToString()
            If m1 = 8 Then DO95_8.Text = ndo95.ToString()
            If m1 = 9 Then DO95_9.Text = ndo95.ToString()
            If m1 = 1 Then REC1.Text = M21.ToString()
            If m1 = 2 Then REC2.Text = M21.ToString()
            If m1 = 3 Then REC3.Text = M21.ToString()
            If m1 = 4 Then REC4.Text = M21.ToString()
            If m1 = 5 Then REC5.Text = M21.ToString()
            If m1 = 6 Then REC6.Text = M21.ToString()
            If m1 = 7 Then REC7.Text = M21.ToString()
            If m1 = 8 Then REC8.Text = M21.ToString()
            If m1 = 9 Then REC9.Text = M21.ToString()
            ' i is reused for the five return periods 10, 20, 50, 100 and 200. It no longer
            ' indexes ranks here, because the rank loops for this pass have already finished.
            For i = 1 To pmax
                If i = 1 Then RR = 10
                If i = 2 Then RR = 20
                If i = 3 Then RR = 50
                If i = 4 Then RR = 100
                If i = 5 Then RR = 200
                '----------------------------------------
                nr(1) = 0.4
                nr(2) = 0.3
                nr(3) = 0.2
                nr(4) = 0.1
                qr(1) = 0.75
                qr(2) = 1
                qr(3) = 1.4
                qr(4) = 2
                If m1 = 1 Then '   極值 I 型
                    rs = -Math.Log(-Math.Log(1 - 1 / (fn * RR)))
                    rd = bb * rs + BT1
                End If
                If m1 > 1 And m1 <= 5 Then   '   極值 II 型
                    ir = 1 / nr(m1 - 1)
                    rs = ir * ((-System.Math.Log(1 - 1 / (fn * RR))) ^ (-1 / ir) - 1)
                    rd = bb * rs + BT1
                End If
                ' For the Weibull candidates the variate is (ln(fn·RR))^(1/ir). Example: fn = 1,
                ' RR = 100 and ir = 2 give rs = √4.605 ≈ 2.146.
                If m1 > 5 And m1 <= 9 Then '   Weibull minimum 分配
                    ir = qr(m1 - 5)
                    rs = (Math.Log(fn * RR)) ^ (1 / ir)
                    rd = bb * rs + BT1
                End If
                ' B is a per-candidate spread factor, √(1 + a·(rs − c + d·ln k)²)/√NB, where qn is
                ' overwritten to hold a. It needs k > 0. Candidates 1, 6, 8 and 9 also take (−ln
                ' k)^0.5, which stays real only when k ≤ 1, meaning Filter keeps no more values
                ' than MaxLow.
                Dim B As Double = 0
                If m1 = 1 Then
                    qn = 0.64 * Math.Exp(9 * (NB ^ (-1.3)) + 0.93 * (-Math.Log(k)) ^ 0.5)
                    B = ((1 + qn * ((rs - 0 + 1.33 * Math.Log(k)) ^ 2)) ^ 0.5) / System.Math.Sqrt(NB)
                End If
                If m1 = 2 Then
                    qn = 1.27 * Math.Exp(0.12 * ((Math.Log(NB * k ^ 0.5 / 23)) ^ 2) - 0.24 * ((Math.Log(k / 1.34)) ^ 2))
                    B = ((1 + qn * ((rs - 0.3 + 2.3 * Math.Log(k)) ^ 2)) ^ 0.5) / System.Math.Sqrt(NB)
                End If
                If m1 = 3 Then
                    qn = 1.23 * Math.Exp(0.09 * ((Math.Log(NB * k ^ 0.5 / 25)) ^ 2) - 0.36 * ((Math.Log(k / 0.66)) ^ 2))
                    B = ((1 + qn * ((rs - 0.2 + 1.9 * Math.Log(k)) ^ 2)) ^ 0.5) / System.Math.Sqrt(NB * 1)
                End If
                If m1 = 4 Then
                    qn = 1.34 * Math.Exp(0.07 * ((Math.Log(NB * k ^ 0.5 / 35)) ^ 2) - 0.41 * ((Math.Log(k / 0.45)) ^ 2))
                    B = ((1 + qn * ((rs - 0.1 + 1.6 * Math.Log(k)) ^ 2)) ^ 0.5) / System.Math.Sqrt(NB)
                End If
                If m1 = 5 Then
                    qn = 1.48 * Math.Exp(0.06 * ((Math.Log(NB * k ^ 0.5 / 60)) ^ 2) - 0.47 * ((Math.Log(k / 0.34)) ^ 2))
                    B = ((1 + qn * ((rs + 1.4 * Math.Log(k)) ^ 2)) ^ 0.5) / System.Math.Sqrt(NB)
                End If
                If m1 = 6 Then
                    qn = 1.65 * Math.Exp(11.4 * (NB ^ (-1.3)) - 0.63 * (-Math.Log(k)) ^ 0.5)
                    B = ((1 + qn * ((rs + 1.15 * Math.Log(k)) ^ 2)) ^ 0.5) / System.Math.Sqrt(NB)
                End If
                If m1 = 7 Then
                    qn = 1.92 * Math.Exp(11.4 * (NB ^ (-1.3)))
                    B = ((1 + qn * ((rs - 0.3 + 0.9 * Math.Log(k)) ^ 2)) ^ 0.5) / System.Math.Sqrt(NB)
                End If
                If m1 = 8 Then
                    qn = 2.05 * Math.Exp(11.4 * (NB ^ (-1.3)) + 0.69 * (-Math.Log(k)) ^ 0.5)
                    B = ((1 + qn * ((rs - 0.4 + 0.72 * Math.Log(k)) ^ 2)) ^ 0.5) / System.Math.Sqrt(NB)
                End If
                If m1 = 9 Then
                    qn = 2.24 * Math.Exp(11.4 * (NB ^ (-1.3)) + 1.34 * (-Math.Log(k)) ^ 0.5)
                    B = ((1 + qn * ((rs - 0.5 + 0.54 * Math.Log(k)) ^ 2)) ^ 0.5) / System.Math.Sqrt(NB)
                End If
                ' Scaling B by the sample standard deviation puts the spread in the same units as
                ' the data and as rd.
                sssr = B * bdev1
                ' The reduced variate, the estimate and its spread go to the YR, XR and SIGXR
                ' controls for this candidate and return period.
                If m1 = 1 Then
                    If i = 1 Then YR1_1.Text = rs.ToString("f3")
                    If i = 2 Then YR1_2.Text = rs.ToString("f3")
                    If i = 3 Then YR1_3.Text = rs.ToString("f3")
                    If i = 4 Then YR1_4.Text = rs.ToString("f3")
                    If i = 5 Then YR1_5.Text = rs.ToString("f3")
                    If i = 1 Then XR1_1.Text = rd.ToString("f3")
                    If i = 2 Then XR1_2.Text = rd.ToString("f3")
                    If i = 3 Then XR1_3.Text = rd.ToString("f3")
                    If i = 4 Then XR1_4.Text = rd.ToString("f3")
                    If i = 5 Then XR1_5.Text = rd.ToString("f3")
                    If i = 1 Then SIGXR1_1.Text = sssr.ToString("f3")
                    If i = 2 Then SIGXR1_2.Text = sssr.ToString("f3")
                    If i = 3 Then SIGXR1_3.Text = sssr.ToString("f3")
                    If i = 4 Then SIGXR1_4.Text = sssr.ToString("f3")
                    If i = 5 Then SIGXR1_5.Text = sssr.ToString("f3")
                End If
                If m1 = 2 Then
                    If i = 1 Then YR2_1.Text = rs.ToString("f3")
                    If i = 2 Then YR2_2.Text = rs.ToString("f3")
                    If i = 3 Then YR2_3.Text = rs.ToString("f3")
                    If i = 4 Then YR2_4.Text = rs.ToString("f3")
                    If i = 5 Then YR2_5.Text = rs.ToString("f3")
                    If i = 1 Then XR2_1.Text = rd.ToString("f3")
                    If i = 2 Then XR2_2.Text = rd.ToString("f3")
                    If i = 3 Then XR2_3.Text = rd.ToString("f3")
                    If i = 4 Then XR2_4.Text = rd.ToString("f3")
                    If i = 5 Then XR2_5.Text = rd.ToString("f3")
                    If i = 1 Then SIGXR2_1.Text = sssr.ToString("f3")
                    If i = 2 Then SIGXR2_2.Text = sssr.ToString("f3")
                    If i = 3 Then SIGXR2_3.Text = sssr.ToString("f3")
                    If i = 4 Then SIGXR2_4.Text = sssr.ToString("f3")
                    If i = 5 Then SIGXR2_5.Text = sssr.ToString("f3")
                End If
                If m1 = 3 Then
                    If i = 1 Then YR3_1.Text = rs.ToString("f3")
                    If i = 2 Then YR3_2.Text = rs.ToString("f3")
                    If i = 3 Then YR3_3.Text = rs.ToString("f3")
                    If i = 4 Then YR3_4.Text = rs.ToString("f3")
                    If i = 5 Then YR3_5.Text = rs.ToString("f3")
                    If i = 1 Then XR3_1.Text = rd.ToString("f3")
                    If i = 2 Then XR3_2.Text = rd.ToString("f3")
                    If i = 3 Then XR3_3.Text = rd.ToString("f3")
                    If i = 4 Then XR3_4.Text = rd.ToString("f3")
                    If i = 5 Then XR3_5.Text = rd.ToString("f3")
                    If i = 1 Then SIGXR3_1.Text = sssr.ToString("f3")
                    If i = 2 Then SIGXR3_2.Text = sssr.ToString("f3")
                    If i = 3 Then SIGXR3_3.Text = sssr.ToString("f3")
                    If i = 4 Then SIGXR3_4.Text = sssr.ToString("f3")
                    If i = 5 Then SIGXR3_5.Text = sssr.ToString("f3")
                End If
                If m1 = 4 Then
                    If i = 1 Then YR4_1.Text = rs.ToString("f3")
                    If i = 2 Then YR4_2.Text = rs.ToString("f3")
                    If i = 3 Then YR4_3.Text = rs.ToString("f3")
                    If i = 4 Then YR4_4.Text = rs.ToString("f3")
                    If i = 5 Then YR4_5.Text = rs.ToString("f3")
                    If i = 1 Then XR4_1.Text = rd.ToString("f3")
                    If i = 2 Then XR4_2.Text = rd.ToString("f3")
                    If i = 3 Then XR4_3.Text = rd.ToString("f3")
                    If i = 4 Then XR4_4.Text = rd.ToString("f3")
                    If i = 5 Then XR4_5.Text = rd.ToString("f3")
                    If i = 1 Then SIGXR4_1.Text = sssr.ToString("f3")
                    If i = 2 Then SIGXR4_2.Text = sssr.ToString("f3")
                    If i = 3 Then SIGXR4_3.Text = sssr.ToString("f3")
                    If i = 4 Then SIGXR4_4.Text = sssr.ToString("f3")
                    If i = 5 Then SIGXR4_5.Text = sssr.ToString("f3")
                End If
                If m1 = 5 Then
                    If i = 1 Then YR5_1.Text = rs.ToString("f3")
                    If i = 2 Then YR5_2.Text = rs.ToString("f3")
                    If i = 3 Then YR5_3.Text = rs.ToString("f3")
                    If i = 4 Then YR5_4.Text = rs.ToString("f3")
                    If i = 5 Then YR5_5.Text = rs.ToString("f3")
                    If i = 1 Then XR5_1.Text = rd.ToString("f3")
                    If i = 2 Then XR5_2.Text = rd.ToString("f3")
                    If i = 3 Then XR5_3.Text = rd.ToString("f3")
                    If i = 4 Then XR5_4.Text = rd.ToString("f3")
                    If i = 5 Then XR5_5.Text = rd.ToString("f3")
                    If i = 1 Then SIGXR5_1.Text = sssr.ToString("f3")
                    If i = 2 Then SIGXR5_2.Text = sssr.ToString("f3")
                    If i = 3 Then SIGXR5_3.Text = sssr.ToString("f3")
                    If i = 4 Then SIGXR5_4.Text = sssr.ToString("f3")
                    If i = 5 Then SIGXR5_5.Text = sssr.ToString("f3")
                End If
                If m1 = 6 Then
                    If i = 1 Then YR6_1.Text = rs.ToString("f3")
                    If i = 2 Then YR6_2.Text = rs.ToString("f3")
                    If i = 3 Then YR6_3.Text = rs.ToString("f3")
                    If i = 4 Then YR6_4.Text = rs.ToString("f3")
                    If i = 5 Then YR6_5.Text = rs.ToString("f3")
                    If i = 1 Then XR6_1.Text = rd.ToString("f3")
                    If i = 2 Then XR6_2.Text = rd.ToString("f3")
                    If i = 3 Then XR6_3.Text = rd.ToString("f3")
                    If i = 4 Then XR6_4.Text = rd.ToString("f3")
                    If i = 5 Then XR6_5.Text = rd.ToString("f3")
                    If i = 1 Then SIGXR6_1.Text = sssr.ToString("f3")
                    If i = 2 Then SIGXR6_2.Text = sssr.ToString("f3")
                    If i = 3 Then SIGXR6_3.Text = sssr.ToString("f3")
                    If i = 4 Then SIGXR6_4.Text = sssr.ToString("f3")
                    If i = 5 Then SIGXR6_5.Text = sssr.ToString("f3")
                End If
                If m1 = 7 Then
                    If i = 1 Then YR7_1.Text = rs.ToString("f3")
                    If i = 2 Then YR7_2.Text = rs.ToString("f3")
                    If i = 3 Then YR7_3.Text = rs.ToString("f3")
                    If i = 4 Then YR7_4.Text = rs.ToString("f3")
                    If i = 5 Then YR7_5.Text = rs.ToString("f3")
                    If i = 1 Then XR7_1.Text = rd.ToString("f3")
                    If i = 2 Then XR7_2.Text = rd.ToString("f3")
                    If i = 3 Then XR7_3.Text = rd.ToString("f3")
                    If i = 4 Then XR7_4.Text = rd.ToString("f3")
                    If i = 5 Then XR7_5.Text = rd.ToString("f3")
                    If i = 1 Then SIGXR7_1.Text = sssr.ToString("f3")
                    If i = 2 Then SIGXR7_2.Text = sssr.ToString("f3")
                    If i = 3 Then SIGXR7_3.Text = sssr.ToString("f3")
                    If i = 4 Then SIGXR7_4.Text = sssr.ToString("f3")
                    If i = 5 Then SIGXR7_5.Text = sssr.ToString("f3")
                End If
                If m1 = 8 Then
                    If i = 1 Then YR8_1.Text = rs.ToString("f3")
                    If i = 2 Then YR8_2.Text = rs.ToString("f3")
                    If i = 3 Then YR8_3.Text = rs.ToString("f3")
                    If i = 4 Then YR8_4.Text = rs.ToString("f3")
                    If i = 5 Then YR8_5.Text = rs.ToString("f3")
                    If i = 1 Then XR8_1.Text = rd.ToString("f3")
                    If i = 2 Then XR8_2.Text = rd.ToString("f3")
                    If i = 3 Then XR8_3.Text = rd.ToString("f3")
                    If i = 4 Then XR8_4.Text = rd.ToString("f3")
                    If i = 5 Then XR8_5.Text = rd.ToString("f3")
                    If i = 1 Then SIGXR8_1.Text = sssr.ToString("f3")
                    If i = 2 Then SIGXR8_2.Text = sssr.ToString("f3")
                    If i = 3 Then SIGXR8_3.Text = sssr.ToString("f3")
                    If i = 4 Then SIGXR8_4.Text = sssr.ToString("f3")
                    If i = 5 Then SIGXR8_5.Text = sssr.ToString("f3")
                End If
                If m1 = 9 Then
                    If i = 1 Then YR9_1.Text = rs.ToString("f3")
                    If i = 2 Then YR9_2.Text = rs.ToString("f3")
                    If i = 3 Then YR9_3.Text = rs.ToString("f3")
                    If i = 4 Then YR9_4.Text = rs.ToString("f3")
                    If i = 5 Then YR9_5.Text = rs.ToString("f3")
                    If i = 1 Then XR9_1.Text = rd.ToString("f3")
                    If i = 2 Then XR9_2.Text = rd.ToString("f3")
                    If i = 3 Then XR9_3.Text = rd.ToString("f3")
                    If i = 4 Then XR9_4.Text = rd.ToString("f3")
                    If i = 5 Then XR9_5.Text = rd.ToString("f3")
                    If i = 1 Then SIGXR9_1.Text = sssr.ToString("f3")
                    If i = 2 Then SIGXR9_2.Text = sssr.ToString("f3")
                    If i = 3 Then SIGXR9_3.Text = sssr.ToString("f3")
                    If i = 4 Then SIGXR9_4.Text = sssr.ToString("f3")
                    If i = 5 Then SIGXR9_5.Text = sssr.ToString("f3")
                End If
            Next i

            ' NT is 0 only when the DOL05, DO95 and REC tests all pass. Only such candidates can
            ' become best.
            Dim NT As Integer = No + ndo95 + M21
            ' The strict comparisons keep the earlier candidate when two are tied. Because RS2
            ' starts at 0, a passing candidate with rc ≤ 0 is never chosen. Because ks starts at
            ' 100, a passing candidate needs RF below 100 to be picked by MIR ratio.
            If NT = 0 And rc > RS2 Then
                RS2 = rc
                bestR = m1
            End If
            If NT = 0 And RF < ks Then
                ks = RF
                bestM = m1
            End If
        Next m1
        ' bestM remains 0 when no candidate passed all three tests with RF below 100. In that case
        ' the fixed no-fit text is shown instead of a distribution label.
        If bestM = 0 Then BestMIR.Text = "無適合者"
        If bestM <> 0 Then
            If bestM = 1 Then BestMIR.Text = "極值 I 型分佈"
            If bestM = 2 Then BestMIR.Text = "極值 II 型(k=10/4)"
            If bestM = 3 Then BestMIR.Text = "極值 II 型(k=10/3"
            If bestM = 4 Then BestMIR.Text = "極值 II 型(k=10/2)"
            If bestM = 5 Then BestMIR.Text = "極值 II 型(k=10/1)"
            If bestM = 6 Then BestMIR.Text = "Weibull分佈(k=0.75)"
            If bestM = 7 Then BestMIR.Text = "Weibull分佈(k=1.00)"
            If bestM = 8 Then BestMIR.Text = "Weibull分佈(k=1.40)"
            If bestM = 9 Then BestMIR.Text = "Weibull分佈(k=2.00)"
        End If
        ' BestRR is labelled from bestR by the same candidate numbering used for the m1 loop
        ' above.
        If bestR = 0 Then BestRR.Text = "無適合者"
        If bestR <> 0 Then
            If bestR = 1 Then BestRR.Text = "Gumbel I 分佈"
            If bestR = 2 Then BestRR.Text = "Gumbel II 分佈(k=2.5)"
            If bestR = 3 Then BestRR.Text = "Gumbel II 分佈(k=3.33"
            If bestR = 4 Then BestRR.Text = "Gumbel II 分佈(k=5)"
            If bestR = 5 Then BestRR.Text = "Gumbel II 分佈(k=10)"
            If bestR = 6 Then BestRR.Text = "Weibull分佈(k=0.75)"
            If bestR = 7 Then BestRR.Text = "Weibull分佈(k=1.00)"
            If bestR = 8 Then BestRR.Text = "Weibull分佈(k=1.40)"
            If bestR = 9 Then BestRR.Text = "Weibull分佈(k=2.00)"
        End If
    End Sub

End Class
