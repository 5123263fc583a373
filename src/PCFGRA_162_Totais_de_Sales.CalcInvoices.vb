' Sums net invoice amounts from the PCFFCT table into monthly, quarterly and yearly totals for the
' current calendar year and the two years before it. xCalcInvoices first zeroes all the shared
' accumulator arrays. It then reads the table in one of two ways: by document type (F, C, D, then
' $) when sTodos is checked, or through the records of the single client in mCliCode. Each record
' it keeps adds its amount, negated for credit types, to the buckets chosen by its invoice year. A
' second set of buckets keeps only the part of the two earlier years that falls after today's
' calendar day, and their averages are worked out at the end.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports FarPoint.Win.Spread
Imports Microsoft.Office.Interop
Imports Apollo.ApolloAPI

Partial Public Class PCFGRA_162_Totais_de_Sales
    Inherits System.Windows.Forms.Form

#Region "Functions & Subs"
    ''' <summary>
    ''' Fills the form-level arrays Mes1..3 and Tri1..3 (year 1 is two years ago, 2 is last year, 3
    ''' is the current year) plus the MMM, QQQ and TTT sets, and writes mFunction, mStatus and
    ''' mTotLiq as it goes; the code that shows the results must call it first.
    ''' </summary>
    Public Function xCalcInvoices()
        Dim I As Integer, xFCD As Object, xCount As Object, xCliCode As Object, xDate As Object, xMon As Object, xQua As Object

        ' The accumulators live on the form and the loops only ever add to them, so without this
        ' reset a second run would add onto the first run's totals.
        For I = 0 To 11
            Mes1(I) = 0
            Mes2(I) = 0
            Mes3(I) = 0
            MMM1(I) = 0
            MMM2(I) = 0
            MMM3(I) = 0
        Next I

        For I = 0 To 3
            Tri1(I) = 0
            Tri2(I) = 0
            Tri3(I) = 0
            QQQ1(I) = 0
            QQQ2(I) = 0
            QQQ3(I) = 0
        Next I

        ' Tot1 holds one grand total per year (0 two years ago, 1 last year, 2 current year); TTT1
        ' has only the two earlier-year slots, because only those years get the after-today's-day
        ' window.
        Tot1(0) = 0
        Tot1(1) = 0
        Tot1(2) = 0
        TTT1(0) = 0
        TTT1(1) = 0
        TTT3 = 0

        ' All-clients mode: four passes over the same index, one per document type, each starting
        ' at the first key for that type.
        If sTodos.Checked Then
            mFunction = "All"
            xCount = 0
            ' Opens the invoice table in shared mode; every sx_ call that follows acts on it until
            ' sx_Close.
            XUSE(fPCFFCT, "SHARE")

            sx_SetOrder(sx_TagArea("PCFFCT6"))
            ' Tag PCFFCT6 is ordered by F_TYPE, so the seek lands on the first "F" record and all
            ' "F" records follow one after another.
            sx_Seek("F") 'F_TYPE

            ' Stops at the first record of another type or at end of file; if no "F" record
            ' exists, the first test fails at once and the pass adds nothing.
            Do While sx_GetString("F_TYPE") = "F" And Not sx_Eof()
                mStatus = sx_GetString("F_STATUS")
                If xCount > 50 Then
                    xCount = 0
                Else
                    xCount = xCount + 1
                End If

                xFCD = "s"

                ' Records with status A or D are never totalled, in any pass or mode.
                If mStatus = "A" Or mStatus = "D" Then
                    xFCD = "n"
                End If

                xCliCode = sx_GetString("F_CLIENT")

                ' A blank client box means no client filter; otherwise only records whose F_CLIENT
                ' exactly matches the untrimmed box text are kept.
                If Trim(sCliCode.Text) <> "" And sCliCode.Text <> xCliCode Then
                    xFCD = "n"
                End If

                If xFCD = "s" Then
                    ' With F_TOTLIQ 1000, F_IVA 230 and F_TOTCUS 500, map type 0 gives 770 (net of
                    ' tax) and any other map type gives 270 (net of tax and cost).
                    If sMapType.CheckedIndex = 0 Then
                        mTotLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA")
                    Else
                        mTotLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA") - sx_GetDouble("F_TOTCUS")
                    End If

                    ' A blank invoice date falls back to xNodate, so such records are bucketed by
                    ' whatever year xNodate holds, or dropped if it is outside the three years.
                    xDate = IIf(Trim(sx_GetString("F_INV_DT")) = "", xNodate, xx_GetDateString("F_INV_DT"))

                    ' Month and quarter are made zero-based to index the 12- and 4-slot arrays: a
                    ' March date gives month 3, so index 2, and quarter 1, so index 0.
                    xMon = DatePart(DateInterval.Month, xDate) - 1
                    xQua = DatePart(DateInterval.Quarter, xDate) - 1
                    ' Buckets are chosen by calendar year against today's year; records dated more
                    ' than two calendar years back reach no branch and are ignored.
                    If DatePart(DateInterval.Year, xDate) = DatePart(DateInterval.Year, Date.Today) Then
                        Mes3(xMon) = Mes3(xMon) + mTotLiq
                        Tri3(xQua) = Tri3(xQua) + mTotLiq
                        Tot1(2) = Tot1(2) + mTotLiq
                    Else
                        If DatePart(DateInterval.Year, xDate) = DatePart(DateInterval.Year, Date.Today) - 1 Then
                            Mes2(xMon) = Mes2(xMon) + mTotLiq
                            Tri2(xQua) = Tri2(xQua) + mTotLiq
                            Tot1(1) = Tot1(1) + mTotLiq

                            ' Adds only last-year records dated after the same calendar day one
                            ' year ago: if today is 10 May, a last-year record from August counts
                            ' here but one from March does not.
                            If xDate > DateAdd(DateInterval.Year, -1, Date.Today) Then
                                MMM2(xMon) = MMM2(xMon) + mTotLiq
                                QQQ2(xQua) = QQQ2(xQua) + mTotLiq
                                TTT1(1) = TTT1(1) + mTotLiq
                            End If
                        Else
                            If DatePart(DateInterval.Year, xDate) = DatePart(DateInterval.Year, Date.Today) - 2 Then
                                Mes1(xMon) = Mes1(xMon) + mTotLiq
                                Tri1(xQua) = Tri1(xQua) + mTotLiq
                                Tot1(0) = Tot1(0) + mTotLiq

                                ' The same window for two years ago: only the part of that year
                                ' after today's calendar day goes into MMM1, QQQ1 and TTT1(0).
                                If xDate > DateAdd(DateInterval.Year, -2, Date.Today) Then
                                    MMM1(xMon) = MMM1(xMon) + mTotLiq
                                    QQQ1(xQua) = QQQ1(xQua) + mTotLiq
                                    TTT1(0) = TTT1(0) + mTotLiq
                                End If
                            End If
                        End If

                    End If
                End If

                ' Moves to the next record in tag order; the loop test then checks whether it is
                ' still of this type.
                sx_Skip(1) 'F_TYPE
            Loop

            ' Second pass over type "C" records. It uses the same filters and amount rule, but the
            ' amount is negated before bucketing.
            sx_Seek("C") 'F_TYPE
            Do While sx_GetString("F_TYPE") = "C" And Not sx_Eof()
                xFCD = "s"
                mStatus = sx_GetString("F_STATUS")

                xFCD = "s"

                If mStatus = "A" Or mStatus = "D" Then
                    xFCD = "n"
                End If

                xCliCode = sx_GetString("F_CLIENT")

                If Trim(sCliCode.Text) <> "" And sCliCode.Text <> xCliCode Then
                    xFCD = "n"
                End If

                If xFCD = "s" Then
                    If sMapType.CheckedIndex = 0 Then
                        mTotLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA")
                    Else
                        mTotLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA") - sx_GetDouble("F_TOTCUS")
                    End If

                    xDate = IIf(Trim(sx_GetString("F_INV_DT")) = "", xNodate, xx_GetDateString("F_INV_DT"))

                    ' Negating makes a C record subtract from every bucket it reaches, so a C
                    ' record worth 770 lowers that month, quarter and year by 770.
                    mTotLiq = mTotLiq * -1


                    xMon = DatePart(DateInterval.Month, xDate) - 1
                    xQua = DatePart(DateInterval.Quarter, xDate) - 1
                    If DatePart(DateInterval.Year, xDate) = DatePart(DateInterval.Year, Date.Today) Then
                        Mes3(xMon) = Mes3(xMon) + mTotLiq
                        Tri3(xQua) = Tri3(xQua) + mTotLiq
                        Tot1(2) = Tot1(2) + mTotLiq
                    Else
                        If DatePart(DateInterval.Year, xDate) = DatePart(DateInterval.Year, Date.Today) - 1 Then
                            Mes2(xMon) = Mes2(xMon) + mTotLiq
                            Tri2(xQua) = Tri2(xQua) + mTotLiq
                            Tot1(1) = Tot1(1) + mTotLiq

                            If xDate > DateAdd(DateInterval.Year, -1, Date.Today) Then
                                MMM2(xMon) = MMM2(xMon) + mTotLiq
                                QQQ2(xQua) = QQQ2(xQua) + mTotLiq
                                TTT1(1) = TTT1(1) + mTotLiq
                            End If
                        Else
                            If DatePart(DateInterval.Year, xDate) = DatePart(DateInterval.Year, Date.Today) - 2 Then
                                Mes1(xMon) = Mes1(xMon) + mTotLiq
                                Tri1(xQua) = Tri1(xQua) + mTotLiq
                                Tot1(0) = Tot1(0) + mTotLiq

                                If xDate > DateAdd(DateInterval.Year, -2, Date.Today) Then
                                    MMM1(xMon) = MMM1(xMon) + mTotLiq
                                    QQQ1(xQua) = QQQ1(xQua) + mTotLiq
                                    TTT1(0) = TTT1(0) + mTotLiq
                                End If
                            End If
                        End If

                    End If
                End If

                sx_Skip(1) 'F_TYPE
            Loop

            ' Third pass over type "D" records; unlike C, their amount is added with its sign
            ' unchanged.
            sx_Seek("D") 'F_TYPE
            Do While sx_GetString("F_TYPE") = "D" And Not sx_Eof()
                xFCD = "s"
                mStatus = sx_GetString("F_STATUS")

                xFCD = "s"

                If mStatus = "A" Or mStatus = "D" Then
                    xFCD = "n"
                End If

                xCliCode = sx_GetString("F_CLIENT")

                If Trim(sCliCode.Text) <> "" And sCliCode.Text <> xCliCode Then
                    xFCD = "n"
                End If

                If xFCD = "s" Then
                    If sMapType.CheckedIndex = 0 Then
                        mTotLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA")
                    Else
                        mTotLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA") - sx_GetDouble("F_TOTCUS")
                    End If

                    xDate = IIf(Trim(sx_GetString("F_INV_DT")) = "", xNodate, xx_GetDateString("F_INV_DT"))

                    xMon = DatePart(DateInterval.Month, xDate) - 1
                    xQua = DatePart(DateInterval.Quarter, xDate) - 1
                    If DatePart(DateInterval.Year, xDate) = DatePart(DateInterval.Year, Date.Today) Then
                        Mes3(xMon) = Mes3(xMon) + mTotLiq
                        Tri3(xQua) = Tri3(xQua) + mTotLiq
                        Tot1(2) = Tot1(2) + mTotLiq
                    Else
                        If DatePart(DateInterval.Year, xDate) = DatePart(DateInterval.Year, Date.Today) - 1 Then
                            Mes2(xMon) = Mes2(xMon) + mTotLiq
                            Tri2(xQua) = Tri2(xQua) + mTotLiq
                            Tot1(1) = Tot1(1) + mTotLiq

                            If xDate > DateAdd(DateInterval.Year, -1, Date.Today) Then
                                MMM2(xMon) = MMM2(xMon) + mTotLiq
                                QQQ2(xQua) = QQQ2(xQua) + mTotLiq
                                TTT1(1) = TTT1(1) + mTotLiq
                            End If
                        Else
                            If DatePart(DateInterval.Year, xDate) = DatePart(DateInterval.Year, Date.Today) - 2 Then
                                Mes1(xMon) = Mes1(xMon) + mTotLiq
                                Tri1(xQua) = Tri1(xQua) + mTotLiq
                                Tot1(0) = Tot1(0) + mTotLiq

                                If xDate > DateAdd(DateInterval.Year, -2, Date.Today) Then
                                    MMM1(xMon) = MMM1(xMon) + mTotLiq
                                    QQQ1(xQua) = QQQ1(xQua) + mTotLiq
                                    TTT1(0) = TTT1(0) + mTotLiq
                                End If
                            End If
                        End If
                    End If
                End If

                sx_Skip(1) 'F_TYPE
            Loop

            ' Fourth pass over type "$" records, again added with their sign unchanged; type X has
            ' no pass in this mode.
            sx_Seek("$") 'F_TYPE

            Do While sx_GetString("F_TYPE") = "$" And Not sx_Eof()
                xFCD = "s"
                mStatus = sx_GetString("F_STATUS")

                If mStatus = "A" Or mStatus = "D" Then
                    xFCD = "n"
                End If

                xCliCode = sx_GetString("F_CLIENT")

                If Trim(sCliCode.Text) <> "" And sCliCode.Text <> xCliCode Then
                    xFCD = "n"
                End If

                If xFCD = "s" Then
                    If sMapType.CheckedIndex = 0 Then
                        mTotLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA")
                    Else
                        mTotLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA") - sx_GetDouble("F_TOTCUS")
                    End If

                    xDate = IIf(Trim(sx_GetString("F_INV_DT")) = "", xNodate, xx_GetDateString("F_INV_DT"))

                    xMon = DatePart(DateInterval.Month, xDate) - 1
                    xQua = DatePart(DateInterval.Quarter, xDate) - 1
                    If DatePart(DateInterval.Year, xDate) = DatePart(DateInterval.Year, Date.Today) Then
                        Mes3(xMon) = Mes3(xMon) + mTotLiq
                        Tri3(xQua) = Tri3(xQua) + mTotLiq
                        Tot1(2) = Tot1(2) + mTotLiq
                    Else
                        If DatePart(DateInterval.Year, xDate) = DatePart(DateInterval.Year, Date.Today) - 1 Then
                            Mes2(xMon) = Mes2(xMon) + mTotLiq
                            Tri2(xQua) = Tri2(xQua) + mTotLiq
                            Tot1(1) = Tot1(1) + mTotLiq

                            If xDate > DateAdd(DateInterval.Year, -1, Date.Today) Then
                                MMM2(xMon) = MMM2(xMon) + mTotLiq
                                QQQ2(xQua) = QQQ2(xQua) + mTotLiq
                                TTT1(1) = TTT1(1) + mTotLiq
                            End If
                        Else
                            If DatePart(DateInterval.Year, xDate) = DatePart(DateInterval.Year, Date.Today) - 2 Then
                                Mes1(xMon) = Mes1(xMon) + mTotLiq
                                Tri1(xQua) = Tri1(xQua) + mTotLiq
                                Tot1(0) = Tot1(0) + mTotLiq

                                If xDate > DateAdd(DateInterval.Year, -2, Date.Today) Then
                                    MMM1(xMon) = MMM1(xMon) + mTotLiq
                                    QQQ1(xQua) = QQQ1(xQua) + mTotLiq
                                    TTT1(0) = TTT1(0) + mTotLiq
                                End If
                            End If
                        End If

                    End If
                End If

                sx_Skip(1) 'F_TYPE
            Loop

            ' Closes the table opened by XUSE before the averages below, which use only the
            ' arrays.
            sx_Close()
        Else
            ' Single-client mode: reads only mCliCode's records and uses mCliCode rather than the
            ' client box text.
            mFunction = "Cli"
            XUSE(fPCFFCT, "SHARE")

            ' The filter keeps only records whose F_TYPE is one of F, C, D, $ or X.
            sx_SetFilter("F_TYPE $ 'FCD$X'")

            ' Tag PCFFCT2 is ordered by client, so the seek and loop cover exactly the run of
            ' records whose F_CLIENT equals mCliCode.
            sx_SetOrder(sx_TagArea("PCFFCT2"))
            sx_Seek(mCliCode)

            Do While sx_GetString("F_CLIENT") = mCliCode And Not sx_Eof()
                xFCD = "s"
                mType = sx_GetString("F_TYPE")
                mStatus = sx_GetString("F_STATUS")

                ' One test here combines the status rule with the type list, since this mode mixes
                ' all document types in a single pass.
                If mStatus = "A" Or mStatus = "D" Or InStr("FCD$X", mType) = 0 Then
                    xFCD = "n"
                End If

                If xFCD = "s" Then
                    If sMapType.CheckedIndex = 0 Then
                        mTotLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA")
                    Else
                        mTotLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA") - sx_GetDouble("F_TOTCUS")
                    End If

                    xDate = IIf(Trim(sx_GetString("F_INV_DT")) = "", xNodate, xx_GetDateString("F_INV_DT"))

                    ' C and X records are negated; F, D and $ records are added as they are,
                    ' matching the signs used for C, D and $ in all-clients mode.
                    If InStr("CX", mType) > 0 Then
                        mTotLiq = mTotLiq * -1
                    End If

                    xMon = DatePart(DateInterval.Month, xDate) - 1
                    xQua = DatePart(DateInterval.Quarter, xDate) - 1
                    If DatePart(DateInterval.Year, xDate) = DatePart(DateInterval.Year, Date.Today) Then
                        Mes3(xMon) = Mes3(xMon) + mTotLiq
                        Tri3(xQua) = Tri3(xQua) + mTotLiq
                        Tot1(2) = Tot1(2) + mTotLiq
                    Else
                        If DatePart(DateInterval.Year, xDate) = DatePart(DateInterval.Year, Date.Today) - 1 Then
                            Mes2(xMon) = Mes2(xMon) + mTotLiq
                            Tri2(xQua) = Tri2(xQua) + mTotLiq
                            Tot1(1) = Tot1(1) + mTotLiq

                            If xDate > DateAdd(DateInterval.Year, -1, Date.Today) Then
                                MMM2(xMon) = MMM2(xMon) + mTotLiq
                                QQQ2(xQua) = QQQ2(xQua) + mTotLiq
                                TTT1(1) = TTT1(1) + mTotLiq
                            End If
                        Else
                            If DatePart(DateInterval.Year, xDate) = DatePart(DateInterval.Year, Date.Today) - 2 Then
                                Mes1(xMon) = Mes1(xMon) + mTotLiq
                                Tri1(xQua) = Tri1(xQua) + mTotLiq
                                Tot1(0) = Tot1(0) + mTotLiq

                                If xDate > DateAdd(DateInterval.Year, -2, Date.Today) Then
                                    MMM1(xMon) = MMM1(xMon) + mTotLiq
                                    QQQ1(xQua) = QQQ1(xQua) + mTotLiq
                                    TTT1(0) = TTT1(0) + mTotLiq
                                End If
                            End If
                        End If
                    End If
                End If

                ' Advances within the client run; the loop ends when F_CLIENT changes or the file
                ' ends.
                sx_Skip(1)
            Loop

            sx_Close()
        End If

        ' Each month's average is taken over the two earlier-year windows: MMM1(0) of 100 and
        ' MMM2(0) of 300 give MMM3(0) of 200. Empty months average to 0 because of the reset
        ' above.
        For I = 0 To 11
            MMM3(I) = (MMM1(I) + MMM2(I)) / 2
        Next I

        For I = 0 To 3
            ' Same two-year average per quarter, from the QQQ windows.
            QQQ3(I) = (QQQ1(I) + QQQ2(I)) / 2
        Next I

        ' TTT3 averages the two window totals; it equals the sum of the MMM3 slots, since every
        ' windowed amount goes into both a month slot and TTT1.
        TTT3 = (TTT1(0) + TTT1(1)) / 2
    End Function
#End Region

End Class
